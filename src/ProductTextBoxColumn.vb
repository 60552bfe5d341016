''' <summary>
''' Supplies a DataGridView column whose cell template is a GoodAccounting.ProductTextBoxCell, and
''' keeps a ShowAcctFullName flag for the column. Setting the flag writes it to the cell template,
''' so rows created later inherit it. It then pushes the flag to every existing ProductTextBoxCell
''' in the grid.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(System.Windows.Forms.DataGridViewTextBoxColumn), "DataGridViewTextBoxColumn.bmp")> _
Public NotInheritable Class ProductTextBoxColumn
    Inherits DataGridViewColumn

    Private showFullName As Boolean
    Public Sub New()
        MyBase.New(New GoodAccounting.ProductTextBoxCell())
    End Sub
    Public Overrides Property CellTemplate() As DataGridViewCell
        Get
            Return MyBase.CellTemplate
        End Get
        Set(ByVal value As DataGridViewCell)
            ' A Nothing template passes this check and is handed to the base setter as is.
            If value IsNot Nothing AndAlso Not value.GetType().IsAssignableFrom(GetType(GoodAccounting.ProductTextBoxCell)) Then
                Throw New InvalidCastException("Must be a ProductTextBoxColumn")
            End If
            MyBase.CellTemplate = value
        End Set
    End Property
    Public Function GetShowAcctFullName() As Boolean
        Return Me.showFullName
    End Function
    Public Sub SetShowAcctFullName(ByVal value As Boolean)
        Dim cell As GoodAccounting.ProductTextBoxCell
        Dim originalCell As DataGridViewCell
        Dim i As Integer
        Dim j As Integer
        ' Setting the current value again returns at once, without walking the grid.
        If showFullName <> value Then
            showFullName = value
            cell = CType(CellTemplate, GoodAccounting.ProductTextBoxCell)
            cell.ShowAcctFullName = value
            If Me.DataGridView IsNot Nothing AndAlso Me.DataGridView.Rows IsNot Nothing Then
                For i = 0 To DataGridView.Rows.Count - 1
                    ' Every column is scanned, not only this one, so ProductTextBoxCell instances
                    ' in other columns also receive the flag.
                    For j = 0 To Me.DataGridView.Columns.Count - 1
                        ' SharedRow reads the row without unsharing it, so one change reaches
                        ' every row that shares that cell.
                        originalCell = DataGridView.Rows.SharedRow(i).Cells(j)
                        If TypeOf originalCell Is GoodAccounting.ProductTextBoxCell Then
                            cell = CType(originalCell, GoodAccounting.ProductTextBoxCell)
                            cell.ShowAcctFullName = value
                        End If
                    Next
                Next
            End If
        End If
    End Sub
End Class
