Imports System.Drawing.Printing

''' <summary>A printer's details, read through System.Drawing.Printing (LedgerReports.GetPrinterInfo).</summary>
Public NotInheritable Class PrinterInfo
    Public PrinterName As String
    Public PaperSizes As PrinterSettings.PaperSizeCollection
End Class

''' <summary>Page orientation as LedgerReports.GetDefaultOrientation reports it.</summary>
Public Enum Orientation2
    Portrait = 1
    Landscape = 2
End Enum
