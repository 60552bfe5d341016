Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.Management

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class MainForm8
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field here is Friend WithEvents. A Handles clause binds to the field, not to
    ''' one object, so assigning a new instance moves those handlers to it and the old object stops
    ''' raising into this form. Renaming a field or changing its type breaks every Handles clause
    ''' that names it.
    ''' </summary>
    Friend WithEvents _idColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _nameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _primaryGrid As ListGrid
    Friend WithEvents _secondaryGrid As ListGrid
    Friend WithEvents _primarySource As System.Windows.Forms.BindingSource
    Friend WithEvents _secondarySource As System.Windows.Forms.BindingSource
    Friend WithEvents _dataSet As System.Data.DataSet
    Friend WithEvents _dataTable As System.Data.DataTable
    Friend WithEvents _codeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _labelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _valueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _remarksColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _idDataColumn As System.Data.DataColumn
    Friend WithEvents _nameDataColumn As System.Data.DataColumn
    Friend WithEvents _valueDataColumn As System.Data.DataColumn
    Friend WithEvents _remarksDataColumn As System.Data.DataColumn
    ''' <summary>
    ''' The field names from here on do not always match their declared types. Go by the type, not
    ''' the name, when wiring handlers or casting; this one holds a TempAccDataSet.
    ''' </summary>
    Friend WithEvents _itemAdapter As TempAccDataSet
    Friend WithEvents _checkColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' Declared as TableAdapterManager, not as a grid.
    ''' </summary>
    Friend WithEvents _detailGrid As TableAdapterManager
    ''' <summary>
    ''' Declared as ItemTableAdapter, not as a grid.
    ''' </summary>
    Friend WithEvents _summaryGrid As ItemTableAdapter
    ''' <summary>
    ''' Declared as AccountsTableAdapter6, not as a grid.
    ''' </summary>
    Friend WithEvents _filterGrid As AccountsTableAdapter6
    Friend WithEvents _startColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _endColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _ownerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _stateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _levelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _groupColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _countColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _sizeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _unitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _totalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _rateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _dueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _firstNavGrid As ListGrid
    Friend WithEvents _secondNavGrid As ListGrid
    Friend WithEvents _thirdNavGrid As ListGrid
    Friend WithEvents _fourthNavGrid As ListGrid
    Friend WithEvents _fifthNavGrid As ListGrid
    Friend WithEvents _sixthNavGrid As ListGrid
    Friend WithEvents _seventhNavGrid As ListGrid
    Friend WithEvents _eighthNavGrid As ListGrid
    Friend WithEvents _eighthSource As System.Windows.Forms.BindingSource
    Friend WithEvents _pathColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _bodyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _ninthSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Declared as AccountsTableAdapter10, not as a list view.
    ''' </summary>
    Friend WithEvents _listView As AccountsTableAdapter10
    Friend WithEvents _contextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _menuItemOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _menuItemTwo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _menuItemThree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _tenthSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Declared as AccountTableAdapter7, not as a tree.
    ''' </summary>
    Friend WithEvents _nodeTree As AccountTableAdapter7
    Friend WithEvents _eleventhSource As System.Windows.Forms.BindingSource
    Friend WithEvents _chartView As AccountsTableAdapter3
    Friend WithEvents _twelfthSource As System.Windows.Forms.BindingSource
    Friend WithEvents _summaryPanel As AccountsTableAdapter5
    Friend WithEvents _thirteenthSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Declared as AccountTableAdapter6, not as a grid.
    ''' </summary>
    Friend WithEvents _reportGrid As AccountTableAdapter6
    Friend WithEvents _fourteenthSource As System.Windows.Forms.BindingSource
    Friend WithEvents _imageStrip As AccountsTableAdapter8
    Friend WithEvents _fifteenthSource As System.Windows.Forms.BindingSource
    Friend WithEvents _taskList As AccountTableAdapter
    Friend WithEvents _ninthAdapter As AccountsTableAdapter9
    Friend WithEvents _sixteenthSource As System.Windows.Forms.BindingSource
    Friend WithEvents _columnLayout As AccountsTableAdapter4
    Friend WithEvents _layoutPanel As System.Windows.Forms.Panel
    Friend WithEvents _mainSplit As System.Windows.Forms.SplitContainer
    Friend WithEvents _bindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents _addButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _deleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _saveButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _moreDropDown As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents _moreItemOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _moreItemTwo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _moreItemThree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _refreshButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _exportDropDown As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents _exportItemOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _exportItemTwo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolbarSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _printItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _previewItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolbarSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _statusLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents _listSplit As System.Windows.Forms.SplitContainer
    Friend WithEvents _itemGrid As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' A check box cell keeps its new value uncommitted while the cell is in edit mode, so
    ''' CellValueChanged for these columns fires only after the edit is committed or the cell is
    ''' left.
    ''' </summary>
    Friend WithEvents _checkColumnOne As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _checkColumnTwo As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _checkColumnThree As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _checkColumnFour As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _checkColumnFive As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _textColumnOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _textColumnTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _textColumnThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _textColumnFour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _textColumnFive As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _textColumnSix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _textColumnSeven As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _textColumnEight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _textColumnNine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _textColumnTen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _textColumnEleven As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _textColumnTwelve As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _textColumnThirteen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _textColumnFourteen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _textColumnFifteen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _textColumnSixteen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _detailSplit As System.Windows.Forms.SplitContainer
    Friend WithEvents _detailPanel As System.Windows.Forms.Panel
    Friend WithEvents _detailLayout As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Setting Value outside Minimum..Maximum throws ArgumentOutOfRangeException, so set the range
    ''' before assigning a value.
    ''' </summary>
    Friend WithEvents _numericOne As System.Windows.Forms.NumericUpDown
    Friend WithEvents _numericTwo As System.Windows.Forms.NumericUpDown
    Friend WithEvents _textBoxOne As System.Windows.Forms.TextBox
    Friend WithEvents _textBoxTwo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A DateTimePicker always holds a date and cannot hold Nothing; an empty date cannot be shown
    ''' here without extra handling.
    ''' </summary>
    Friend WithEvents _datePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents _textBoxThree As System.Windows.Forms.TextBox
    Friend WithEvents _footerPanel As System.Windows.Forms.Panel
    Friend WithEvents _labelOne As System.Windows.Forms.Label
    Friend WithEvents _labelTwo As System.Windows.Forms.Label
    Friend WithEvents _splitOne As System.Windows.Forms.SplitContainer
    Friend WithEvents _splitTwo As System.Windows.Forms.SplitContainer
    Friend WithEvents _splitThree As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' Declared as LinedDataGridView, not as a writer.
    ''' </summary>
    Friend WithEvents _logWriter As LinedDataGridView
    Friend WithEvents _columnSeventeen As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Declared as DetailPanel.
    ''' </summary>
    Friend WithEvents _exportHelper As DetailPanel
    Friend WithEvents _rowSourceOne As ListGrid
    Friend WithEvents _rowSourceTwo As ListGrid
    Friend WithEvents _columnEighteen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnNineteen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnTwenty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnTwentyOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnTwentyTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnTwentyThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnTwentyFour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnTwentyFive As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnTwentySix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnTwentySeven As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnTwentyEight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnTwentyNine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnThirty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnThirtyOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnThirtyTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnThirtyThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _flagColumnOne As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _flagColumnTwo As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _flagColumnThree As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _flagColumnFour As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _flagColumnFive As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _flagColumnSix As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _columnThirtyFour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnThirtyFive As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnThirtySix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnThirtySeven As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnThirtyEight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnThirtyNine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnForty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnFortyOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnFortyTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnFortyThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _itemGridTwo As System.Windows.Forms.DataGridView
    Friend WithEvents _columnFortyFour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnFortyFive As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _rowSourceThree As ListGrid
    Friend WithEvents _rowSourceFour As ListGrid
    Friend WithEvents _bindingNavigatorTwo As System.Windows.Forms.BindingNavigator
    Friend WithEvents _navFirstButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _navCountLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents _navNextButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _navPrevButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _navLastButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _navSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _navSearchBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents _navSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _navSaveButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _navCancelButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _navSeparatorThree As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _navHelpButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _bottomPanel As System.Windows.Forms.Panel
    Friend WithEvents _mainTabs As System.Windows.Forms.TabControl
    Friend WithEvents _firstTab As System.Windows.Forms.TabPage
    Friend WithEvents _firstGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _firstOptionBox As ListGrid2
    Friend WithEvents _secondGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _secondOptionBox As ListGrid2
    Friend WithEvents _firstChoiceList As PlaceholderTextBox
    Friend WithEvents _secondChoiceList As PlaceholderTextBox
    Friend WithEvents _thirdGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _fourthOptionBox As ListGrid2
    Friend WithEvents _fifthOptionBox As ListGrid2
    Friend WithEvents _sixthOptionBox As ListGrid2
    Friend WithEvents _seventhOptionBox As ListGrid2
    Friend WithEvents _secondTab As System.Windows.Forms.TabPage
    Friend WithEvents _firstPageView As EntryGrid
    Friend WithEvents _secondPageView As EntryGrid
    Friend WithEvents _thirdPageView As EntryGrid
    Friend WithEvents _toolPanel As System.Windows.Forms.Panel
    Friend WithEvents _toolTextOne As System.Windows.Forms.TextBox
    Friend WithEvents _toolTextTwo As System.Windows.Forms.TextBox
    Friend WithEvents _toolTextThree As System.Windows.Forms.TextBox
    Friend WithEvents _toolNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents _toolLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents _toolButtonOne As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolButtonTwo As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _toolSearchBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents _toolSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _toolButtonThree As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolButtonFour As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolSeparatorThree As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _toolNoteBox As System.Windows.Forms.TextBox
    Friend WithEvents _toolMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _toolMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _leftSplit As System.Windows.Forms.SplitContainer
    Friend WithEvents _rightSplit As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' Declared as ContractTextBoxColumn.
    ''' </summary>
    Friend WithEvents _lookupSource As ContractTextBoxColumn
    ''' <summary>
    ''' A combo box cell whose value is not among the column's items makes the grid raise DataError
    ''' when the cell is formatted or painted.
    ''' </summary>
    Friend WithEvents _comboColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents _columnFortySix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnFortySeven As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnFortyEight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnFortyNine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnFifty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnFiftyOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnFiftyTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnFiftyThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnFiftyFour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _buttonOne As System.Windows.Forms.Button
    Friend WithEvents _buttonTwo As System.Windows.Forms.Button
    Friend WithEvents _buttonThree As System.Windows.Forms.Button
    Friend WithEvents _buttonFour As System.Windows.Forms.Button
    Friend WithEvents _labelThree As System.Windows.Forms.Label
    Friend WithEvents _labelFour As System.Windows.Forms.Label
    Friend WithEvents _labelFive As System.Windows.Forms.Label
    Friend WithEvents _labelSix As System.Windows.Forms.Label
    Friend WithEvents _columnFiftyFive As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Same rule as the other combo box column: a cell value missing from its items raises
    ''' DataError on the grid.
    ''' </summary>
    Friend WithEvents _comboColumnTwo As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents _lookupSourceTwo As ContractTextBoxColumn
    ''' <summary>
    ''' Declared as ProductTextBoxColumn.
    ''' </summary>
    Friend WithEvents _sortHelper As ProductTextBoxColumn
    Friend WithEvents _columnFiftySix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnFiftySeven As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnFiftyEight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnFiftyNine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSixty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSixtyOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSixtyTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSixtyThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSixtyFour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSixtyFive As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSixtySix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSixtySeven As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSixtyEight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSixtyNine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSeventy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSeventyOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _flagColumnSeven As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _flagColumnEight As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _flagColumnNine As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _flagColumnTen As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _flagColumnEleven As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _flagColumnTwelve As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _columnSeventyTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSeventyThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSeventyFour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSeventyFive As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSeventySix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSeventySeven As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSeventyEight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnSeventyNine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnEighty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _thirdTab As System.Windows.Forms.TabPage
    Friend WithEvents _thirdSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Declared as RecordTableAdapter4.
    ''' </summary>
    Friend WithEvents _profileView As RecordTableAdapter4
    ''' <summary>
    ''' Declared as SelectableDataGrid.
    ''' </summary>
    Friend WithEvents _stateMachine As SelectableDataGrid
    ''' <summary>
    ''' Clicks on these buttons arrive as the grid's CellContentClick, not as a Click on the column.
    ''' </summary>
    Friend WithEvents _actionColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents _columnEightyOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _imageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents _columnEightyTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnEightyThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _columnEightyFour As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "字段"
    ''' <summary>
    ''' These flags all start False, so code that reads one before the form sets it sees False.
    ''' </summary>
    Private _isLoading As Boolean
    Private _isDirty As Boolean
    Private _isReadOnly As Boolean
    Private _isSearching As Boolean
    Private _isInitialized As Boolean
    Private _isSaving As Boolean
    ''' <summary>
    ''' Starts as Nothing; unlike _dataTable above, it is not created with the designer components.
    ''' </summary>
    Private _dataTableTwo As DataTable
    Private _criteria As String
    ''' <summary>
    ''' Both tables are non-generic Hashtables, so keys and values are Object and reads need a cast.
    ''' Indexing a missing key returns Nothing instead of throwing. Add with a key already present
    ''' throws ArgumentException, while assigning through the indexer overwrites the old value.
    ''' </summary>
    Private _cacheTable As Hashtable
    Private _entryTable As Hashtable
    ''' <summary>
    ''' Starts as Nothing. A DataView reflects later row changes in whatever table it is built on.
    ''' </summary>
    Private _dataView As DataView
#End Region

End Class
