Imports System.IO
Imports System.Reflection
Imports garlatec

' The settings as the next start reads them back.
Public Class SettingsTests
    Inherits AccountSetTest

    ' From a fresh user profile: two account sets opened through DocumentForm are listed in its RecentFilesControl after
    ' the settings are saved and read again, the update address keeps its default, and a right click on a listed row
    ' (open its folder) does not end the program.
    <Fact>
    Public Sub RecentAccountSetsAndUpdateAddressSurviveASaveAndReload()
        Dim settings = SettingsHelper.GetSettings()
        settings.Save()
        Dim config As String = Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", SearchOption.AllDirectories).Single(Function(f) File.ReadAllText(f).Contains(_path))
        Dim saved As String = File.ReadAllText(config)
        Dim second As String = Path.Combine(Path.GetTempPath(), "accountset-" & Guid.NewGuid().ToString("N") & ".hjz")
        Try
            File.Delete(config)
            settings.Reload()
            DataBaseInf.CreateAccountSet(second)
            Dim form As New DocumentForm()
            Assert.Null(form.OpenAccountSet(_path))
            Assert.Null(form.OpenAccountSet(second))
            settings.Reload()
            Assert.Equal(settings.Properties("UpdateUrl").DefaultValue, settings.UpdateUrl)
            form.Show()
            Dim grid As DataGridView = form.RecentFiles.HistoryGrid
            Assert.Equal({_path, second}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(2).Value)))
            Dim rightClick As New DataGridViewCellMouseEventArgs(0, 0, 1, 1, New MouseEventArgs(MouseButtons.Right, 1, 1, 1, 0))
            Answering(Sub() GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {rightClick}))
        Finally
            File.WriteAllText(config, saved)
            settings.Reload()
            File.Delete(second)
        End Try
    End Sub

End Class
