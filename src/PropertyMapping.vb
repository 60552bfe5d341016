' Holds a name and a list of Expression2 items, together with a PropertyInfo to read from and a
' PropertyInfo to write to, which System.Reflection supplies.
Imports System.Reflection

Friend NotInheritable Class PropertyMapping

    Private _name As String
    Private _items As List(Of Expression2)
    Private _readProperty As PropertyInfo
    Private _writeProperty As PropertyInfo

    ''' <summary>
    ''' Only the name and items are set here, so the read and write properties stay Nothing until
    ''' their setters run; the list is kept by reference, so later changes to it show through
    ''' GetItems.
    ''' </summary>
    Public Sub New(ByVal name As String, ByVal items As List(Of Expression2))
        SetName(name)
        SetItems(items)
    End Sub

    Public Function GetName() As String
        Return _name
    End Function

    Public Sub SetName(ByVal value As String)
        _name = value
    End Sub

    Public Function GetItems() As List(Of Expression2)
        Return _items
    End Function

    Public Sub SetItems(ByVal value As List(Of Expression2))
        _items = value
    End Sub

    Public Function GetReadProperty() As PropertyInfo
        Return _readProperty
    End Function

    Public Sub SetReadProperty(ByVal value As PropertyInfo)
        _readProperty = value
    End Sub

    Public Function GetWriteProperty() As PropertyInfo
        Return _writeProperty
    End Function

    Public Sub SetWriteProperty(ByVal value As PropertyInfo)
        _writeProperty = value
    End Sub

End Class
