' Declares, without implementing them, the lookups each concrete provider has to supply, each
' returning a DataTable, plus the Open and Close pair. The base keeps one settings object as its
' only state, stored by SetAdapterManager and read back by GetAdapterManager; because the field is
' private, derived classes reach it only through the getter.
Imports System.Configuration

''' <summary>
''' A database schema provider: Open connects with the adapter manager's connection string, the
''' lookups answer with a DataTable, Close disconnects.
''' </summary>
Public MustInherit Class TableAdapterBase
    ''' <summary>
    ''' Stays Nothing until SetAdapterManager is called, and whatever value is passed is stored
    ''' without a check.
    ''' </summary>
    Private m_adapterManager As SettingsBase
    Public MustOverride Sub Open()
    Public MustOverride Sub Close()
    Public MustOverride Function GetTables() As DataTable
    Public MustOverride Function GetViews() As DataTable
    Public MustOverride Function GetAll() As DataTable
    Public MustOverride Function GetByKey(ByVal key As String) As DataTable
    Public MustOverride Function GetByName(ByVal name As String) As DataTable
    Public MustOverride Function GetByCode(ByVal code As String) As DataTable
    Public MustOverride Function GetByDate(ByVal dateText As String) As DataTable
    Public MustOverride Function GetByCategory(ByVal category As String) As DataTable
    Public MustOverride Function GetRecent() As DataTable
    Public MustOverride Function GetActive() As DataTable
    Public MustOverride Function GetByRange(ByVal sql As String, Optional ByVal tableName As String = "") As DataTable

    Public Function GetAdapterManager() As SettingsBase
        Return m_adapterManager
    End Function

    Public Sub SetAdapterManager(ByVal value As SettingsBase)
        m_adapterManager = value
    End Sub

End Class
