''' <summary>
''' System management (NavigationPanel2 系统管理): a list of the maintenance windows. SelectNode
''' picks one by its key, ApplyButton (or a double click) opens the picked one, beside this window
''' in the main window when this is an MDI child, else as a dialog.
''' </summary>
Public NotInheritable Class SystemManagementForm

    Public Sub New()
        InitializeComponent()
        AddNode("账套维护", GetType(ItemListForm))
        AddNode("账套管理", GetType(MainForm6))
        AddNode("用户管理", GetType(AccountManagerForm))
        AddNode("核算精度", GetType(ConfigurationForm))
        AddNode("币种信息", GetType(MainForm5))
        AddNode("部门档案", GetType(RecordsForm4))
        AddNode("一键建月份", GetType(DataSyncForm))
        AddNode("版本切换", GetType(PeriodSelectionForm))
    End Sub

    Private Sub AddNode(ByVal caption As String, ByVal formType As Type)
        ItemTree.Nodes.Add(formType.Name, caption).Tag = formType
    End Sub

    ''' <summary>Shown in the header line.</summary>
    Public Property WindowMode As String
        Get
            Return ModeLabel.Text
        End Get
        Set(ByVal value As String)
            ModeLabel.Text = value
        End Set
    End Property

    ''' <summary>Picks the window with that key; an unknown key picks none.</summary>
    Public Sub SelectNode(ByVal key As String)
        Dim found As TreeNode() = ItemTree.Nodes.Find(key, True)
        ItemTree.SelectedNode = If(found.Length > 0, found(0), Nothing)
    End Sub

    Private Sub ApplyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyButton.Click, ItemTree.DoubleClick
        If ItemTree.SelectedNode Is Nothing Then Return
        Dim f As Form = CType(Activator.CreateInstance(CType(ItemTree.SelectedNode.Tag, Type)), Form)
        If Me.MdiParent IsNot Nothing Then
            f.MdiParent = Me.MdiParent
            f.Show()
        Else
            f.ShowDialog(Me)
        End If
    End Sub
End Class
