<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActionPanel
    Inherits System.Windows.Forms.UserControl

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ActionPanel))
        Me.ButtonImages = New System.Windows.Forms.ImageList(Me.components)
        Me.FifthButton = New MenuButton()
        Me.FourthButton = New MenuButton()
        Me.ThirdButton = New MenuButton()
        Me.SecondButton = New MenuButton()
        Me.FirstButton = New MenuButton()
        Me.SuspendLayout()
        '
        'ButtonImages
        '
        Me.ButtonImages.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ButtonImages.TransparentColor = System.Drawing.Color.Transparent
        Me.ButtonImages.Images.SetKeyName(0, "wdzy.png")
        Me.ButtonImages.Images.SetKeyName(1, "icon-gouwucheshengcheng.png")
        Me.ButtonImages.Images.SetKeyName(2, "qzhcse.png")
        Me.ButtonImages.Images.SetKeyName(3, "qckcse.png")
        '
        'FifthButton
        '
        Me.FifthButton.BackColor = System.Drawing.Color.Transparent
        Me.FifthButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FifthButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.FifthButton.FlatAppearance.BorderSize = 0
        Me.FifthButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.FifthButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.FifthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FifthButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FifthButton.ImageKey = "qckcse.png"
        Me.FifthButton.ImageList = Me.ButtonImages
        Me.FifthButton.Location = New System.Drawing.Point(683, 150)
        Me.FifthButton.Name = "FifthButton"
        Me.FifthButton.Size = New System.Drawing.Size(79, 71)
        Me.FifthButton.TabIndex = 4
        Me.FifthButton.TabStop = False
        Me.FifthButton.Text = "报废单"
        Me.FifthButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.FifthButton.UseVisualStyleBackColor = False
        '
        'FourthButton
        '
        Me.FourthButton.BackColor = System.Drawing.Color.Transparent
        Me.FourthButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FourthButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.FourthButton.FlatAppearance.BorderSize = 0
        Me.FourthButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.FourthButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.FourthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FourthButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FourthButton.ImageKey = "qckcse.png"
        Me.FourthButton.ImageList = Me.ButtonImages
        Me.FourthButton.Location = New System.Drawing.Point(512, 150)
        Me.FourthButton.Name = "FourthButton"
        Me.FourthButton.Size = New System.Drawing.Size(88, 71)
        Me.FourthButton.TabIndex = 3
        Me.FourthButton.TabStop = False
        Me.FourthButton.Text = "销售单"
        Me.FourthButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.FourthButton.UseVisualStyleBackColor = False
        '
        'ThirdButton
        '
        Me.ThirdButton.BackColor = System.Drawing.Color.Transparent
        Me.ThirdButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ThirdButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.ThirdButton.FlatAppearance.BorderSize = 0
        Me.ThirdButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ThirdButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ThirdButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ThirdButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ThirdButton.ImageKey = "qckcse.png"
        Me.ThirdButton.ImageList = Me.ButtonImages
        Me.ThirdButton.Location = New System.Drawing.Point(353, 150)
        Me.ThirdButton.Name = "ThirdButton"
        Me.ThirdButton.Size = New System.Drawing.Size(79, 71)
        Me.ThirdButton.TabIndex = 2
        Me.ThirdButton.TabStop = False
        Me.ThirdButton.Text = "退货单"
        Me.ThirdButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ThirdButton.UseVisualStyleBackColor = False
        '
        'SecondButton
        '
        Me.SecondButton.BackColor = System.Drawing.Color.Transparent
        Me.SecondButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SecondButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.SecondButton.FlatAppearance.BorderSize = 0
        Me.SecondButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SecondButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.SecondButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SecondButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SecondButton.ImageIndex = 3
        Me.SecondButton.ImageList = Me.ButtonImages
        Me.SecondButton.Location = New System.Drawing.Point(197, 150)
        Me.SecondButton.Name = "SecondButton"
        Me.SecondButton.Size = New System.Drawing.Size(79, 71)
        Me.SecondButton.TabIndex = 1
        Me.SecondButton.TabStop = False
        Me.SecondButton.Text = "出库单"
        Me.SecondButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SecondButton.UseVisualStyleBackColor = False
        '
        'FirstButton
        '
        Me.FirstButton.BackColor = System.Drawing.Color.Transparent
        Me.FirstButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FirstButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.FirstButton.FlatAppearance.BorderSize = 0
        Me.FirstButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.FirstButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.FirstButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FirstButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FirstButton.ImageIndex = 3
        Me.FirstButton.ImageList = Me.ButtonImages
        Me.FirstButton.Location = New System.Drawing.Point(33, 150)
        Me.FirstButton.Name = "FirstButton"
        Me.FirstButton.Size = New System.Drawing.Size(79, 71)
        Me.FirstButton.TabIndex = 0
        Me.FirstButton.TabStop = False
        Me.FirstButton.Text = "入库单"
        Me.FirstButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.FirstButton.UseVisualStyleBackColor = False
        '
        'ActionPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.FifthButton)
        Me.Controls.Add(Me.FourthButton)
        Me.Controls.Add(Me.ThirdButton)
        Me.Controls.Add(Me.SecondButton)
        Me.Controls.Add(Me.FirstButton)
        Me.Name = "ActionPanel"
        Me.Size = New System.Drawing.Size(920, 391)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FirstButton As MenuButton
    Friend WithEvents ButtonImages As System.Windows.Forms.ImageList
    Friend WithEvents FifthButton As MenuButton
    Friend WithEvents SecondButton As MenuButton
    Friend WithEvents ThirdButton As MenuButton
    Friend WithEvents FourthButton As MenuButton

End Class
