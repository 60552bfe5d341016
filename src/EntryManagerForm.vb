''' <summary>
''' Shows entries as a lazily loaded TreeView and lets the user select, rename, flag, delete and
''' bulk-reset them. On load, the form fills two adapter tables and a lookup Hashtable, then builds
''' a root node whose placeholder child is swapped for real rows from LedgerReports.QueryTable on
''' expand. Every node added this way gets its own placeholder, so each level loads only when it is
''' opened. Clicking a node moves EntryBinding to the matching row and sets which edit controls are
''' enabled. Save and delete resolve TitleBox through LedgerReports.ParseCode, write to the database
''' and refill the item table.
''' </summary>
Public NotInheritable Class EntryManagerForm

    Public WithEvents CatalogTree As System.Windows.Forms.TreeView
    ''' <summary>
    ''' Filled once on load from LoadAccountRecords and passed to ParseCode on every node click;
    ''' save and delete load their own fresh copy instead.
    ''' </summary>
    Public LookupCache As Hashtable

    ''' <summary>
    ''' The Static local keeps its value between calls on the same form, so successive calls return
    ''' 1, 2, 3 and so on. This gives each placeholder node distinct text.
    ''' </summary>
    Private Function 节点名编号() As Long
        Static counter As Long
        counter += 1
        节点名编号 = counter
    End Function

    ''' <summary>
    ''' Rebuilds the tree from scratch: one root, one placeholder child, then an expand that makes
    ''' AfterExpand load the real top level. It is also used to refresh after tab changes and
    ''' reloads.
    ''' </summary>
    Private Sub In_添加科目()
        ' Assigning the WithEvents field is what connects the Handles CatalogTree handlers
        ' (AfterExpand, NodeMouseClick) to the designer's ItemTree control.
        CatalogTree = ItemTree
        CatalogTree.Nodes.Clear()
        Dim node As TreeNode
        node = CatalogTree.Nodes.Add(ResourceStrings.GetString(2145854432), ResourceStrings.GetString(2145854236))
        ' The root's Tag equals its own key. AfterExpand compares the late-bound result taken from
        ' the Tag against this same string to recognise the root branch.
        node.Tag = ResourceStrings.GetString(2145854432)
        With node.Nodes
            ' Placeholder text is a fixed marker followed by the counter. AfterExpand checks the
            ' first two characters of a node's first child against this marker, so only an
            ' unloaded node triggers a query.
            .Add(ResourceStrings.GetString(2145854211) & 节点名编号(), ResourceStrings.GetString(2145854264))
        End With
        ' Expanding here raises AfterExpand synchronously, which replaces the placeholder with the
        ' first level of rows.
        CatalogTree.Nodes(0).Expand()
    End Sub

    Private Sub EntryManagerForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        In_添加科目()
        Dim joined As String = StringJoiner.JoinRecords()
        Dim suffix As String = ResourceStrings.GetString(2145854260)
        ' Walks odd indexes but reads the character at each even index from 2 up to Length-1. Each
        ' such character must be a digit: it sets the zero-padded width of one appended segment.
        ' For "12345", the digits 3 and 5 are read, giving segments padded to widths 3 and 5;
        ' PadLeft adds nothing when the text is already that long.
        For i As Integer = 1 To joined.Length - 1 Step 2
            If i + 1 < joined.Length Then
                suffix = suffix & ResourceStrings.GetString(2145772313) & ResourceStrings.GetString(2145766832).ToString().PadLeft(CInt(joined.Substring(i + 1, 1)), "0"c)
            End If
        Next
        ' Drops the last character of the joined text before framing it; an empty joined string
        ' would make Substring throw here.
        WarningLabel.Text = ResourceStrings.GetString(2145854240) & joined.Substring(0, joined.Length - 1) & suffix & ResourceStrings.GetString(2145766860)

        ' All four adapters get the same connection string from settings, so the fills and the
        ' later UpdateAll work against one database.
        Me.SettingsAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.ItemAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.ModelAdapter.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.CodeAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString

        Me.CodeAdapter.Fill4(Me.AppData.GetTable07())
        Me.ItemAdapter.Fill26(Me.AppData.GetTable11())
        ' Loaded after the tables are filled and kept for the node click handler.
        LookupCache = LedgerReports.LoadAccountRecords()
    End Sub

    ''' <summary>
    ''' Lazy loader: the real children of a node are queried only on its first expand, while it
    ''' still holds a placeholder.
    ''' </summary>
    Private Sub CatalogTree_AfterExpand(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles CatalogTree.AfterExpand
        Dim strRoot As String
        Dim objStyle
        Dim intCounter As Long
        Dim objNode As TreeNode
        Dim Nodes As TreeNodeCollection

        ' A node that was already loaded has a real first child and is left untouched. A
        ' placeholder makes the handler clear the node and query its children.
        If e.Node.FirstNode.Text.Substring(0, 2) <> ResourceStrings.GetString(2145854211) Then Exit Sub

        e.Node.Nodes.Clear()

        ' Late-bound call on the Tag, by a member name from resources with arguments 0 and 5. The
        ' result chooses between the root branch and the ordinary-node branch; any other result
        ' adds no children.
        objStyle = CallByName(e.Node.Tag, ResourceStrings.GetString(2145760203), CallType.Get, 0, 5)
        If objStyle = ResourceStrings.GetString(2145854432) Then
            ' The top-level query depends on the selected tab: tab 0 uses a fixed query, and other
            ' tabs embed their index in it. This is why each tab shows its own set.
            If MainTabs.SelectedIndex = 0 Then
                strRoot = ResourceStrings.GetString(2145854289)
            Else
                strRoot = ResourceStrings.GetString(2145853464) & MainTabs.SelectedIndex & ResourceStrings.GetString(2145853873)
            End If
            Using c_g As DataTable = LedgerReports.QueryTable(strRoot)
                For intCounter = 0 To c_g.Rows.Count - 1
                    ' Top-level rows with a null in this column are skipped; the child branch
                    ' below has no such filter.
                    If Not IsDBNull(c_g.Rows(intCounter)(ResourceStrings.GetString(2145699010))) Then
                        Nodes = e.Node.Nodes
                        objNode = New TreeNode
                        ' Key is a prefix plus the code. Text is code, three spaces, then the
                        ' second column, e.g. code 1001 and name Cash give "1001   Cash". The
                        ' click handler strips the first five characters of the key to get the
                        ' code back.
                        objNode = Nodes.Add(ResourceStrings.GetString(2145853726) & c_g.Rows(intCounter)(ResourceStrings.GetString(2145774178)), c_g.Rows(intCounter)(ResourceStrings.GetString(2145774178)) & Space(3) & c_g.Rows(intCounter)(ResourceStrings.GetString(2145699010)))
                        ' The Tag holds three fields that are later read by splitting on a pipe.
                        ' Field 1 filters this node's children in AfterExpand; field 2 is parsed
                        ' as a Boolean by the click handler.
                        objNode.Tag = ResourceStrings.GetString(2145853706) & c_g.Rows(intCounter)(ResourceStrings.GetString(2145774839)) & ResourceStrings.GetString(2145768363) & c_g.Rows(intCounter)(ResourceStrings.GetString(2145853703)) & ResourceStrings.GetString(2145768363) & c_g.Rows(intCounter)(ResourceStrings.GetString(2145698284))
                        ' The new child's placeholder carries the same key as the child itself and
                        ' passes the third argument as the image key.
                        objNode.Nodes.Add(ResourceStrings.GetString(2145853726) & c_g.Rows(intCounter)(ResourceStrings.GetString(2145774178)), ResourceStrings.GetString(2145854211) & 节点名编号(), ResourceStrings.GetString(2145853751))
                        Nodes = Nothing
                    End If
                Next
            End Using
        ElseIf objStyle = ResourceStrings.GetString(2145853726) Then
            ' Children are queried by the second Tag field, with single quotes doubled so the
            ' value stays inside a quoted SQL literal.
            strRoot = ResourceStrings.GetString(2145853731) & e.Node.Tag.ToString.Split("|")(1).Replace("'", "''") & ResourceStrings.GetString(2145855218)

            Using c_g As DataTable = LedgerReports.QueryTable(strRoot)
                For intCounter = 0 To c_g.Rows.Count - 1
                    Nodes = e.Node.Nodes
                    objNode = New TreeNode
                    objNode = Nodes.Add(ResourceStrings.GetString(2145853726) & c_g.Rows(intCounter)(ResourceStrings.GetString(2145774178)), c_g.Rows(intCounter)(ResourceStrings.GetString(2145774178)) & Space(3) & c_g.Rows(intCounter)(ResourceStrings.GetString(2145699010)))
                    objNode.Tag = ResourceStrings.GetString(2145853706) & c_g.Rows(intCounter)(ResourceStrings.GetString(2145774839)) & ResourceStrings.GetString(2145768363) & c_g.Rows(intCounter)(ResourceStrings.GetString(2145853703)) & ResourceStrings.GetString(2145768363) & c_g.Rows(intCounter)(ResourceStrings.GetString(2145698284))
                    objNode.Nodes.Add(ResourceStrings.GetString(2145853726) & c_g.Rows(intCounter)(ResourceStrings.GetString(2145774178)), ResourceStrings.GetString(2145854211) & 节点名编号(), ResourceStrings.GetString(2145853751))
                    Nodes = Nothing
                Next
            End Using
        End If
    End Sub

    ''' <summary>
    ''' 刷新树型显示内容。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub In_添加科目(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainTabs.SelectedIndexChanged
        ' Changing tabs rebuilds the tree, so the root query runs again for the new tab index.
        In_添加科目()
    End Sub

    Private Sub In_退出(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub 更新树弹出_类别名称节(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles CatalogTree.NodeMouseClick
        ' The root (level 0) has no bound row and is ignored.
        If Not (e.Node Is Nothing) AndAlso e.Node.Level > 0 Then
            ' Pending edits are cancelled and the table's unsaved changes rejected before moving.
            ' This keeps half-edited values from one entry from following the user to the next.
            Me.EntryBinding.CancelEdit()
            AppData.GetTable11().RejectChanges()
            ' Finds the row whose code column equals the node key minus its five-character prefix.
            Dim zz1 As Integer = Me.EntryBinding.Find(ResourceStrings.GetString(2145774178), e.Node.Name.Substring(5))
            Me.EntryBinding.Position = zz1
            LedgerReports.ParseCode(e.Node.Name.Substring(5), LookupCache)

            ' The third Tag field must parse as True or False, otherwise Convert.ToBoolean throws.
            ' False enables delete, rename and mode. True disables delete and mode but leaves
            ' NewNameBox as it was.
            If Not Convert.ToBoolean(e.Node.Tag.ToString.Split("|")(2)) Then
                DeleteButton.Enabled = True
                NewNameBox.Enabled = True
                ModeCombo.Enabled = True
            Else
                DeleteButton.Enabled = False
                ModeCombo.Enabled = False
            End If
            ' TitleBox identifies the entry for save and delete, so it is locked after a
            ' selection.
            TitleBox.Enabled = False
            SaveButton.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Deletes the entry named in TitleBox. It proceeds only when ParseCode reports IsLocked as
    ''' True and IsCodeReferenced returns False. Each refusal is raised as an exception whose
    ''' message the Catch shows.
    ''' </summary>
    Private Sub 添加科目2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        Dim c_g_科目 As StringJoiner.DataRecord
        Dim strdelete As String
        Dim ko科目计数 As Hashtable
        Dim str科目 As String = Me.TitleBox.Text.Trim
        Dim k As Boolean
        ko科目计数 = LedgerReports.LoadAccountRecords()
        c_g_科目 = LedgerReports.ParseCode(str科目, ko科目计数)
        Try
            If Not c_g_科目.IsLocked Then
                Throw New Exception(c_g_科目.Code & ResourceStrings.GetString(2145854988))
            Else
                k = LedgerReports.IsCodeReferenced(c_g_科目.Code)
                If k Then
                    Throw New Exception(c_g_科目.Code & ResourceStrings.GetString(2145855065))
                ElseIf MsgBox(c_g_科目.Code & ResourceStrings.GetString(2145855474), MsgBoxStyle.YesNo + MsgBoxStyle.Information, AppInfo.AppTitle) = MsgBoxResult.Yes Then
                    ' The node is located by its prefixed key, searching all levels, and removed
                    ' from the tree.
                    Me.CatalogTree.SelectedNode = Me.CatalogTree.Nodes.Find(ResourceStrings.GetString(2145853726) & c_g_科目.Code, True)(0)
                    Me.CatalogTree.SelectedNode.Remove()
                    ' Two statements are run for the same code, each with single quotes doubled.
                    strdelete = ResourceStrings.GetString(2145855463) & c_g_科目.Code.Replace("'", "''") & ResourceStrings.GetString(2145761518)
                    LedgerReports.ExecuteNonQuery(strdelete)
                    strdelete = ResourceStrings.GetString(2145855323) & c_g_科目.Code.Replace("'", "''") & ResourceStrings.GetString(2145761518)
                    LedgerReports.ExecuteNonQuery(strdelete)
                    ' The parent, taken from Reference, has its flags refreshed through the item
                    ' adapter's update command. Then the table is refilled and the binding moved
                    ' to that parent row.
                    LedgerReports.RefreshFlags(c_g_科目.Reference, Me.ItemAdapter.EnsureAdapter().UpdateCommand)
                    Me.ItemAdapter.Fill26(Me.AppData.GetTable11())

                    Dim zz1 As Integer = Me.EntryBinding.Find(ResourceStrings.GetString(2145774178), c_g_科目.Reference)
                    Me.EntryBinding.Position = zz1
                    ko科目计数 = LedgerReports.LoadAccountRecords()
                End If
                ' Both buttons are disabled whether or not the user confirmed, so another node
                ' must be clicked before the next action.
                DeleteButton.Enabled = False
                SaveButton.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the editor owned by this form and appends the warning label to its title. When the
    ''' editor closes, the items are reloaded.
    ''' </summary>
    Private Sub DetailButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailButton.Click
        My.Forms.RecordEditorForm.Show(Me)
        My.Forms.RecordEditorForm.Text = My.Forms.RecordEditorForm.Text & ResourceStrings.GetString(2145772313) & WarningLabel.Text
        AddHandler My.Forms.RecordEditorForm.FormClosed, Sub(closedSender As Object, closedArgs As FormClosedEventArgs) ReloadItems()
    End Sub

    ''' <summary>
    ''' Refills the item table and rebuilds the tree so both reflect database changes made
    ''' elsewhere.
    ''' </summary>
    Private Sub ReloadItems()
        Me.ItemAdapter.Fill26(Me.AppData.GetTable11())
        In_添加科目()
    End Sub

    ''' <summary>
    ''' Saves the bound row. A non-empty new name is required. A changed name rewrites the path
    ''' column and the children's paths. Then it pushes all table changes and optionally writes the
    ''' eight checkbox flags.
    ''' </summary>
    Private Sub 修改当前科目(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            Dim c_g_科目 As StringJoiner.DataRecord = Nothing
            Dim 关联科目 As Hashtable = LedgerReports.LoadAccountRecords()
            Dim drv_ As DataRowView = EntryBinding.Current

            If Not NewNameBox.Text.Trim.Length > 0 Then
                Throw New System.Exception(ResourceStrings.GetString(2145854612))
            Else
                c_g_科目 = LedgerReports.ParseCode(TitleBox.Text.Trim, 关联科目)
                If c_g_科目.Label <> NewNameBox.Text.Trim Then
                    ' Keeps Note up to and including its last separator and appends the new name.
                    ' With S as the separator, aSbSold becomes aSbSnew.
                    drv_(ResourceStrings.GetString(2145774702)) = c_g_科目.Note.Remove(c_g_科目.Note.LastIndexOf(ResourceStrings.GetString(2145772170)) + 1) & NewNameBox.Text.Trim
                    ' The old and new paths passed here both start after the first separator, so
                    ' RenameChildren can swap one prefix for the other in descendant rows.
                    LedgerReports.RenameChildren(c_g_科目.Key, c_g_科目.Note.Substring(c_g_科目.Note.IndexOf(ResourceStrings.GetString(2145772170)) + 1), drv_(ResourceStrings.GetString(2145774702)).ToString.Substring(drv_(ResourceStrings.GetString(2145774702)).ToString.IndexOf(ResourceStrings.GetString(2145772170)) + 1), AppData.GetTable11())
                    CatalogTree.SelectedNode.Text = drv_(ResourceStrings.GetString(2145774178)) & Space(3) & drv_(ResourceStrings.GetString(2145699010))
                End If
                ' Stamps the row with the application version on every save.
                drv_(ResourceStrings.GetString(2145763001)) = AppInfo.AppVersion
            End If
            Me.Validate()
            ' EndEdit commits the binding's edit into the row before UpdateAll writes it.
            ' AcceptChanges then marks rows unchanged, so a later RejectChanges on node click
            ' cannot undo saved work.
            EntryBinding.EndEdit()
            ModelAdapter.UpdateAll(AppData)
            AppData.AcceptChanges()

            ' Only when IsLocked is False does the user get to write the eight checkbox states.
            ' CStr writes each as True or False, keyed by the entry's Key.
            If Not c_g_科目.IsLocked Then
                If MsgBox(ResourceStrings.GetString(2145854647), MsgBoxStyle.YesNo + MsgBoxStyle.Information, AppInfo.AppTitle) = MsgBoxResult.Yes Then
                    Dim strInsert As String = ResourceStrings.GetString(2145854704) & CStr(SecondCheck.Checked) _
                        & ResourceStrings.GetString(2145854506) & CStr(FirstCheck.Checked) _
                        & ResourceStrings.GetString(2145854530) & CStr(CascadeCheck.Checked) _
                        & ResourceStrings.GetString(2145854564) & CStr(MirrorCheck.Checked) _
                        & ResourceStrings.GetString(2145854904) & CStr(PartnerCheck.Checked) _
                        & ResourceStrings.GetString(2145854929) & CStr(CaseCheck.Checked) _
                        & ResourceStrings.GetString(2145854954) & CStr(HiddenCheck.Checked) _
                        & ResourceStrings.GetString(2145854720) & CStr(SyncCheck.Checked) _
                        & ResourceStrings.GetString(2145854809) & CStr(c_g_科目.Key) _
                        & ResourceStrings.GetString(2145660731)
                    LedgerReports.ExecuteNonQuery(strInsert)
                    Me.ItemAdapter.Fill26(Me.AppData.GetTable11())
                End If

            End If

            ' The node is reselected by key, given a single placeholder and collapsed. Its
            ' children are then queried again on the next expand.
            Me.CatalogTree.SelectedNode = Me.CatalogTree.Nodes.Find(ResourceStrings.GetString(2145853726) & c_g_科目.Code, True)(0)

            CatalogTree.SelectedNode.Nodes.Clear()
            CatalogTree.SelectedNode.Nodes.Add(ResourceStrings.GetString(2145853726) & c_g_科目.Code, ResourceStrings.GetString(2145854211) & 节点名编号(), ResourceStrings.GetString(2145853751))

            CatalogTree.SelectedNode.Collapse()
            关联科目 = LedgerReports.LoadAccountRecords()

            SaveButton.Enabled = False
            MsgBox(ResourceStrings.GetString(2145854829), MsgBoxStyle.Exclamation, AppInfo.AppTitle)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try

    End Sub

    Private Sub TitleBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TitleBox.KeyPress
        ' Character 13 is Enter, which moves focus to the new-name box.
        If Asc(e.KeyChar) = 13 Then Me.NewNameBox.Focus()
    End Sub

    ''' <summary>
    ''' Entering or double-clicking the box opens the lookup form with its header and footer shown.
    ''' Double-clicking a result row fills the box.
    ''' </summary>
    Private Sub ExtraTextBox_EnterOrDoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExtraTextBox.Enter, ExtraTextBox.DoubleClick
        My.Forms.LookupForm.Show(Me)
        My.Forms.LookupForm.LookupHeader.Visible = True
        My.Forms.LookupForm.LookupFooter.Visible = True
        AddHandler My.Forms.LookupForm.ResultGrid.MouseDoubleClick, Sub(gridSender As Object, gridArgs As MouseEventArgs) 获取连接科目名称()
    End Sub

    Private Sub 获取连接科目名称()
        ' Copies the second cell of the lookup grid's current row.
        Me.ExtraTextBox.Text = My.Forms.LookupForm.ResultGrid.CurrentRow.Cells(1).Value
        My.Forms.LookupForm.Close()
    End Sub

    Private Sub ExtraCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraCheck.CheckedChanged
        If ExtraCheck.Checked Then
            ExtraTextBox.Enabled = True
            ExtraLabel.Enabled = True
        Else
            ExtraTextBox.Enabled = False
            ExtraLabel.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checking either box clears the other, so at most one is checked. Unchecking leaves the other
    ''' box unchanged.
    ''' </summary>
    Private Sub CascadeCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CascadeCheck.Click
        If CascadeCheck.Checked Then
            MirrorCheck.Checked = Not CascadeCheck.Checked
        End If
    End Sub

    Private Sub MirrorCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MirrorCheck.Click
        If MirrorCheck.Checked Then
            CascadeCheck.Checked = Not MirrorCheck.Checked
        End If
    End Sub

    ''' <summary>
    ''' Each of the four bulk actions asks for confirmation, runs one fixed statement from resources
    ''' and then reloads items and tree.
    ''' </summary>
    Private Sub PurgeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurgeButton.Click
        If MsgBox(ResourceStrings.GetString(2145860240), MsgBoxStyle.YesNo + MsgBoxStyle.Information, AppInfo.AppTitle) = MsgBoxResult.Yes Then
            LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145860275))
            ReloadItems()
        End If
    End Sub

    Private Sub RemoveAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllButton.Click
        If MsgBox(ResourceStrings.GetString(2145860329), MsgBoxStyle.YesNo + MsgBoxStyle.Information, AppInfo.AppTitle) = MsgBoxResult.Yes Then
            LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145860100))
            ReloadItems()
        End If
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        If MsgBox(ResourceStrings.GetString(2145860563), MsgBoxStyle.YesNo + MsgBoxStyle.Information, AppInfo.AppTitle) = MsgBoxResult.Yes Then
            LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145860590))
            ReloadItems()
        End If
    End Sub

    Private Sub ResetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetButton.Click
        If MsgBox(ResourceStrings.GetString(2145859731), MsgBoxStyle.YesNo + MsgBoxStyle.Information, AppInfo.AppTitle) = MsgBoxResult.Yes Then
            LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145859762))
            ReloadItems()
        End If
    End Sub

End Class
