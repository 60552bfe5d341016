' Holds the controls of a record-browsing window: a grid with text, check box, button and image
' columns, search, export and close buttons, summary labels, a details tab, a binding source and a
' table adapter. Each control field is declared WithEvents, so handler methods in any part of this
' partial class can attach to its events through Handles clauses. Seven public option properties
' each read and write one private field, with no checks or side effects. When the form closes,
' both the lookup popup reference and the shared RowPainter.LookupWindow are cleared.
Partial Public NotInheritable Class MainForm8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A WithEvents field can be reassigned at run time; its Handles clauses then follow the new
    ''' instance and stop receiving events from the old one.
    ''' </summary>
    Friend WithEvents IdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel2 As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' ColumnFormatter and Validator are typed as custom column classes rather than the stock text
    ''' box column, so code using them can reach members those classes add.
    ''' </summary>
    Friend WithEvents ColumnFormatter As ContractTextBoxColumn
    Friend WithEvents Validator As ProductTextBoxColumn
    Friend WithEvents AmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupplierColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocationColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpiryColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LotColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaidColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ReturnedColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ArchivedColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DeliveredColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ClosedColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RemarksColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReferenceNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OwnerColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ApproverColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegionColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DepartmentColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaskColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsTab As System.Windows.Forms.TabPage
    Friend WithEvents RecordsSource As System.Windows.Forms.BindingSource
    Friend WithEvents Navigator As RecordTableAdapter4
    Friend WithEvents RecordGrid As SelectableDataGrid
    ''' <summary>
    ''' Clicks on the cells of this button column arrive through the grid's CellContentClick event,
    ''' not through a Click event of the column.
    ''' </summary>
    Friend WithEvents ViewColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents PhotoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Unlike the text columns, this column shows its cell values as images.
    ''' </summary>
    Friend WithEvents ThumbnailColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents TagColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' The value is stored in _criteria as given, so Nothing and empty strings pass through
    ''' unchanged.
    ''' </summary>
    Public Property SearchText As String
        Get
            Return _criteria
        End Get
        Set(value As String)
            _criteria = value
        End Set
    End Property

    ''' <summary>
    ''' ShowArchived reads and writes _isSaving, so any code that assigns _isSaving also changes
    ''' what ShowArchived returns, and the reverse.
    ''' </summary>
    Public Property ShowArchived As Boolean
        Get
            Return _isSaving
        End Get
        Set(value As Boolean)
            _isSaving = value
        End Set
    End Property

    ''' <summary>
    ''' ShowHidden shares its storage with _isInitialized in the same way.
    ''' </summary>
    Public Property ShowHidden As Boolean
        Get
            Return _isInitialized
        End Get
        Set(value As Boolean)
            _isInitialized = value
        End Set
    End Property

    ''' <summary>
    ''' ShowTotals is stored in _isSearching, so both names always hold the same value.
    ''' </summary>
    Public Property ShowTotals As Boolean
        Get
            Return _isSearching
        End Get
        Set(value As Boolean)
            _isSearching = value
        End Set
    End Property

    ''' <summary>
    ''' AllowEdit is stored in _isLoading; setting it only changes that field.
    ''' </summary>
    Public Property AllowEdit As Boolean
        Get
            Return _isLoading
        End Get
        Set(value As Boolean)
            _isLoading = value
        End Set
    End Property

    ''' <summary>
    ''' AutoRefresh is stored in _isDirty, so assigning either name changes the other.
    ''' </summary>
    Public Property AutoRefresh As Boolean
        Get
            Return _isDirty
        End Get
        Set(value As Boolean)
            _isDirty = value
        End Set
    End Property

    ''' <summary>
    ''' ShowGrid is stored in _isReadOnly; setting it does not touch RecordGrid or any other control
    ''' directly.
    ''' </summary>
    Public Property ShowGrid As Boolean
        Get
            Return _isReadOnly
        End Get
        Set(value As Boolean)
            _isReadOnly = value
        End Set
    End Property

    ''' <summary>
    ''' Runs once the form has closed, so nothing on this window should touch the popup or
    ''' RowPainter.LookupWindow after it.
    ''' </summary>
    Private Sub OnFormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Only this window's reference is dropped here; this line neither closes nor disposes the
        ' popup object itself.
        _lookupPopup = Nothing
        ' RowPainter.LookupWindow is cleared for every user of it, not just this window, so another open
        ' slip window relies on setting it again.
        RowPainter.LookupWindow = Nothing
    End Sub
End Class
