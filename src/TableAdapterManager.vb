Option Strict Off
Option Explicit On

Partial Public Class TableAdapterManager

    ''' <summary>Whether UpdateAll sends the inserted rows before the updated ones or after them; deletes always go last.</summary>
    Public Enum UpdateOrderOption
        InsertUpdateDelete = 0
        UpdateInsertDelete = 1
    End Enum

    Partial Private NotInheritable Class RowRelationComparer

        ''' <summary>
        ''' Follows the relation from the row up to its topmost parent and returns that parent, with the
        ''' number of steps in distance. The current parents are followed first; a row that has none
        ''' (a deleted row) is followed through its original parents. A cycle stops the walk.
        ''' </summary>
        Private Function GetRoot(ByVal row As Global.System.Data.DataRow, ByRef distance As Integer) As Global.System.Data.DataRow
            Dim root As Global.System.Data.DataRow = row
            distance = 0
            For Each version As Global.System.Data.DataRowVersion In New Global.System.Data.DataRowVersion() {Global.System.Data.DataRowVersion.Default, Global.System.Data.DataRowVersion.Original}
                If Not row.HasVersion(version) Then
                    Continue For
                End If
                Dim traversedRows As New Global.System.Collections.Generic.HashSet(Of Global.System.Data.DataRow)()
                traversedRows.Add(row)
                Dim parent As Global.System.Data.DataRow = row.GetParentRow(Me._relation, version)
                Do While ((Not (parent) Is Nothing) AndAlso traversedRows.Add(parent))
                    distance = (distance + 1)
                    root = parent
                    parent = parent.GetParentRow(Me._relation, version)
                Loop
                If (distance > 0) Then
                    Exit For
                End If
            Next
            Return root
        End Function
    End Class
End Class
