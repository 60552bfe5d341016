<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class LookupForm
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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
        Me.LookupHeader = New System.Windows.Forms.Label()
        Me.ResultGrid = New System.Windows.Forms.DataGridView()
        Me.LookupFooter = New System.Windows.Forms.Label()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LookupHeader
        '
        Me.LookupHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.LookupHeader.Location = New System.Drawing.Point(0, 0)
        Me.LookupHeader.Name = "LookupHeader"
        Me.LookupHeader.Size = New System.Drawing.Size(334, 22)
        Me.LookupHeader.TabIndex = 0
        Me.LookupHeader.Text = "选择科目"
        Me.LookupHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LookupHeader.Visible = False
        '
        'ResultGrid
        '
        Me.ResultGrid.AllowUserToAddRows = False
        Me.ResultGrid.AllowUserToDeleteRows = False
        Me.ResultGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ResultGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultGrid.Location = New System.Drawing.Point(0, 22)
        Me.ResultGrid.MultiSelect = False
        Me.ResultGrid.Name = "ResultGrid"
        Me.ResultGrid.ReadOnly = True
        Me.ResultGrid.RowTemplate.Height = 23
        Me.ResultGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ResultGrid.Size = New System.Drawing.Size(334, 317)
        Me.ResultGrid.TabIndex = 1
        '
        'LookupFooter
        '
        Me.LookupFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LookupFooter.Location = New System.Drawing.Point(0, 339)
        Me.LookupFooter.Name = "LookupFooter"
        Me.LookupFooter.Size = New System.Drawing.Size(334, 22)
        Me.LookupFooter.TabIndex = 2
        Me.LookupFooter.Text = "双击一行选定"
        Me.LookupFooter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LookupFooter.Visible = False
        '
        'LookupForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 361)
        Me.Controls.Add(Me.ResultGrid)
        Me.Controls.Add(Me.LookupFooter)
        Me.Controls.Add(Me.LookupHeader)
        Me.Name = "LookupForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "科目查找"
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LookupHeader As System.Windows.Forms.Label
    Friend WithEvents ResultGrid As System.Windows.Forms.DataGridView
    Friend WithEvents LookupFooter As System.Windows.Forms.Label
End Class
