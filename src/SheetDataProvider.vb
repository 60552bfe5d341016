''' <summary>
''' Reads the rows of one kind of ledger sheet through the export's schema provider. The kind number
''' goes into the same query text the export uses for that kind's range.
''' </summary>
Public NotInheritable Class SheetDataProvider

    Public Enum SheetKind
        Detail = 1
        Row = 2
        Monthly = 3
    End Enum

    Private ReadOnly _source As TableAdapterBase

    Public Sub New(ByVal source As TableAdapterBase, ByVal settings As ResourceInstaller)
        _source = source
    End Sub

    Public Function GetTable(ByVal kind As SheetKind) As DataTable
        Return _source.GetByRange(ResourceStrings.GetString(2145871290) & CInt(kind) & ResourceStrings.GetString(2145660731))
    End Function

End Class
