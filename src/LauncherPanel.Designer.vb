<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public NotInheritable Class LauncherPanel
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LauncherPanel))
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.LastButton = New MenuButton
        Me.MiddleRightButton = New MenuButton
        Me.MiddleButton = New MenuButton
        Me.MiddleLeftButton = New MenuButton
        Me.BottomLeftButton = New MenuButton
        Me.FourthButton = New MenuButton
        Me.ThirdButton = New MenuButton
        Me.SecondButton = New MenuButton
        Me.FirstButton = New MenuButton
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "赊购单")
        Me.ImageList.Images.SetKeyName(1, "赊销单")
        Me.ImageList.Images.SetKeyName(2, "商品")
        Me.ImageList.Images.SetKeyName(3, "button_background2")
        '
        'LastButton
        '
        Me.LastButton.BackColor = System.Drawing.Color.Transparent
        Me.LastButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LastButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.LastButton.FlatAppearance.BorderSize = 0
        Me.LastButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.LastButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.LastButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LastButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LastButton.ImageIndex = 3
        Me.LastButton.ImageList = Me.ImageList
        Me.LastButton.Location = New System.Drawing.Point(520, 161)
        Me.LastButton.Name = "btnCX"
        Me.LastButton.Size = New System.Drawing.Size(79, 71)
        Me.LastButton.TabIndex = 8
        Me.LastButton.TabStop = False
        Me.LastButton.Text = "查询分析"
        Me.LastButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LastButton.UseVisualStyleBackColor = False
        '
        'MiddleRightButton
        '
        Me.MiddleRightButton.BackColor = System.Drawing.Color.Transparent
        Me.MiddleRightButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MiddleRightButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.MiddleRightButton.FlatAppearance.BorderSize = 0
        Me.MiddleRightButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.MiddleRightButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.MiddleRightButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MiddleRightButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MiddleRightButton.ImageIndex = 3
        Me.MiddleRightButton.ImageList = Me.ImageList
        Me.MiddleRightButton.Location = New System.Drawing.Point(346, 161)
        Me.MiddleRightButton.Name = "btnSJ"
        Me.MiddleRightButton.Size = New System.Drawing.Size(79, 71)
        Me.MiddleRightButton.TabIndex = 7
        Me.MiddleRightButton.TabStop = False
        Me.MiddleRightButton.Text = "收据录入"
        Me.MiddleRightButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.MiddleRightButton.UseVisualStyleBackColor = False
        '
        'MiddleButton
        '
        Me.MiddleButton.BackColor = System.Drawing.Color.Transparent
        Me.MiddleButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MiddleButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.MiddleButton.FlatAppearance.BorderSize = 0
        Me.MiddleButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.MiddleButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.MiddleButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MiddleButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MiddleButton.ImageIndex = 3
        Me.MiddleButton.ImageList = Me.ImageList
        Me.MiddleButton.Location = New System.Drawing.Point(192, 161)
        Me.MiddleButton.Name = "btnTJ"
        Me.MiddleButton.Size = New System.Drawing.Size(79, 71)
        Me.MiddleButton.TabIndex = 6
        Me.MiddleButton.TabStop = False
        Me.MiddleButton.Text = "退货处理"
        Me.MiddleButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.MiddleButton.UseVisualStyleBackColor = False
        '
        'MiddleLeftButton
        '
        Me.MiddleLeftButton.BackColor = System.Drawing.Color.Transparent
        Me.MiddleLeftButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MiddleLeftButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.MiddleLeftButton.FlatAppearance.BorderSize = 0
        Me.MiddleLeftButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.MiddleLeftButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.MiddleLeftButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MiddleLeftButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MiddleLeftButton.ImageIndex = 3
        Me.MiddleLeftButton.ImageList = Me.ImageList
        Me.MiddleLeftButton.Location = New System.Drawing.Point(28, 161)
        Me.MiddleLeftButton.Name = "btnDX"
        Me.MiddleLeftButton.Size = New System.Drawing.Size(79, 71)
        Me.MiddleLeftButton.TabIndex = 5
        Me.MiddleLeftButton.TabStop = False
        Me.MiddleLeftButton.Text = "赊销单"
        Me.MiddleLeftButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.MiddleLeftButton.UseVisualStyleBackColor = False
        '
        'BottomLeftButton
        '
        Me.BottomLeftButton.BackColor = System.Drawing.Color.Transparent
        Me.BottomLeftButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BottomLeftButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.BottomLeftButton.FlatAppearance.BorderSize = 0
        Me.BottomLeftButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BottomLeftButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BottomLeftButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BottomLeftButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BottomLeftButton.ImageIndex = 3
        Me.BottomLeftButton.ImageList = Me.ImageList
        Me.BottomLeftButton.Location = New System.Drawing.Point(28, 283)
        Me.BottomLeftButton.Name = "btnYS"
        Me.BottomLeftButton.Size = New System.Drawing.Size(79, 71)
        Me.BottomLeftButton.TabIndex = 4
        Me.BottomLeftButton.TabStop = False
        Me.BottomLeftButton.Text = "往来清算"
        Me.BottomLeftButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BottomLeftButton.UseVisualStyleBackColor = False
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
        Me.FourthButton.ImageIndex = 3
        Me.FourthButton.ImageList = Me.ImageList
        Me.FourthButton.Location = New System.Drawing.Point(510, 43)
        Me.FourthButton.Name = "btnYF"
        Me.FourthButton.Size = New System.Drawing.Size(94, 71)
        Me.FourthButton.TabIndex = 3
        Me.FourthButton.TabStop = False
        Me.FourthButton.Text = "系统维护"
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
        Me.ThirdButton.ImageIndex = 3
        Me.ThirdButton.ImageList = Me.ImageList
        Me.ThirdButton.Location = New System.Drawing.Point(346, 43)
        Me.ThirdButton.Name = "btnDC"
        Me.ThirdButton.Size = New System.Drawing.Size(79, 71)
        Me.ThirdButton.TabIndex = 2
        Me.ThirdButton.TabStop = False
        Me.ThirdButton.Text = "单场录入"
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
        Me.SecondButton.ImageList = Me.ImageList
        Me.SecondButton.Location = New System.Drawing.Point(192, 43)
        Me.SecondButton.Name = "btnML"
        Me.SecondButton.Size = New System.Drawing.Size(79, 71)
        Me.SecondButton.TabIndex = 1
        Me.SecondButton.TabStop = False
        Me.SecondButton.Text = "付款登记"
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
        Me.FirstButton.ImageList = Me.ImageList
        Me.FirstButton.Location = New System.Drawing.Point(28, 43)
        Me.FirstButton.Name = "btnKC"
        Me.FirstButton.Size = New System.Drawing.Size(79, 71)
        Me.FirstButton.TabIndex = 0
        Me.FirstButton.TabStop = False
        Me.FirstButton.Text = "进货付款"
        Me.FirstButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.FirstButton.UseVisualStyleBackColor = False
        '
        'LauncherPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.LastButton)
        Me.Controls.Add(Me.MiddleRightButton)
        Me.Controls.Add(Me.MiddleButton)
        Me.Controls.Add(Me.MiddleLeftButton)
        Me.Controls.Add(Me.BottomLeftButton)
        Me.Controls.Add(Me.FourthButton)
        Me.Controls.Add(Me.ThirdButton)
        Me.Controls.Add(Me.SecondButton)
        Me.Controls.Add(Me.FirstButton)
        Me.Name = "LauncherPanel"
        Me.Size = New System.Drawing.Size(652, 391)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FirstButton As MenuButton
    Friend WithEvents SecondButton As MenuButton
    Friend WithEvents ThirdButton As MenuButton
    Friend WithEvents FourthButton As MenuButton
    Friend WithEvents BottomLeftButton As MenuButton
    Friend WithEvents MiddleLeftButton As MenuButton
    Friend WithEvents MiddleButton As MenuButton
    Friend WithEvents MiddleRightButton As MenuButton
    Friend WithEvents LastButton As MenuButton
    Friend WithEvents ImageList As System.Windows.Forms.ImageList

End Class
