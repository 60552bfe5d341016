Imports System.Text.RegularExpressions

''' <summary>
''' The spreadsheet grid of GridSearchControl. Cells are named as in a spreadsheet (column letters
''' and 1-based row number: A1, B3; a block as A1:B3). A cell whose text starts with "=" holds a
''' formula: the grid shows its value, evaluated by FormulaEvaluator with the other cells' names
''' resolved to their values (formula cells to their results).
''' </summary>
Public Class ExtendedGridView
    Inherits DataGridView

    Private Shared ReadOnly CellNamePattern As New Regex("^\$?([A-Za-z]+)\$?([0-9]+)$")
    Private ReadOnly evaluating As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>Locks (read-only) or unlocks the grid.</summary>
    Public Sub SetLocked(ByVal value As Boolean)
        [ReadOnly] = value
    End Sub

    ''' <summary>Name of the cell at rowIndex/columnIndex, e.g. 0, 0 gives A1 and 2, 27 gives AB3.</summary>
    Public Function GetCellName(ByVal rowIndex As Integer, ByVal columnIndex As Integer) As String
        Dim letters As String = String.Empty
        Dim n As Integer = columnIndex + 1
        While n > 0
            letters = ChrW(AscW("A"c) + (n - 1) Mod 26) & letters
            n = (n - 1) \ 26
        End While
        Return letters & (rowIndex + 1).ToString()
    End Function

    ''' <summary>Name of a block of cells, e.g. A1:B3.</summary>
    Public Function GetRangeName(ByVal range As CellRange) As String
        Return GetCellName(range.TopRow, range.LeftColumn) & ":" & GetCellName(range.BottomRow, range.RightColumn)
    End Function

    ''' <summary>Evaluates a formula (leading "=" optional) over this grid's cells.</summary>
    Public Function EvaluateFormula(ByVal formula As String) As Object
        Dim evaluator As New FormulaEvaluator()
        evaluator.NameLookup = AddressOf LookupName
        Return evaluator.Evaluate(formula)
    End Function

    Private Function ParseCellName(ByVal name As String, ByRef rowIndex As Integer, ByRef columnIndex As Integer) As Boolean
        Dim m As Match = CellNamePattern.Match(name)
        If Not m.Success Then Return False
        columnIndex = 0
        For Each c As Char In m.Groups(1).Value.ToUpperInvariant()
            columnIndex = columnIndex * 26 + (AscW(c) - AscW("A"c) + 1)
        Next
        columnIndex -= 1
        rowIndex = Integer.Parse(m.Groups(2).Value) - 1
        Return rowIndex >= 0 AndAlso rowIndex < RowCount AndAlso columnIndex < ColumnCount
    End Function

    ''' <summary>A cell name gives the cell's value; a block name gives the values of its cells, row by row.</summary>
    Private Function LookupName(ByVal name As String) As Object
        Dim parts As String() = name.Split(":"c)
        Dim r1, c1, r2, c2 As Integer
        If parts.Length = 1 AndAlso ParseCellName(parts(0), r1, c1) Then Return CellResult(r1, c1)
        If parts.Length = 2 AndAlso ParseCellName(parts(0), r1, c1) AndAlso ParseCellName(parts(1), r2, c2) Then
            Dim values As New List(Of Object)
            For r As Integer = Math.Min(r1, r2) To Math.Max(r1, r2)
                For c As Integer = Math.Min(c1, c2) To Math.Max(c1, c2)
                    values.Add(CellResult(r, c))
                Next
            Next
            Return values
        End If
        Throw New FormatException("Unknown cell: " & name)
    End Function

    ''' <summary>The cell's value, or the result of its formula; a formula that refers back to itself throws.</summary>
    Private Function CellResult(ByVal rowIndex As Integer, ByVal columnIndex As Integer) As Object
        Dim value As Object = Rows(rowIndex).Cells(columnIndex).Value
        If IsDBNull(value) Then Return Nothing
        Dim text As String = TryCast(value, String)
        If text Is Nothing OrElse Not text.StartsWith("=") Then Return value
        Dim name As String = GetCellName(rowIndex, columnIndex)
        If Not evaluating.Add(name) Then Throw New FormatException("Circular reference: " & name)
        Try
            Return EvaluateFormula(text)
        Finally
            evaluating.Remove(name)
        End Try
    End Function

    ''' <summary>Formula cells show their result; a formula that fails shows #ERROR.</summary>
    Protected Overrides Sub OnCellFormatting(ByVal e As DataGridViewCellFormattingEventArgs)
        Dim text As String = TryCast(e.Value, String)
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso text IsNot Nothing AndAlso text.StartsWith("=") Then
            Try
                e.Value = Convert.ToString(CellResult(e.RowIndex, e.ColumnIndex))
            Catch ex As Exception
                e.Value = "#ERROR"
            End Try
            e.FormattingApplied = True
        End If
        MyBase.OnCellFormatting(e)
    End Sub
End Class

''' <summary>The block of rows and columns that a set of selected cells spans.</summary>
Public NotInheritable Class CellRange
    Public ReadOnly TopRow As Integer
    Public ReadOnly LeftColumn As Integer
    Public ReadOnly BottomRow As Integer
    Public ReadOnly RightColumn As Integer

    Public Sub New(ByVal cells As DataGridViewSelectedCellCollection)
        TopRow = Integer.MaxValue : LeftColumn = Integer.MaxValue
        BottomRow = -1 : RightColumn = -1
        For Each cell As DataGridViewCell In cells
            TopRow = Math.Min(TopRow, cell.RowIndex)
            LeftColumn = Math.Min(LeftColumn, cell.ColumnIndex)
            BottomRow = Math.Max(BottomRow, cell.RowIndex)
            RightColumn = Math.Max(RightColumn, cell.ColumnIndex)
        Next
    End Sub

    ''' <summary>True for one cell (or none).</summary>
    Public Function IsSingleCell() As Boolean
        Return BottomRow <= TopRow AndAlso RightColumn <= LeftColumn
    End Function
End Class
