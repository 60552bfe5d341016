' Holds the program-wide state shared between forms: single instances of the menu, the function
' library and ClassMajorInfMation, the application cache list, and values describing the current
' user, account set, module and grid selection.
Imports System.Data.OleDb
Imports System.Collections.Generic
Imports System
Imports Microsoft.VisualBasic

Public Module GlobeDatas
#Region "缓存以及全局变量的定义"
    Public _MainMenu As clsMenu = New clsMenu
    Public _Fun As FunctionLib = New FunctionLib
    Public _ClassMajorInfMation As ClassMajorInfMation = New ClassMajorInfMation
    Public _ApplicationCache As List(Of _ApplicationModel) = New List(Of _ApplicationModel)


    '每个应用程序包含多个功能，
    Public _ModuleNameString As String '模块全名称
    Public _FunctionNameString As String = "" '进行保存时候，要把功能名称，存入到FunctionItem属性里。
    Public _FunctionWholeNameString As String = ""

    Public _UserLevel As Integer = 1

    Public _PeriodUsed As Boolean '是否使用账套功能
    Public _PeriodString As String '当前使用的账套名称，优先级低于用户名称优先级.
    Public _UserNameString As String = "Brinovo" '用户登录名

    Public _Version As Integer = 1
    Public _DetailCount As Integer '明细的总条数，不包含标题。
    Public _RowIndexDataGridView As Integer '当鼠标选择了某一行后，保存行的号码
    Public _ViewMode As Boolean = False
    Public _AddNewRow As Boolean = False

#End Region
#Region "数据库和账套等的初始值，一般是暂定的"
    Public _DataBaseName As String = "猪"
#End Region
#Region "缓存一般的处理步骤"
    ''' <summary>
    ''' Shows a BusyUI window captioned with S and returns the shared cache list itself rather than
    ''' a new list; the window stays open for the caller to close.
    ''' </summary>
    Public Function _KeepCache(ByVal S As String) As List(Of _ApplicationModel)
        Dim i As BusyUI = New BusyUI()
        i.Text = S
        i.Show()
        Return _ApplicationCache
    End Function
#End Region
End Module
