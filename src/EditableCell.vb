''' <summary>
''' A text cell that can show a hint (for an account: its balance text) in grey at its right edge
''' beside the value, while ShowHint is set.
''' </summary>
Public Class EditableCell
    Inherits DataGridViewTextBoxCell

    Public Property ShowHint As Boolean
    Public Property HintText As String

    Public Overrides Function Clone() As Object
        Dim other As EditableCell = DirectCast(MyBase.Clone(), EditableCell)
        other.ShowHint = ShowHint
        other.HintText = HintText
        Return other
    End Function

    Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer, ByVal cellState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle, ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
        MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts)
        If ShowHint AndAlso Not String.IsNullOrEmpty(HintText) Then
            TextRenderer.DrawText(graphics, HintText, cellStyle.Font, cellBounds, Color.Gray,
                                  TextFormatFlags.Right Or TextFormatFlags.Bottom Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis)
        End If
    End Sub
End Class

''' <summary>
''' The account cell: with ShowAcctFullName the whole account text is shown (every level, one per
''' line); without it only its last line, the account's own name.
''' </summary>
Public Class ContractTextBoxCell
    Inherits EditableCell

    Public Property ShowAcctFullName As Boolean

    Public Overrides Function Clone() As Object
        Dim other As ContractTextBoxCell = DirectCast(MyBase.Clone(), ContractTextBoxCell)
        other.ShowAcctFullName = ShowAcctFullName
        Return other
    End Function

    Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, ByVal valueTypeConverter As ComponentModel.TypeConverter, ByVal formattedValueTypeConverter As ComponentModel.TypeConverter, ByVal context As DataGridViewDataErrorContexts) As Object
        Dim formatted As Object = MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
        If ShowAcctFullName OrElse Not TypeOf formatted Is String OrElse (context And DataGridViewDataErrorContexts.Formatting) = 0 Then Return formatted
        Dim lines As String() = CStr(formatted).Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Return If(lines.Length = 0, formatted, lines(lines.Length - 1))
    End Function
End Class

Namespace Global.GoodAccounting

    ''' <summary>The cell of ProductTextBoxColumn; shows the account text as ContractTextBoxCell does.</summary>
    Public Class ProductTextBoxCell
        Inherits Global.garlatec.ContractTextBoxCell
    End Class

    ''' <summary>
    ''' The cell of VoucherNoColumn. While voucher numbering is on (SetVoucherNoEnabled("True")), a
    ''' whole-number value is shown as a four-digit voucher number (7 as 0007).
    ''' </summary>
    Public Class VoucherNoTextBoxCell
        Inherits DataGridViewTextBoxCell

        Private voucherNoEnabled As Boolean

        Public Sub SetVoucherNoEnabled(ByVal value As String)
            voucherNoEnabled = CBool(value)
        End Sub

        Public Overrides Function Clone() As Object
            Dim other As VoucherNoTextBoxCell = DirectCast(MyBase.Clone(), VoucherNoTextBoxCell)
            other.voucherNoEnabled = voucherNoEnabled
            Return other
        End Function

        Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, ByVal valueTypeConverter As ComponentModel.TypeConverter, ByVal formattedValueTypeConverter As ComponentModel.TypeConverter, ByVal context As DataGridViewDataErrorContexts) As Object
            Dim number As Integer
            If voucherNoEnabled AndAlso value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso Integer.TryParse(value.ToString(), number) Then
                Return number.ToString("0000")
            End If
            Return MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
        End Function
    End Class

    ''' <summary>
    ''' A combo cell whose drop-down (MultiColumnComboEditingControl) lists several columns of each
    ''' row of its column's DataSource.
    ''' </summary>
    Public Class DataGridViewMultiColumnComboCell
        Inherits DataGridViewComboBoxCell

        Public Overrides ReadOnly Property EditType As Type
            Get
                Return GetType(Global.garlatec.MultiColumnComboEditingControl)
            End Get
        End Property

        ''' <summary>Shows the DisplayMember of the DataSource item whose ValueMember equals the value.</summary>
        Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, ByVal valueTypeConverter As ComponentModel.TypeConverter, ByVal formattedValueTypeConverter As ComponentModel.TypeConverter, ByVal context As DataGridViewDataErrorContexts) As Object
            Dim items As IList = Nothing
            If TypeOf DataSource Is ComponentModel.IListSource Then
                items = DirectCast(DataSource, ComponentModel.IListSource).GetList()
            ElseIf TypeOf DataSource Is IList Then
                items = DirectCast(DataSource, IList)
            End If
            If items IsNot Nothing AndAlso value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso Not String.IsNullOrEmpty(ValueMember) Then
                For Each item As Object In items
                    Dim properties As ComponentModel.PropertyDescriptorCollection = ComponentModel.TypeDescriptor.GetProperties(item)
                    Dim key As ComponentModel.PropertyDescriptor = properties.Find(ValueMember, True)
                    If key IsNot Nothing AndAlso Object.Equals(key.GetValue(item), value) Then
                        Dim shown As ComponentModel.PropertyDescriptor = If(String.IsNullOrEmpty(DisplayMember), key, properties.Find(DisplayMember, True))
                        Return Convert.ToString(shown.GetValue(item))
                    End If
                Next
            End If
            Return MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
        End Function

        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
            Dim control As Global.garlatec.MultiColumnComboEditingControl = TryCast(DataGridView.EditingControl, Global.garlatec.MultiColumnComboEditingControl)
            If control IsNot Nothing Then
                control.OwningCell = Me
                Dim column As Global.garlatec.MultiColumnComboColumn = TryCast(OwningColumn, Global.garlatec.MultiColumnComboColumn)
                If column IsNot Nothing Then control.ColumnNames = column.ColumnNames
            End If
        End Sub
    End Class

End Namespace

''' <summary>A combo column of DataGridViewMultiColumnComboCell cells; ColumnNames are the DataSource columns its drop-down shows.</summary>
Public Class MultiColumnComboColumn
    Inherits DataGridViewComboBoxColumn

    Public ColumnNames() As String = {}

    Public Sub New()
        CellTemplate = New GoodAccounting.DataGridViewMultiColumnComboCell()
    End Sub

    Public Overrides Function Clone() As Object
        Dim other As MultiColumnComboColumn = DirectCast(MyBase.Clone(), MultiColumnComboColumn)
        other.ColumnNames = ColumnNames
        Return other
    End Function
End Class
