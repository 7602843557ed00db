Namespace Website_2_APK_Builder_Pro
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class admob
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(admob))
    Me.Button1 = New System.Windows.Forms.Button()
    Me.AdMob_ID = New System.Windows.Forms.TextBox()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.enable1 = New System.Windows.Forms.RadioButton()
    Me.disable1 = New System.Windows.Forms.RadioButton()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.GroupBox2 = New System.Windows.Forms.GroupBox()
    Me.admob_inter_refresh = New System.Windows.Forms.TextBox()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.enable2 = New System.Windows.Forms.RadioButton()
    Me.disable2 = New System.Windows.Forms.RadioButton()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Admob_Interstitial_ID = New System.Windows.Forms.TextBox()
    Me.Button2 = New System.Windows.Forms.Button()
    Me.GroupBox1.SuspendLayout()
    Me.GroupBox2.SuspendLayout()
    Me.SuspendLayout()
    '
    'Button1
    '
    Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.Button1.Location = New System.Drawing.Point(234, 217)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(75, 23)
    Me.Button1.TabIndex = 9
    Me.Button1.Text = "Save"
    Me.Button1.UseVisualStyleBackColor = True
    '
    'AdMob_ID
    '
    Me.AdMob_ID.Enabled = False
    Me.AdMob_ID.Location = New System.Drawing.Point(67, 41)
    Me.AdMob_ID.Name = "AdMob_ID"
    Me.AdMob_ID.Size = New System.Drawing.Size(222, 20)
    Me.AdMob_ID.TabIndex = 3
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(6, 44)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(56, 13)
    Me.Label1.TabIndex = 3
    Me.Label1.Text = "Ad Unit ID"
    '
    'enable1
    '
    Me.enable1.AutoSize = True
    Me.enable1.Location = New System.Drawing.Point(8, 19)
    Me.enable1.Name = "enable1"
    Me.enable1.Size = New System.Drawing.Size(58, 17)
    Me.enable1.TabIndex = 1
    Me.enable1.Text = "Enable"
    Me.enable1.UseVisualStyleBackColor = True
    '
    'disable1
    '
    Me.disable1.AutoSize = True
    Me.disable1.Checked = True
    Me.disable1.Location = New System.Drawing.Point(72, 19)
    Me.disable1.Name = "disable1"
    Me.disable1.Size = New System.Drawing.Size(60, 17)
    Me.disable1.TabIndex = 2
    Me.disable1.TabStop = True
    Me.disable1.Text = "Disable"
    Me.disable1.UseVisualStyleBackColor = True
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.enable1)
    Me.GroupBox1.Controls.Add(Me.disable1)
    Me.GroupBox1.Controls.Add(Me.Label1)
    Me.GroupBox1.Controls.Add(Me.AdMob_ID)
    Me.GroupBox1.Location = New System.Drawing.Point(10, 12)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(299, 74)
    Me.GroupBox1.TabIndex = 1
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "Banner Ad"
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.admob_inter_refresh)
    Me.GroupBox2.Controls.Add(Me.Label3)
    Me.GroupBox2.Controls.Add(Me.enable2)
    Me.GroupBox2.Controls.Add(Me.disable2)
    Me.GroupBox2.Controls.Add(Me.Label2)
    Me.GroupBox2.Controls.Add(Me.Admob_Interstitial_ID)
    Me.GroupBox2.Location = New System.Drawing.Point(10, 96)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(299, 108)
    Me.GroupBox2.TabIndex = 4
    Me.GroupBox2.TabStop = False
    Me.GroupBox2.Text = "Interstitial Ad"
    '
    'admob_inter_refresh
    '
    Me.admob_inter_refresh.Enabled = False
    Me.admob_inter_refresh.Location = New System.Drawing.Point(116, 72)
    Me.admob_inter_refresh.Name = "admob_inter_refresh"
    Me.admob_inter_refresh.Size = New System.Drawing.Size(173, 20)
    Me.admob_inter_refresh.TabIndex = 7
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Location = New System.Drawing.Point(6, 79)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(104, 13)
    Me.Label3.TabIndex = 7
    Me.Label3.Text = "Refresh Interval (ms)"
    '
    'enable2
    '
    Me.enable2.AutoSize = True
    Me.enable2.Location = New System.Drawing.Point(8, 19)
    Me.enable2.Name = "enable2"
    Me.enable2.Size = New System.Drawing.Size(58, 17)
    Me.enable2.TabIndex = 4
    Me.enable2.Text = "Enable"
    Me.enable2.UseVisualStyleBackColor = True
    '
    'disable2
    '
    Me.disable2.AutoSize = True
    Me.disable2.Checked = True
    Me.disable2.Location = New System.Drawing.Point(72, 19)
    Me.disable2.Name = "disable2"
    Me.disable2.Size = New System.Drawing.Size(60, 17)
    Me.disable2.TabIndex = 5
    Me.disable2.TabStop = True
    Me.disable2.Text = "Disable"
    Me.disable2.UseVisualStyleBackColor = True
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(6, 44)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(56, 13)
    Me.Label2.TabIndex = 3
    Me.Label2.Text = "Ad Unit ID"
    '
    'Admob_Interstitial_ID
    '
    Me.Admob_Interstitial_ID.Enabled = False
    Me.Admob_Interstitial_ID.Location = New System.Drawing.Point(67, 41)
    Me.Admob_Interstitial_ID.Name = "Admob_Interstitial_ID"
    Me.Admob_Interstitial_ID.Size = New System.Drawing.Size(222, 20)
    Me.Admob_Interstitial_ID.TabIndex = 6
    '
    'Button2
    '
    Me.Button2.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.Button2.Location = New System.Drawing.Point(153, 217)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(75, 23)
    Me.Button2.TabIndex = 8
    Me.Button2.Text = "Cancel"
    Me.Button2.UseVisualStyleBackColor = True
    '
    'admob
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(320, 251)
    Me.Controls.Add(Me.Button2)
    Me.Controls.Add(Me.GroupBox2)
    Me.Controls.Add(Me.GroupBox1)
    Me.Controls.Add(Me.Button1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.Name = "admob"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Configure Admob"
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    Me.GroupBox2.ResumeLayout(False)
    Me.GroupBox2.PerformLayout()
    Me.ResumeLayout(False)

End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents AdMob_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents enable1 As System.Windows.Forms.RadioButton
    Friend WithEvents disable1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents admob_inter_refresh As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents enable2 As System.Windows.Forms.RadioButton
    Friend WithEvents disable2 As System.Windows.Forms.RadioButton
    Friend WithEvents Admob_Interstitial_ID As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
End Namespace
