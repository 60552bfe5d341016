Imports System.Security.Permissions
Imports GoodAccounting

''' <summary>
''' Represents a System.Windows.Forms.DataGridViewColumn that
''' hosts DataGridViewTextBoxCell cells.
''' </summary>
<ToolboxBitmap(GetType(DataGridViewTextBoxColumn), "DataGridViewTextBoxColumn.bmp")> _
Public NotInheritable Class ContractTextBoxColumn
    Inherits DataGridViewColumn

    ''' <summary>
    ''' Initializes a new instance of the <see cref="T:System.Windows.Forms.DataGridViewTextBoxColumn"></see> class.
    ''' </summary>
    Public Sub New()
        MyBase.New(New ContractTextBoxCell())
    End Sub


    ''' <summary>
    ''' Gets or sets the <see cref="T:System.Windows.Forms.DataGridViewCell"></see> that serves as a template from which to create
    ''' new cells.
    ''' </summary>
    ''' <returns>
    ''' A <see cref="T:System.Windows.Forms.DataGridViewCell"></see> to use as a template for
    ''' cells in this column. The default value is null.
    ''' </returns>
    ''' <exception cref="T:System.InvalidCastException"><paramref name="value"></paramref> is not null and does not inherit from the
    ''' <see cref="T:System.Windows.Forms.DataGridViewTextBoxColumn"></see>.</exception>
    Public Overrides Property CellTemplate() As DataGridViewCell
        Get
            Return MyBase.CellTemplate
        End Get
        Set(ByVal value As DataGridViewCell)
            If value IsNot Nothing _
                AndAlso Not value.[GetType]().IsAssignableFrom( _
                    GetType(ContractTextBoxCell)) Then
                Throw New InvalidCastException( _
                    "Value provided for CellTemplate must be of type " _
                    + "System.Windows.Forms.DataGridViewTextBoxCell or " _
                    + "derive from it.")
            End If

            MyBase.CellTemplate = value
        End Set
    End Property

    Private Function GetCells() As IEnumerable(Of ContractTextBoxCell)
        ' A column not yet in a grid has no rows, so only the field and template change.
        If Me.DataGridView Is Nothing Then
            Return New ContractTextBoxCell() {}
        End If

        Return From row As System.Windows.Forms.DataGridViewRow In Me.DataGridView.Rows
               Where TypeOf row.Cells(Me.Index) Is ContractTextBoxCell
               Select DirectCast(row.Cells(Me.Index), ContractTextBoxCell)
    End Function
    Private _ShowAcctFullName As Boolean
    Public Function GetShowAcctFullName() As Boolean
        Return _ShowAcctFullName
    End Function
    Public Sub SetShowAcctFullName(ByVal value As Boolean)
        ' An unchanged value returns early, so the rows are not walked and the column is not
        ' redrawn.
        If _ShowAcctFullName = value Then
            Return
        End If
        _ShowAcctFullName = value

        ' The template must hold a ContractTextBoxCell here, so that rows added later start with
        ' the same setting.
        With (DirectCast(CellTemplate, ContractTextBoxCell))
            .ShowAcctFullName = value
        End With

        ' Existing rows keep their own cells, so each one is set separately; cells of other types
        ' are skipped.
        GetCells().ToList.ForEach(Sub(cell) cell.ShowAcctFullName = value)

        If (Me.DataGridView IsNot Nothing) Then
            ' The column is redrawn only while it is attached to a grid.
            Me.DataGridView.InvalidateColumn(Me.Index)
        End If
    End Sub


    Public Overrides Function Clone() As Object
        Dim other As ContractTextBoxColumn = DirectCast(MyBase.Clone(), ContractTextBoxColumn)
        ' Going through the setter carries the setting to the copy and to its cell template.
        other.SetShowAcctFullName(Me.GetShowAcctFullName())
        Return other
    End Function
End Class
