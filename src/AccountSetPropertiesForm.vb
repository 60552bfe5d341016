''' <summary>
''' Account-set properties (ItemListForm add/edit). The caller fills the period-format table,
''' shows the dialog and copies the boxes into its row after OK.
''' </summary>
Public NotInheritable Class 账套属性窗口

End Class
