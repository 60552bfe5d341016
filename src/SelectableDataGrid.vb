''' <summary>
''' 允许使用 Delete 键删除选中的行.
''' </summary>
Partial Public NotInheritable Class SelectableDataGrid : Inherits System.Windows.Forms.DataGridView

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' Runs the parameterless constructor first so InitializeComponent has run, then registers
        ' with the container so that container can dispose the grid.
        MyClass.New()
        If container IsNot Nothing Then
            container.Add(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Handling DataError, even with an empty body, stops the grid from showing its default error
    ''' dialog for bad cell values.
    ''' </summary>
    Private Sub SelectableDataGrid_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Me.DataError

    End Sub

    Private Sub DeleteMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DeleteMenuItem.Click
        Try
            If Me.SelectedRows.Count() > 0 Then
                For Each row As DataGridViewRow In Me.SelectedRows
                    Me.Rows.Remove(row)
                Next
            Else
                ' With no whole rows selected, deletes the row of the current cell; a missing
                ' current row or the uncommitted new row throws and ends up in the catch below.
                Me.Rows.Remove(Me.CurrentRow)
            End If

        Catch ex As Exception
            ' Any removal failure is shown as a warning box titled with the application title
            ' instead of being raised.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub
End Class
