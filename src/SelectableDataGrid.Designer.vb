Partial Public NotInheritable Class SelectableDataGrid
    Inherits System.Windows.Forms.DataGridView

    'UserControl 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RowMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RowMenuStrip.SuspendLayout()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RowMenuStrip
        '
        Me.RowMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteMenuItem})
        Me.RowMenuStrip.Name = "ContextMenuStrip1"
        Me.RowMenuStrip.Size = New System.Drawing.Size(146, 26)
        '
        'DeleteMenuItem
        '
        Me.DeleteMenuItem.Name = "删除行ToolStripMenuItem"
        Me.DeleteMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.DeleteMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.DeleteMenuItem.Text = "删除行(&R)"
        Me.DeleteMenuItem.Visible = True
        '
        'SelectableDataGrid
        '
        Me.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.ContextMenuStrip = Me.RowMenuStrip
        Me.RowTemplate.Height = 23
        Me.RowMenuStrip.ResumeLayout(False)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RowMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
