' A DataGridView that copies its selected cells to the system clipboard from a copy menu item, and
' handles its own DataError event with an empty handler.
Imports System.ComponentModel

Public Class CopyableDataGridView
    Inherits DataGridView

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' Chains to the parameterless constructor so InitializeComponent runs before the control
        ' is added to the container.
        Me.New()

        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows.Forms Form Designer.
        InitializeComponent()

    End Sub

    Private Sub SetCopyMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetCopyMenuItem.Click
        Try
            ' Passing True keeps the copied data on the clipboard after the application exits.
            Clipboard.SetDataObject(Me.GetClipboardContent(), True)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.ErrorCaption)
        End Try

    End Sub

    Private Sub CopyableDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Me.DataError

    End Sub
End Class
