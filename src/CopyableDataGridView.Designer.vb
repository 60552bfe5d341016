Partial Class CopyableDataGridView
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SetClipboardMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SetCopyMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SetClipboardMenu.SuspendLayout()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SetClipboardMenu
        '
        Me.SetClipboardMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetCopyMenuItem})
        Me.SetClipboardMenu.Name = "cs"
        Me.SetClipboardMenu.Size = New System.Drawing.Size(136, 26)
        '
        'SetCopyMenuItem
        '
        Me.SetCopyMenuItem.Name = "cv"
        Me.SetCopyMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.SetCopyMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.SetCopyMenuItem.Text = "Copy(&C)"
        Me.SetCopyMenuItem.Visible = False
        '
        'CopyableDataGridView
        '
        Me.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.ContextMenuStrip = Me.SetClipboardMenu
        Me.RowTemplate.Height = 23
        Me.SetClipboardMenu.ResumeLayout(False)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SetClipboardMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SetCopyMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
