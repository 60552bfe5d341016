''' <summary>
''' ControlStateEventArgs carries a control and a selected flag as event data, while LauncherPanel
''' opens one modal form per button through the My.Forms default instances. Each handler blocks on
''' ShowDialog until that form closes, and any exception raised while showing it is caught and
''' discarded. FirstButton chains two dialogs, opening ItemsForm only after RecordEditorForm2 closes
''' with OK.
''' </summary>
Public NotInheritable Class ControlStateEventArgs
    Inherits EventArgs
    Private _control As Control
    Private _selected As Boolean
    ''' <summary>
    ''' Both values are set only here and have no setters, so an instance keeps the control and flag
    ''' it was built with.
    ''' </summary>
    Public Sub New(ByVal control As Control, ByVal selected As Boolean)
        _control = control
        _selected = selected
    End Sub
    Public Function GetControl() As Control
        Return _control
    End Function
    Public Function IsSelected() As Boolean
        Return _selected
    End Function
End Class

Partial Class LauncherPanel
    ''' <summary>
    ''' InitializeComponent must run first so the designer-created buttons exist before their
    ''' Handles clauses can deliver clicks.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FirstButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstButton.Click
        Try
            Dim id As Integer
            ' ShowDialog returns a DialogResult, which is stored here as its Integer value.
            id = My.Forms.RecordEditorForm2.ShowDialog()
            ' Cancel, or closing the editor any other way than OK, skips ItemsForm.
            If id = DialogResult.OK Then
                My.Forms.ItemsForm.ShowDialog()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SecondButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondButton.Click
        Try
            My.Forms.AccountManagerForm.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ThirdButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdButton.Click
        Try
            My.Forms.DataEntryForm.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FourthButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourthButton.Click
        Try
            My.Forms.DataSyncForm.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BottomLeftButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BottomLeftButton.Click
        Try
            ' This opens the same ItemsForm default instance as FirstButton's second step, but
            ' without the editor dialog first.
            My.Forms.ItemsForm.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MiddleLeftButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiddleLeftButton.Click
        Try
            My.Forms.DataBrowserForm.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MiddleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiddleButton.Click
        Try
            My.Forms.EntryManagerForm.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LastButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LastButton.Click
        Try
            My.Forms.ReportFilterForm.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MiddleRightButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiddleRightButton.Click
        Try
            My.Forms.ReportOptionsForm.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
End Class
