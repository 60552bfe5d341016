' Keeps IPlugin objects in a typed list on top of CollectionBase; every member forwards straight
' to InnerList, and only the indexer casts items back to IPlugin.
Imports GoodAccounting

Public NotInheritable Class PluginCollection
    Inherits System.Collections.CollectionBase
    Public Sub New()
    End Sub

    ''' <summary>
    ''' AddRange keeps the array's order and throws ArgumentNullException when p is Nothing.
    ''' </summary>
    Public Sub New(ByVal p() As IPlugin)
        Me.InnerList.AddRange(p)
    End Sub
    Public Default ReadOnly Property Item(ByVal index As Integer) As IPlugin
        Get
            ' Throws ArgumentOutOfRangeException when index is outside 0 to Count minus 1.
            Return CType(Me.List(index), IPlugin)
        End Get
    End Property
    Public Function Add(ByVal p As IPlugin) As Integer
        ' Returns the zero-based position of the new item, which is the old Count.
        Return Me.InnerList.Add(p)
    End Function
    Public Sub CopyTo(ByVal p() As IPlugin, ByVal startIndex As Integer)
        Me.InnerList.CopyTo(p, startIndex)
    End Sub
    Public Function IndexOf(ByVal p As IPlugin) As Integer
        Return Me.InnerList.IndexOf(p)
    End Function
    Public Sub Insert(ByVal index As Integer, ByVal p As IPlugin)
        Me.InnerList.Insert(index, p)
    End Sub
    Public Sub Remove(ByVal p As IPlugin)
        ' Removes only the first matching reference and does nothing when p is not in the list.
        Me.InnerList.Remove(p)
    End Sub
End Class
