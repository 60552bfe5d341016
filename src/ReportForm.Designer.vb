<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.HelpButton = New System.Windows.Forms.ToolStripButton()
        Me.RefreshButton = New System.Windows.Forms.ToolStripButton()
        Me.ReportMenuButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.PreviewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirdSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.HiddenMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirstSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.PageLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ResultGrid = New FooterGridView()
        Me.GridColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip.SuspendLayout()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpButton, Me.RefreshButton, Me.ReportMenuButton, Me.FirstSeparator, Me.PageLabel})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(942, 25)
        Me.ToolStrip.TabIndex = 1
        Me.ToolStrip.Text = "ToolStrip"
        '
        'HelpButton
        '
        Me.HelpButton.Image = CType(ImageResources.GetBitmap7(), System.Drawing.Image)
        Me.HelpButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpButton.Name = "HelpButton"
        Me.HelpButton.Size = New System.Drawing.Size(76, 22)
        Me.HelpButton.Text = "Refresh"
        '
        'RefreshButton
        '
        Me.RefreshButton.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.RefreshButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(100, 22)
        Me.RefreshButton.Text = "Print Report"
        '
        'ReportMenuButton
        '
        Me.ReportMenuButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreviewMenuItem, Me.SecondSeparator, Me.PrintMenuItem, Me.ExportMenuItem, Me.BankMenuItem, Me.ThirdSeparator, Me.HiddenMenuItem})
        Me.ReportMenuButton.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ReportMenuButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.ReportMenuButton.Name = "ReportMenuButton"
        Me.ReportMenuButton.Size = New System.Drawing.Size(145, 22)
        Me.ReportMenuButton.Text = "Print Entire Report"
        '
        'PreviewMenuItem
        '
        Me.PreviewMenuItem.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PreviewMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PreviewMenuItem.Name = "PreviewMenuItem"
        Me.PreviewMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.PreviewMenuItem.Text = "Preview"
        '
        'SecondSeparator
        '
        Me.SecondSeparator.Name = "SecondSeparator"
        Me.SecondSeparator.Size = New System.Drawing.Size(217, 6)
        '
        'PrintMenuItem
        '
        Me.PrintMenuItem.Name = "PrintMenuItem"
        Me.PrintMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.PrintMenuItem.Text = "Print Cash"
        '
        'ExportMenuItem
        '
        Me.ExportMenuItem.Name = "ExportMenuItem"
        Me.ExportMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ExportMenuItem.Text = "Print Cheque"
        '
        'BankMenuItem
        '
        Me.BankMenuItem.Name = "BankMenuItem"
        Me.BankMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.BankMenuItem.Text = "Print Bank"
        '
        'ThirdSeparator
        '
        Me.ThirdSeparator.Name = "ThirdSeparator"
        Me.ThirdSeparator.Size = New System.Drawing.Size(217, 6)
        Me.ThirdSeparator.Visible = False
        '
        'HiddenMenuItem
        '
        Me.HiddenMenuItem.Name = "HiddenMenuItem"
        Me.HiddenMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.HiddenMenuItem.Text = "Print Full Cheque Report"
        Me.HiddenMenuItem.Visible = False
        '
        'FirstSeparator
        '
        Me.FirstSeparator.Name = "FirstSeparator"
        Me.FirstSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'PageLabel
        '
        Me.PageLabel.ForeColor = System.Drawing.SystemColors.Highlight
        Me.PageLabel.Name = "PageLabel"
        Me.PageLabel.Size = New System.Drawing.Size(104, 22)
        Me.PageLabel.Text = "ToolStripLabel3"
        '
        'ResultGrid
        '
        Me.ResultGrid.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        Me.ResultGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ResultGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ResultGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.ResultGrid.ColumnHeadersHeight = 35
        Me.ResultGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ResultGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15})
        Me.ResultGrid.SetFooterLocked(True)
        Me.ResultGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultGrid.EnableHeadersVisualStyles = False
        Me.ResultGrid.SetEnterTabs(True)
        Me.ResultGrid.Location = New System.Drawing.Point(0, 25)
        Me.ResultGrid.Name = "ResultGrid"
        Me.ResultGrid.ReadOnly = True
        Me.ResultGrid.RowTemplate.Height = 23
        Me.ResultGrid.SetScrollBarMode(System.Windows.Forms.ScrollBars.Vertical)
        Me.ResultGrid.Size = New System.Drawing.Size(942, 274)
        Me.ResultGrid.SetSearchTerms(New String() {"bet", "bDebit", "bCredit", "bBalance", "bCash", "bCheque"})
        Me.ResultGrid.SetFooterColor(System.Drawing.Color.Empty)
        Me.ResultGrid.SetFooterGap(0)
        Me.ResultGrid.SetFooterVisible(True)
        Me.ResultGrid.SetTitle(Nothing)
        Me.ResultGrid.SetAutoHide(False)
        Me.ResultGrid.TabIndex = 0
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "bkb"
        Me.GridColumn1.HeaderText = "Sl.No"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.ReadOnly = True
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "bel"
        Me.GridColumn2.HeaderText = "Date"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.ReadOnly = True
        '
        'GridColumn3
        '
        Me.GridColumn3.DataPropertyName = "Account"
        Me.GridColumn3.HeaderText = "Account"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.ReadOnly = True
        '
        'GridColumn4
        '
        Me.GridColumn4.DataPropertyName = "bem"
        DataGridViewCellStyle2.Format = "MMM-yy"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.GridColumn4.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridColumn4.HeaderText = "Cheque Date"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.ReadOnly = True
        '
        'GridColumn5
        '
        Me.GridColumn5.DataPropertyName = "bet"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = "0.00"
        Me.GridColumn5.DefaultCellStyle = DataGridViewCellStyle3
        Me.GridColumn5.HeaderText = "Amount"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.ReadOnly = True
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "bNO"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "G"
        Me.GridColumn6.DefaultCellStyle = DataGridViewCellStyle4
        Me.GridColumn6.HeaderText = "No."
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.ReadOnly = True
        Me.GridColumn6.Width = 40
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "brk"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GridColumn7.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridColumn7.HeaderText = "Period"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.ReadOnly = True
        Me.GridColumn7.Width = 40
        '
        'GridColumn8
        '
        Me.GridColumn8.DataPropertyName = "bCredit"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = "0.00"
        Me.GridColumn8.DefaultCellStyle = DataGridViewCellStyle6
        Me.GridColumn8.HeaderText = "Credit"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.ReadOnly = True
        Me.GridColumn8.Width = 80
        '
        'GridColumn9
        '
        Me.GridColumn9.DataPropertyName = "bDebit"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.GridColumn9.DefaultCellStyle = DataGridViewCellStyle7
        Me.GridColumn9.HeaderText = "Debit"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.ReadOnly = True
        Me.GridColumn9.Width = 80
        '
        'GridColumn10
        '
        Me.GridColumn10.DataPropertyName = "bBalance"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.GridColumn10.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridColumn10.HeaderText = "Balance"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.ReadOnly = True
        Me.GridColumn10.Width = 80
        '
        'GridColumn11
        '
        Me.GridColumn11.DataPropertyName = "bCash"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.GridColumn11.DefaultCellStyle = DataGridViewCellStyle9
        Me.GridColumn11.HeaderText = "Cash"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.ReadOnly = True
        Me.GridColumn11.Width = 80
        '
        'GridColumn12
        '
        Me.GridColumn12.DataPropertyName = "bCheque"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.GridColumn12.DefaultCellStyle = DataGridViewCellStyle10
        Me.GridColumn12.HeaderText = "Cheque"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.ReadOnly = True
        '
        'GridColumn13
        '
        Me.GridColumn13.DataPropertyName = "blK"
        Me.GridColumn13.HeaderText = "BANK"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.ReadOnly = True
        Me.GridColumn13.Visible = False
        Me.GridColumn13.Width = 60
        '
        'GridColumn14
        '
        Me.GridColumn14.DataPropertyName = "bChqPending"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "Bkm"
        Me.GridColumn14.DefaultCellStyle = DataGridViewCellStyle11
        Me.GridColumn14.HeaderText = "Cheque pending"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.ReadOnly = True
        Me.GridColumn14.Visible = False
        Me.GridColumn14.Width = 50
        '
        'GridColumn15
        '
        Me.GridColumn15.DataPropertyName = "bHn"
        Me.GridColumn15.HeaderText = "ClearanceDate"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.ReadOnly = True
        '
        'ReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(942, 299)
        Me.Controls.Add(Me.ResultGrid)
        Me.Controls.Add(Me.ToolStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ReportForm"
        Me.Text = "ReportLedger"
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ResultGrid As FooterGridView
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents RefreshButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PageLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ReportMenuButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents PreviewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BankMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HiddenMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GridColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
