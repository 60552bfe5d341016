Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.Management

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class MainForm8
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private _components As System.ComponentModel.IContainer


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
    ''' Starts as Nothing; unlike ItemsTable (MainForm8.Designer.vb), it is not created with the designer components.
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
