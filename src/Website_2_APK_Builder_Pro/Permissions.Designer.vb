Namespace Website_2_APK_Builder_Pro
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Permissions
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.CheckBox1 = New System.Windows.Forms.CheckBox()
    Me.CheckBox2 = New System.Windows.Forms.CheckBox()
    Me.CheckBox3 = New System.Windows.Forms.CheckBox()
    Me.CheckBox4 = New System.Windows.Forms.CheckBox()
    Me.CheckBox5 = New System.Windows.Forms.CheckBox()
    Me.CheckBox6 = New System.Windows.Forms.CheckBox()
    Me.CheckBox7 = New System.Windows.Forms.CheckBox()
    Me.CheckBox8 = New System.Windows.Forms.CheckBox()
    Me.Button1 = New System.Windows.Forms.Button()
    Me.SuspendLayout()
    '
    'CheckBox1
    '
    Me.CheckBox1.AutoSize = True
    Me.CheckBox1.Checked = True
    Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckBox1.Location = New System.Drawing.Point(12, 12)
    Me.CheckBox1.Name = "CheckBox1"
    Me.CheckBox1.Text = "Network State"
    Me.CheckBox1.UseVisualStyleBackColor = True
    '
    'CheckBox2
    '
    Me.CheckBox2.AutoSize = True
    Me.CheckBox2.Location = New System.Drawing.Point(162, 12)
    Me.CheckBox2.Name = "CheckBox2"
    Me.CheckBox2.Text = "Fine Location (GPS)"
    Me.CheckBox2.UseVisualStyleBackColor = True
    '
    'CheckBox3
    '
    Me.CheckBox3.AutoSize = True
    Me.CheckBox3.Location = New System.Drawing.Point(12, 37)
    Me.CheckBox3.Name = "CheckBox3"
    Me.CheckBox3.Text = "Coarse Location"
    Me.CheckBox3.UseVisualStyleBackColor = True
    '
    'CheckBox4
    '
    Me.CheckBox4.AutoSize = True
    Me.CheckBox4.Location = New System.Drawing.Point(162, 37)
    Me.CheckBox4.Name = "CheckBox4"
    Me.CheckBox4.Text = "Camera"
    Me.CheckBox4.UseVisualStyleBackColor = True
    '
    'CheckBox5
    '
    Me.CheckBox5.AutoSize = True
    Me.CheckBox5.Location = New System.Drawing.Point(12, 62)
    Me.CheckBox5.Name = "CheckBox5"
    Me.CheckBox5.Text = "Record Audio"
    Me.CheckBox5.UseVisualStyleBackColor = True
    '
    'CheckBox6
    '
    Me.CheckBox6.AutoSize = True
    Me.CheckBox6.Location = New System.Drawing.Point(162, 62)
    Me.CheckBox6.Name = "CheckBox6"
    Me.CheckBox6.Text = "Read Storage"
    Me.CheckBox6.UseVisualStyleBackColor = True
    '
    'CheckBox7
    '
    Me.CheckBox7.AutoSize = True
    Me.CheckBox7.Location = New System.Drawing.Point(12, 87)
    Me.CheckBox7.Name = "CheckBox7"
    Me.CheckBox7.Text = "Write Storage"
    Me.CheckBox7.UseVisualStyleBackColor = True
    '
    'CheckBox8
    '
    Me.CheckBox8.AutoSize = True
    Me.CheckBox8.Location = New System.Drawing.Point(162, 87)
    Me.CheckBox8.Name = "CheckBox8"
    Me.CheckBox8.Text = "Vibrate"
    Me.CheckBox8.UseVisualStyleBackColor = True
    '
    'Button1
    '
    Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.Button1.Location = New System.Drawing.Point(233, 115)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(75, 23)
    Me.Button1.Text = "OK"
    Me.Button1.UseVisualStyleBackColor = True
    '
    'Permissions
    '
    Me.AcceptButton = Me.Button1
    Me.ClientSize = New System.Drawing.Size(320, 150)
    Me.Controls.Add(Me.CheckBox1)
    Me.Controls.Add(Me.CheckBox2)
    Me.Controls.Add(Me.CheckBox3)
    Me.Controls.Add(Me.CheckBox4)
    Me.Controls.Add(Me.CheckBox5)
    Me.Controls.Add(Me.CheckBox6)
    Me.Controls.Add(Me.CheckBox7)
    Me.Controls.Add(Me.CheckBox8)
    Me.Controls.Add(Me.Button1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "Permissions"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "App Permissions"
    Me.ResumeLayout(False)

End Sub
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
End Namespace
