Partial Class SectionListBox
    Inherits System.Windows.Forms.UserControl

    Protected Overloads Overrides Sub Dispose(ByVal e As Boolean)
        Select Case e
            Case True
                If Not (Me.components Is Nothing) Then
                    Me.components.Dispose()
                End If
        End Select
        MyBase.Dispose(e)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar()
        Me.SuspendLayout()
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScrollBar1.Location = New System.Drawing.Point(264, 0)
        Me.VScrollBar1.Name = ResourceStrings.ect(2145797085)
        Me.VScrollBar1.Size = New System.Drawing.Size(16, 264)
        Me.VScrollBar1.TabIndex = 0
        Me.VScrollBar1.Visible = False
        '
        'SectionListBox
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.VScrollBar1)
        Me.Name = ResourceStrings.ect(2145797071)
        Me.Size = New System.Drawing.Size(280, 264)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
End Class
