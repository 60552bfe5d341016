''' <summary>
''' A DataGridView column whose cell template is a VoucherNoTextBoxCell and which holds one Boolean
''' setting. Setting the value stores it, passes it as a string to each VoucherNoTextBoxCell in the
''' column's rows, and repaints the column. Clone copies the setting into the new column.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(System.Windows.Forms.DataGridViewTextBoxColumn), "DataGridViewTextBoxColumn.bmp")> _
Public NotInheritable Class VoucherNoColumn
    Inherits DataGridViewColumn

    Public Sub New()
        ' The base constructor receives this cell as the CellTemplate, and the grid copies it for
        ' new rows.
        MyBase.New(New GoodAccounting.VoucherNoTextBoxCell())
    End Sub

    Public Overrides Property CellTemplate() As System.Windows.Forms.DataGridViewCell
        Get
            Return MyBase.CellTemplate
        End Get
        Set(ByVal value As System.Windows.Forms.DataGridViewCell)
            ' A value of Nothing passes this check and goes straight to the base setter.
            If value IsNot Nothing AndAlso Not value.[GetType]().IsAssignableFrom(GetType(GoodAccounting.VoucherNoTextBoxCell)) Then
                Throw New InvalidCastException("Must be a VoucherNoTextBoxCell")
            End If
            MyBase.CellTemplate = value
        End Set
    End Property

    ''' <summary>
    ''' Yields only rows whose cell at this column's index is a VoucherNoTextBoxCell. Before the column is
    ''' added to a grid it yields an empty sequence, so callers need no null check.
    ''' </summary>
    Private Function myCells() As IEnumerable(Of GoodAccounting.VoucherNoTextBoxCell)
        If Me.DataGridView IsNot Nothing Then
            ' The query is lazy, so rows and Me.Index are read only when it is enumerated, which
            ' happens at ToList in SetVoucherNoEnabled.
            Return DataGridView.Rows.Cast(Of DataGridViewRow)() _
    .Where(Function(row) TypeOf row.Cells(Me.Index) Is GoodAccounting.VoucherNoTextBoxCell) _
    .Select(Function(row) CType(row.Cells(Me.Index), GoodAccounting.VoucherNoTextBoxCell))

        Else
            Return New GoodAccounting.VoucherNoTextBoxCell() {}
        End If
    End Function

    ''' <summary>
    ''' The column keeps its own copy of the setting even when it is not in a grid, so Clone can
    ''' still carry it.
    ''' </summary>
    Private _logicMode As Boolean

    Public Function GetVoucherNoEnabled() As Boolean
        Return _logicMode
    End Function


    Public Sub SetVoucherNoEnabled(ByVal value As Boolean)
        _logicMode = value

        ' CStr turns the Boolean into its string form, True or False, which is what each cell
        ' receives. ToList runs the lazy query before ForEach.
        myCells.ToList().ForEach(Sub(cell) cell.SetVoucherNoEnabled(CStr(value)))
        ' Update the existing cells within the column.
        If Me.DataGridView IsNot Nothing Then
            Me.DataGridView.InvalidateColumn(Me.Index)
        End If
    End Sub


    Public Overrides Function Clone() As Object
        ' The base Clone creates an instance of the runtime type, so this DirectCast succeeds. The
        ' copy belongs to no grid, so setting the value on it only stores the field.
        Dim dataGridViewColumn As VoucherNoColumn = DirectCast(MyBase.Clone(), VoucherNoColumn)
        dataGridViewColumn.SetVoucherNoEnabled(Me.GetVoucherNoEnabled())
        Return dataGridViewColumn
    End Function
End Class
