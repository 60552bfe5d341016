''' <summary>
''' Writes every table of the export's DataSet, with its schema, to the output stream as XML.
''' </summary>
Public NotInheritable Class ScriptExporter
    Inherits ReportGenerator

    Private _dataSet As DataSet

    Public Overrides Sub Generate()
        _dataSet.WriteXml(_outputStream, XmlWriteMode.WriteSchema)
        _outputStream.Flush()
    End Sub

    Public Sub ExportScript(ByVal data As DataSet, ByVal connection As ResourceInstaller)
        _dataSet = data
        SetConnection(connection)
        Generate()
    End Sub

End Class
