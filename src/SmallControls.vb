''' <summary>A flat menu button of the launcher and navigation panels.</summary>
Public Class MenuButton
    Inherits Button
End Class

''' <summary>
''' A grid for detail lists; with SetEnterTabs(True) the Enter key moves to the next cell as Tab
''' does.
''' </summary>
Public Class DetailDataGrid
    Inherits CopyableDataGridView

    Private enterTabs As Boolean

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyBase.New(container)
    End Sub

    Public Function GetEnterTabs() As Boolean
        Return enterTabs
    End Function

    Public Sub SetEnterTabs(ByVal value As Boolean)
        enterTabs = value
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        If enterTabs AndAlso keyData = Keys.Enter Then Return ProcessTabKey(Keys.Tab)
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
        If enterTabs AndAlso e.KeyData = Keys.Enter Then Return ProcessTabKey(Keys.Tab)
        Return MyBase.ProcessDataGridViewKey(e)
    End Function
End Class

''' <summary>State of a SectionListBox while its sections are being laid out.</summary>
Public Enum LayoutState
    Complete
    Adding
End Enum

''' <summary>A list column of LinedDataGridView (redrawn whenever the grid is resized).</summary>
Public Class ListGrid
    Inherits DataGridViewTextBoxColumn
End Class

''' <summary>
''' A combo column whose drop-down texts come from a selector over its items (set with
''' SetItemTextSelector).
''' </summary>
Public Class ListGrid2
    Inherits DataGridViewComboBoxColumn

    Private itemTextSelector As Func(Of ComboBox.ObjectCollection, IEnumerable(Of String))

    Public Sub SetItemTextSelector(ByVal selector As Func(Of ComboBox.ObjectCollection, IEnumerable(Of String)))
        itemTextSelector = selector
    End Sub
End Class
