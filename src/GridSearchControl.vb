''' <summary>
''' Adds an edit bar and status line to a grid: a label shows the current cell's name, a text box
''' mirrors and edits its value, and a status label shows the sum, average and count when more than
''' one cell is selected. The grid's column-width, default-values and row-enter events are raised
''' again as Shared events, so each subscriber hears them from every instance of this control. Any
''' change of selection refreshes the bar. When the text box loses focus, its text is written back
''' to the current cell. Enter sends focus to the grid, which triggers that write-back; Escape
''' reloads the bar from the cell and drops the edit.
''' </summary>
Public NotInheritable Class GridSearchControl

#Region "初始化"
    Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()
    End Sub
#End Region

#Region "声明变量属性"
    '默认为True
    Private autoCommit As Boolean = True
    ''' <summary>
    ''' Kept here and also pushed to the grid by SetGridLocked; IsGridLocked returns only this
    ''' stored copy.
    ''' </summary>
    Private gridLocked As Boolean
#End Region

#Region "声明事件"
    Public Delegate Sub ColumnWidthChangedHandler(ByVal sender As Object, ByVal e As DataGridViewColumnEventArgs)
    Public Delegate Sub DefaultValuesNeededHandler(ByVal sender As Object, ByVal e As DataGridViewRowEventArgs)
    Public Delegate Sub RowEnterHandler(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)

    ''' <summary>
    ''' 列宽度发生变化时候发生
    ''' </summary>
    Public Shared Event ColumnWidthChanged As ColumnWidthChangedHandler
    ''' <summary>
    ''' 在允许用户使用数据表中的空白行位添加新行,填充新行的默认单元格值时发生.
    ''' </summary>
    Public Shared Event DefaultValuesNeeded As DefaultValuesNeededHandler
    ''' <summary>
    ''' 行进入时候发生
    ''' </summary>
    Public Shared Event RowEnter As RowEnterHandler

#End Region

#Region "声明属性"
    Public Function IsGridLocked() As Boolean
        Return gridLocked
    End Function
    Public Sub SetGridLocked(ByVal value As Boolean)
        gridLocked = value
        GridView.SetLocked(gridLocked)
    End Sub
    '默认为True
    Public Function IsAutoCommit() As Boolean
        Return autoCommit
    End Function

    ''' <summary>
    ''' Only stores the flag; in this class nothing besides IsAutoCommit reads it.
    ''' </summary>
    Public Sub SetAutoCommit(ByVal value As Boolean)
        autoCommit = value
    End Sub
#End Region

#Region "事件处理"

    ''' <summary>
    ''' The events are Shared, so sender is the inner grid, not this control; subscribers can use it
    ''' to tell instances apart.
    ''' </summary>
    Private Sub GridView_ColumnWidthChanged(ByVal sender As Object, ByVal e As DataGridViewColumnEventArgs) Handles GridView.ColumnWidthChanged
        RaiseEvent ColumnWidthChanged(sender, e)
    End Sub
    Private Sub GridView_DefaultValuesNeeded(ByVal sender As Object, ByVal e As DataGridViewRowEventArgs) Handles GridView.DefaultValuesNeeded
        RaiseEvent DefaultValuesNeeded(sender, e)
    End Sub

    Private Sub GridView_RowEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles GridView.RowEnter
        RaiseEvent RowEnter(sender, e)
    End Sub

    ''' <summary>
    ''' CurrentCellAddress is (-1,-1) when there is no current cell; the label and text box are then
    ''' set to Nothing and the status shows "=".
    ''' </summary>
    Private Sub GridView_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GridView.SelectionChanged
        Dim cellName As String = Nothing      '单元格名
        Dim cellText As String = Nothing      '单元格数值
        Dim statusText As String = "="  '状态栏文字
        Dim rowIndex, columnIndex As Integer
        Dim cellValue As Object
        rowIndex = GridView.CurrentCellAddress.Y
        columnIndex = GridView.CurrentCellAddress.X
        If rowIndex > -1 AndAlso columnIndex > -1 Then
            Dim cell As DataGridViewCell = GridView.Rows(rowIndex).Cells(columnIndex)
            '获取当前单元格数值
            cellValue = cell.Value
            cellText = cellValue?.ToString()
            '单元名
            cellName = GridView.GetCellName(rowIndex, columnIndex)
            ' Several selected cells get their range named and evaluated as Sum, Average and Count
            ' formulas; any exception leaves the status at "=".
            Dim range As New CellRange(GridView.SelectedCells)
            If Not range.IsSingleCell() Then '多个单元格
                Dim rangeName As String = GridView.GetRangeName(range) '单元名
                Try
                    Dim sumValue, averageValue, countValue As Object  '单元格数值
                    sumValue = GridView.EvaluateFormula($"Sum({rangeName})")
                    averageValue = GridView.EvaluateFormula($"Average({rangeName})")
                    countValue = GridView.EvaluateFormula($"Count({rangeName})")
                    '如果有数
                    If CDbl(countValue) > 0 Then
                        statusText =
                            $"总和={sumValue}; 平均值={averageValue}; 计数={countValue}"
                    End If
                Catch
                End Try
            End If
        End If
        Label1.Text = cellName
        TextBox1.Text = cellText
        '全选
        TextBox1.SelectAll()
        ToolStripStatusLabel2.Text = statusText
    End Sub

    ''' <summary>
    ''' Runs whenever the box loses focus, even if nothing changed, and stores the text as a String;
    ''' e.Cancel is never set, so focus always moves on.
    ''' </summary>
    Private Sub TextBox1_Validating(ByVal sender As Object, ByVal e As ComponentModel.CancelEventArgs) Handles TextBox1.Validating
        Dim rowIndex, columnIndex As Integer
        Dim hasCell As Boolean      '单元
        Dim cell As DataGridViewCell     '单元

        rowIndex = GridView.CurrentCellAddress.Y
        columnIndex = GridView.CurrentCellAddress.X
        hasCell = rowIndex > -1 AndAlso columnIndex > -1
        If hasCell Then
            cell = GridView.Rows(rowIndex).Cells(columnIndex)
            cell.Value = TextBox1.Text
        End If
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox1.KeyPress
        Select Case e.KeyChar
            '回车
            Case ChrW(Keys.Return)
                ' Handled stops the text box from processing the key further; moving focus to the
                ' grid then fires Validating, which commits the text.
                e.Handled = True
                GridView.Focus()
            Case ChrW(Keys.Escape) ' 取消
                e.Handled = True
                ' Reuses the selection handler to reload the cell's stored value, discarding typed
                ' text before Validating can commit it; the handler ignores e, so passing
                ' KeyPressEventArgs is harmless.
                Call GridView_SelectionChanged(sender, e)
        End Select
    End Sub

#End Region


End Class
