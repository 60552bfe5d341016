Imports System.IO
Imports garlatec

' The components' jobs (issue 12) through the program's own classes, on an account set made by
' DataBaseInf.CreateAccountSet.
<Collection("AccountSet")>
Public Class ComponentTests
    Implements IDisposable

    Private ReadOnly _path As String = Path.Combine(Path.GetTempPath(), "componenttests-" & Guid.NewGuid().ToString("N") & ".hjz")
    Private ReadOnly _saved As String = SettingsHelper.GetSettings().accConnectionString

    Public Sub New()
        DataBaseInf.CreateAccountSet(_path)
        SettingsHelper.GetSettings().accConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _path
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SettingsHelper.GetSettings().accConnectionString = _saved
        File.Delete(_path)
    End Sub

    <Fact>
    Public Sub RecordCursorMovesOverTheRowsOfItsQuery()
        For Each sx As String In {"a", "b", "c"}
            LedgerReports.ExecuteNonQuery("INSERT INTO zt (sx) VALUES ('" & sx & "')")
        Next
        Dim cursor As New RecordCursor(SettingsHelper.GetSettings().accConnectionString, "SELECT * FROM zt ORDER BY inter")

        Assert.Equal("a", cursor.GetField("sx"))
        cursor.MoveToLast()
        Assert.Equal("c", cursor.GetField("sx"))
        cursor.MovePrevious()
        Assert.Equal("b", cursor.GetField("sx"))
        cursor.MoveBy(2)
        Assert.True(cursor.IsPastEnd())
        cursor.ResetPosition()
        cursor.MovePrevious()
        Assert.True(cursor.IsBeforeStart())
    End Sub

    <Fact>
    Public Sub RecordCursorWritesAnAddedRowBack()
        LedgerReports.ExecuteNonQuery("INSERT INTO zt (sx) VALUES ('a')")
        Dim cursor As New RecordCursor(SettingsHelper.GetSettings().accConnectionString, "SELECT * FROM zt")

        cursor.StartAdd()
        cursor.SetField("sx", "b")
        cursor.SetField("nd", 2024)
        cursor.CommitPending()

        Dim t As DataTable = LedgerReports.QueryTable("SELECT sx, nd FROM zt ORDER BY inter")
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal("b", t.Rows(1)("sx"))
        Assert.Equal(2024, CInt(t.Rows(1)("nd")))
    End Sub

    <Fact>
    Public Sub ChangeMonitorFlagsAnEditedControlUntilReset()
        Dim monitor As New ChangeMonitor()
        Dim box As New TextBox() With {.Text = "a"}
        Dim raised As New List(Of Boolean)
        AddHandler monitor.Changed, Sub(sender, e) raised.Add(e.IsSelected())
        monitor.SetMonitorForChanges(box, True)

        box.Text = "b"
        Assert.Same(box, monitor.GetMonitoredControls().Single())
        box.Text = "a"
        Assert.Empty(monitor.GetMonitoredControls())
        box.Text = "c"
        monitor.ResetAll()
        Assert.Empty(monitor.GetMonitoredControls())
        ' After the reset "c" is the value to compare with, so going back to "a" is a change.
        box.Text = "a"
        Assert.Same(box, monitor.GetMonitoredControls().Single())
        Assert.Equal({True, False, True, True}, raised.ToArray())
    End Sub

    <Fact>
    Public Sub DataTableExporterWritesABlockPerRow()
        Dim folder As String = Path.GetDirectoryName(_path)
        Dim file As String = Path.GetFileNameWithoutExtension(_path) & ".export"
        Dim table As New DataTable()
        table.Columns.Add(ResourceStrings.ect(2145870942))
        table.Columns.Add(ResourceStrings.ect(2145822076))
        table.Rows.Add("tblA", "first caption")
        table.Rows.Add("tblB", "second caption")
        Dim exporter As New DataTableExporter()
        exporter.SetFileName(file)
        exporter.SetDirectory(folder)
        exporter.OpenOutput(Nothing)
        Try
            exporter.Configure(table, New ResourceInstaller(), 0, 0, 0, 0, 0, 0)
        Finally
            exporter.CloseStream()
        End Try

        Dim text As String = System.IO.File.ReadAllText(Path.Combine(folder, file), System.Text.Encoding.Default)
        System.IO.File.Delete(Path.Combine(folder, file))
        Assert.Contains("first caption", text)
        Assert.True(text.IndexOf("tblA", StringComparison.Ordinal) < text.IndexOf("tblB", StringComparison.Ordinal))
    End Sub

End Class
