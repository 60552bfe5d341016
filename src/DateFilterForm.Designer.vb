<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DateFilterForm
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DateFilterForm))
        Me.RangeGroup = New System.Windows.Forms.GroupBox()
        Me.ToLabel = New System.Windows.Forms.Label()
        Me.FromPicker = New System.Windows.Forms.DateTimePicker()
        Me.FromLabel = New System.Windows.Forms.Label()
        Me.ToPicker = New System.Windows.Forms.DateTimePicker()
        Me.CustomRangeRadio = New System.Windows.Forms.RadioButton()
        Me.RecentRadio = New System.Windows.Forms.RadioButton()
        Me.SinceRadio = New System.Windows.Forms.RadioButton()
        Me.AllRadio = New System.Windows.Forms.RadioButton()
        Me.AdvancedCheck = New System.Windows.Forms.CheckBox()
        Me.AdvancedGroup = New System.Windows.Forms.GroupBox()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.CaptionLabel = New System.Windows.Forms.Label()
        Me.TextHintLabel = New System.Windows.Forms.Label()
        Me.FieldHintLabel = New System.Windows.Forms.Label()
        Me.MatchHintLabel = New System.Windows.Forms.Label()
        Me.MatchTextBox = New System.Windows.Forms.TextBox()
        Me.FilterTextBox = New System.Windows.Forms.TextBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.RangeGroup.SuspendLayout()
        Me.AdvancedGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'RangeGroup
        '
        Me.RangeGroup.BackColor = System.Drawing.SystemColors.Control
        Me.RangeGroup.Controls.Add(Me.ToLabel)
        Me.RangeGroup.Controls.Add(Me.FromPicker)
        Me.RangeGroup.Controls.Add(Me.FromLabel)
        Me.RangeGroup.Controls.Add(Me.ToPicker)
        Me.RangeGroup.Controls.Add(Me.CustomRangeRadio)
        Me.RangeGroup.Controls.Add(Me.RecentRadio)
        Me.RangeGroup.Controls.Add(Me.SinceRadio)
        Me.RangeGroup.Controls.Add(Me.AllRadio)
        Me.RangeGroup.Location = New System.Drawing.Point(12, 12)
        Me.RangeGroup.Name = "RangeGroup"
        Me.RangeGroup.Size = New System.Drawing.Size(321, 124)
        Me.RangeGroup.TabIndex = 0
        Me.RangeGroup.TabStop = False
        Me.RangeGroup.Text = ""
        '
        'ToLabel
        '
        Me.ToLabel.AutoSize = True
        Me.ToLabel.Location = New System.Drawing.Point(164, 90)
        Me.ToLabel.Name = "ToLabel"
        Me.ToLabel.Size = New System.Drawing.Size(17, 12)
        Me.ToLabel.TabIndex = 8
        Me.ToLabel.Text = ""
        '
        'FromPicker
        '
        Me.FromPicker.CalendarMonthBackground = System.Drawing.SystemColors.Control
        Me.FromPicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.FromPicker.Location = New System.Drawing.Point(53, 87)
        Me.FromPicker.Name = "FromPicker"
        Me.FromPicker.Size = New System.Drawing.Size(109, 21)
        Me.FromPicker.TabIndex = 5
        '
        'FromLabel
        '
        Me.FromLabel.AutoSize = True
        Me.FromLabel.Location = New System.Drawing.Point(35, 90)
        Me.FromLabel.Name = "FromLabel"
        Me.FromLabel.Size = New System.Drawing.Size(17, 12)
        Me.FromLabel.TabIndex = 7
        Me.FromLabel.Text = ""
        '
        'ToPicker
        '
        Me.ToPicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.ToPicker.Location = New System.Drawing.Point(182, 87)
        Me.ToPicker.Name = "ToPicker"
        Me.ToPicker.Size = New System.Drawing.Size(109, 21)
        Me.ToPicker.TabIndex = 6
        '
        'CustomRangeRadio
        '
        Me.CustomRangeRadio.AutoSize = True
        Me.CustomRangeRadio.Location = New System.Drawing.Point(20, 62)
        Me.CustomRangeRadio.Name = "CustomRangeRadio"
        Me.CustomRangeRadio.Size = New System.Drawing.Size(83, 16)
        Me.CustomRangeRadio.TabIndex = 5
        Me.CustomRangeRadio.TabStop = True
        Me.CustomRangeRadio.Text = ""
        Me.CustomRangeRadio.UseVisualStyleBackColor = True
        '
        'RecentRadio
        '
        Me.RecentRadio.AutoSize = True
        Me.RecentRadio.Location = New System.Drawing.Point(135, 31)
        Me.RecentRadio.Name = "RecentRadio"
        Me.RecentRadio.Size = New System.Drawing.Size(47, 16)
        Me.RecentRadio.TabIndex = 2
        Me.RecentRadio.TabStop = True
        Me.RecentRadio.Text = ""
        Me.RecentRadio.UseVisualStyleBackColor = True
        '
        'SinceRadio
        '
        Me.SinceRadio.AutoSize = True
        Me.SinceRadio.Location = New System.Drawing.Point(244, 31)
        Me.SinceRadio.Name = "SinceRadio"
        Me.SinceRadio.Size = New System.Drawing.Size(47, 16)
        Me.SinceRadio.TabIndex = 1
        Me.SinceRadio.TabStop = True
        Me.SinceRadio.Text = ""
        Me.SinceRadio.UseVisualStyleBackColor = True
        '
        'AllRadio
        '
        Me.AllRadio.AutoSize = True
        Me.AllRadio.Location = New System.Drawing.Point(20, 31)
        Me.AllRadio.Name = "AllRadio"
        Me.AllRadio.Size = New System.Drawing.Size(59, 16)
        Me.AllRadio.TabIndex = 0
        Me.AllRadio.TabStop = True
        Me.AllRadio.Text = ""
        Me.AllRadio.UseVisualStyleBackColor = True
        '
        'AdvancedCheck
        '
        Me.AdvancedCheck.AutoSize = True
        Me.AdvancedCheck.Location = New System.Drawing.Point(23, 147)
        Me.AdvancedCheck.Name = "AdvancedCheck"
        Me.AdvancedCheck.Size = New System.Drawing.Size(72, 16)
        Me.AdvancedCheck.TabIndex = 1
        Me.AdvancedCheck.Text = ""
        Me.AdvancedCheck.UseVisualStyleBackColor = True
        '
        'AdvancedGroup
        '
        Me.AdvancedGroup.Controls.Add(Me.NoteLabel)
        Me.AdvancedGroup.Controls.Add(Me.CaptionLabel)
        Me.AdvancedGroup.Controls.Add(Me.TextHintLabel)
        Me.AdvancedGroup.Controls.Add(Me.FieldHintLabel)
        Me.AdvancedGroup.Controls.Add(Me.MatchHintLabel)
        Me.AdvancedGroup.Controls.Add(Me.MatchTextBox)
        Me.AdvancedGroup.Controls.Add(Me.FilterTextBox)
        Me.AdvancedGroup.Controls.Add(Me.NameTextBox)
        Me.AdvancedGroup.Enabled = False
        Me.AdvancedGroup.Location = New System.Drawing.Point(15, 150)
        Me.AdvancedGroup.Name = "AdvancedGroup"
        Me.AdvancedGroup.Size = New System.Drawing.Size(318, 142)
        Me.AdvancedGroup.TabIndex = 2
        Me.AdvancedGroup.TabStop = False
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Font = New System.Drawing.Font("", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NoteLabel.ForeColor = System.Drawing.Color.Gray
        Me.NoteLabel.Location = New System.Drawing.Point(10, 117)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(233, 11)
        Me.NoteLabel.TabIndex = 7
        Me.NoteLabel.Text = ""
        '
        'CaptionLabel
        '
        Me.CaptionLabel.AutoSize = True
        Me.CaptionLabel.Font = New System.Drawing.Font("", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CaptionLabel.ForeColor = System.Drawing.Color.Gray
        Me.CaptionLabel.Location = New System.Drawing.Point(8, 17)
        Me.CaptionLabel.Name = "CaptionLabel"
        Me.CaptionLabel.Size = New System.Drawing.Size(305, 11)
        Me.CaptionLabel.TabIndex = 6
        Me.CaptionLabel.Text = ""
        '
        'TextHintLabel
        '
        Me.TextHintLabel.Location = New System.Drawing.Point(9, 64)
        Me.TextHintLabel.Name = "TextHintLabel"
        Me.TextHintLabel.Size = New System.Drawing.Size(84, 12)
        Me.TextHintLabel.TabIndex = 5
        Me.TextHintLabel.Text = ""
        '
        'FieldHintLabel
        '
        Me.FieldHintLabel.Location = New System.Drawing.Point(9, 91)
        Me.FieldHintLabel.Name = "FieldHintLabel"
        Me.FieldHintLabel.Size = New System.Drawing.Size(53, 12)
        Me.FieldHintLabel.TabIndex = 4
        Me.FieldHintLabel.Text = ""
        '
        'MatchHintLabel
        '
        Me.MatchHintLabel.Location = New System.Drawing.Point(9, 37)
        Me.MatchHintLabel.Name = "MatchHintLabel"
        Me.MatchHintLabel.Size = New System.Drawing.Size(84, 21)
        Me.MatchHintLabel.TabIndex = 3
        Me.MatchHintLabel.Text = ""
        '
        'MatchTextBox
        '
        Me.MatchTextBox.Location = New System.Drawing.Point(99, 61)
        Me.MatchTextBox.Name = "MatchTextBox"
        Me.MatchTextBox.Size = New System.Drawing.Size(189, 21)
        Me.MatchTextBox.TabIndex = 2
        '
        'FilterTextBox
        '
        Me.FilterTextBox.Location = New System.Drawing.Point(99, 88)
        Me.FilterTextBox.Name = "FilterTextBox"
        Me.FilterTextBox.Size = New System.Drawing.Size(189, 21)
        Me.FilterTextBox.TabIndex = 1
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(99, 34)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(189, 21)
        Me.NameTextBox.TabIndex = 0
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(249, 302)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(85, 23)
        Me.CancelButton.TabIndex = 7
        Me.CancelButton.Text = ""
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(158, 302)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(85, 23)
        Me.OkButton.TabIndex = 6
        Me.OkButton.Text = ""
        '
        'DateFilterForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(348, 333)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.AdvancedCheck)
        Me.Controls.Add(Me.RangeGroup)
        Me.Controls.Add(Me.AdvancedGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DateFilterForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        Me.RangeGroup.ResumeLayout(False)
        Me.RangeGroup.PerformLayout()
        Me.AdvancedGroup.ResumeLayout(False)
        Me.AdvancedGroup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RangeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RecentRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SinceRadio As System.Windows.Forms.RadioButton
    Friend WithEvents AllRadio As System.Windows.Forms.RadioButton
    Friend WithEvents CustomRangeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ToLabel As System.Windows.Forms.Label
    Friend WithEvents FromPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FromLabel As System.Windows.Forms.Label
    Friend WithEvents ToPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AdvancedCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AdvancedGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TextHintLabel As System.Windows.Forms.Label
    Friend WithEvents FieldHintLabel As System.Windows.Forms.Label
    Friend WithEvents MatchHintLabel As System.Windows.Forms.Label
    Friend WithEvents MatchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
End Class
