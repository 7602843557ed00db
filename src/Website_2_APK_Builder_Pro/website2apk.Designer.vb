Namespace Website_2_APK_Builder_Pro
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class website2apk
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(website2apk))
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.FolderBrowserDialog2 = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.timercopy = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.local = New System.Windows.Forms.RadioButton
        Me.web = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.https = New System.Windows.Forms.RadioButton
        Me.http = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.pname = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.dot = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.titlecheck = New System.Windows.Forms.CheckBox
        Me.zoomcheck = New System.Windows.Forms.CheckBox
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog
        Me.splashbox = New System.Windows.Forms.PictureBox
        Me.splashgroup = New System.Windows.Forms.GroupBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.duration = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.progressbox = New System.Windows.Forms.GroupBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.wheelbox = New System.Windows.Forms.PictureBox
        Me.wheelchoose = New System.Windows.Forms.OpenFileDialog
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuildToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReleaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnlineHelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.WriteToUsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportAnIssueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuyProToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActivateNowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.InstructionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnlineHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckForUpdatesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.metadata = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.autorotate = New System.Windows.Forms.RadioButton
        Me.landscape = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.portrait = New System.Windows.Forms.RadioButton
        Me.appinfo = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.exitmode0 = New System.Windows.Forms.RadioButton
        Me.sharetext = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.nocache = New System.Windows.Forms.RadioButton
        Me.defaultcache = New System.Windows.Forms.RadioButton
        Me.highcache = New System.Windows.Forms.RadioButton
        Me.exitmode2 = New System.Windows.Forms.RadioButton
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.confexitcheck = New System.Windows.Forms.CheckBox
        Me.extlinkcheck = New System.Windows.Forms.CheckBox
        Me.overviewmodecheck = New System.Windows.Forms.CheckBox
        Me.fullscreen = New System.Windows.Forms.CheckBox
        Me.flashcheck = New System.Windows.Forms.CheckBox
        Me.wideviewcheck = New System.Windows.Forms.CheckBox
        Me.cachecheck = New System.Windows.Forms.CheckBox
        Me.formdatacheck = New System.Windows.Forms.CheckBox
        Me.longclickcheck = New System.Windows.Forms.CheckBox
        Me.selectcheck = New System.Windows.Forms.CheckBox
        Me.scrollcheck = New System.Windows.Forms.CheckBox
        Me.adbox = New System.Windows.Forms.GroupBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.playbox = New System.Windows.Forms.GroupBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.open_project_dialog = New System.Windows.Forms.OpenFileDialog
        Me.save_project_dialog = New System.Windows.Forms.SaveFileDialog
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.splashbox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splashgroup.SuspendLayout()
        Me.progressbox.SuspendLayout()
        CType(Me.wheelbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.metadata.SuspendLayout()
        Me.appinfo.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.adbox.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.playbox.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 213)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Directory of Local Website:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(195, 212)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(199, 20)
        Me.TextBox1.TabIndex = 26
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Enabled = False
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(400, 209)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 25)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Choose Folder."
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(120, 50)
        Me.TextBox2.MaxLength = 100
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(274, 20)
        Me.TextBox2.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(10, 112)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(96, 23)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Change Icon"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'timercopy
        '
        Me.timercopy.Interval = 2000
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 22)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(842, 62)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton1.Location = New System.Drawing.Point(10, 11)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(72, 17)
        Me.RadioButton1.TabIndex = 11
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "index.html"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "App Startup Page:"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton3.Location = New System.Drawing.Point(100, 11)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(70, 17)
        Me.RadioButton3.TabIndex = 11
        Me.RadioButton3.Text = "index.htm"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'local
        '
        Me.local.AutoSize = True
        Me.local.Cursor = System.Windows.Forms.Cursors.Hand
        Me.local.Location = New System.Drawing.Point(8, 10)
        Me.local.Name = "local"
        Me.local.Size = New System.Drawing.Size(126, 17)
        Me.local.TabIndex = 2
        Me.local.Text = "Local HTML Website"
        Me.local.UseVisualStyleBackColor = True
        '
        'web
        '
        Me.web.AutoSize = True
        Me.web.Checked = True
        Me.web.Cursor = System.Windows.Forms.Cursors.Hand
        Me.web.Location = New System.Drawing.Point(144, 10)
        Me.web.Name = "web"
        Me.web.Size = New System.Drawing.Size(73, 17)
        Me.web.TabIndex = 2
        Me.web.TabStop = True
        Me.web.Text = "Web URL"
        Me.web.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(153, 16)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Website type to Convert:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.web)
        Me.GroupBox1.Controls.Add(Me.local)
        Me.GroupBox1.Location = New System.Drawing.Point(165, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(229, 30)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.https)
        Me.GroupBox2.Controls.Add(Me.http)
        Me.GroupBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox2.Location = New System.Drawing.Point(47, 203)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(142, 30)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        '
        'https
        '
        Me.https.AutoSize = True
        Me.https.Cursor = System.Windows.Forms.Cursors.Hand
        Me.https.Location = New System.Drawing.Point(71, 9)
        Me.https.Name = "https"
        Me.https.Size = New System.Drawing.Size(61, 17)
        Me.https.TabIndex = 25
        Me.https.Text = "https://"
        Me.https.UseVisualStyleBackColor = True
        '
        'http
        '
        Me.http.AutoSize = True
        Me.http.Checked = True
        Me.http.Cursor = System.Windows.Forms.Cursors.Hand
        Me.http.Location = New System.Drawing.Point(8, 9)
        Me.http.Name = "http"
        Me.http.Size = New System.Drawing.Size(56, 17)
        Me.http.TabIndex = 25
        Me.http.TabStop = True
        Me.http.Text = "http://"
        Me.http.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton3)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Location = New System.Drawing.Point(131, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(262, 32)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(7, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(102, 99)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 22
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Application Title : "
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PictureBox2)
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Location = New System.Drawing.Point(403, 7)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(116, 141)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 178)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(99, 16)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Splash Screen:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton6)
        Me.GroupBox5.Controls.Add(Me.RadioButton5)
        Me.GroupBox5.Controls.Add(Me.RadioButton4)
        Me.GroupBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox5.Location = New System.Drawing.Point(132, 168)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(262, 30)
        Me.GroupBox5.TabIndex = 21
        Me.GroupBox5.TabStop = False
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(109, 9)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton6.TabIndex = 21
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Custom"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(60, 9)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton5.TabIndex = 21
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Blank"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Location = New System.Drawing.Point(4, 10)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(59, 17)
        Me.RadioButton4.TabIndex = 21
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Default"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Enabled = False
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(401, 175)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(119, 24)
        Me.Button5.TabIndex = 22
        Me.Button5.TabStop = False
        Me.Button5.Text = "Browse..."
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(297, 176)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(95, 20)
        Me.TextBox4.TabIndex = 31
        Me.TextBox4.TabStop = False
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.TextBox6.Location = New System.Drawing.Point(186, 77)
        Me.TextBox6.MaxLength = 25
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(96, 20)
        Me.TextBox6.TabIndex = 4
        Me.TextBox6.Text = "ixdalin"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.TextBox7.Location = New System.Drawing.Point(295, 77)
        Me.TextBox7.MaxLength = 25
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(99, 20)
        Me.TextBox7.TabIndex = 5
        Me.TextBox7.Text = "website2apk"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.TextBox5.Location = New System.Drawing.Point(120, 77)
        Me.TextBox5.MaxLength = 25
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(57, 20)
        Me.TextBox5.TabIndex = 3
        Me.TextBox5.Text = "com"
        '
        'pname
        '
        Me.pname.AutoSize = True
        Me.pname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pname.Location = New System.Drawing.Point(6, 79)
        Me.pname.Name = "pname"
        Me.pname.Size = New System.Drawing.Size(106, 16)
        Me.pname.TabIndex = 3
        Me.pname.Text = "Package Name:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(280, 68)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(22, 33)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "."
        '
        'dot
        '
        Me.dot.AutoSize = True
        Me.dot.Font = New System.Drawing.Font("Arial Narrow", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dot.Location = New System.Drawing.Point(171, 67)
        Me.dot.Name = "dot"
        Me.dot.Size = New System.Drawing.Size(22, 33)
        Me.dot.TabIndex = 36
        Me.dot.Text = "."
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.Location = New System.Drawing.Point(131, 52)
        Me.TextBox8.MaxLength = 250
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(262, 20)
        Me.TextBox8.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(115, 16)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "About Dialog Text"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.Location = New System.Drawing.Point(120, 107)
        Me.TextBox9.MaxLength = 5
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(41, 20)
        Me.TextBox9.TabIndex = 6
        Me.TextBox9.Text = "1.0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 108)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(97, 16)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Version Name:"
        '
        'Button6
        '
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button6.Location = New System.Drawing.Point(403, 150)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(116, 39)
        Me.Button6.TabIndex = 44
        Me.Button6.TabStop = False
        Me.Button6.Text = "Customize App Permissions"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(762, 40)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(43, 31)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 46
        Me.PictureBox4.TabStop = False
        '
        'Button4
        '
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button4.Location = New System.Drawing.Point(515, 548)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(188, 33)
        Me.Button4.TabIndex = 40
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(374, 53)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 55
        Me.PictureBox9.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(375, 78)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 57
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(265, 78)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 58
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(158, 78)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 59
        Me.PictureBox5.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(142, 108)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 60
        Me.PictureBox8.TabStop = False
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.Location = New System.Drawing.Point(251, 140)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(141, 20)
        Me.TextBox10.TabIndex = 19
        Me.TextBox10.TabStop = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Enabled = False
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(401, 139)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(119, 24)
        Me.Button7.TabIndex = 20
        Me.Button7.TabStop = False
        Me.Button7.Text = "Browse..."
        Me.Button7.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RadioButton7)
        Me.GroupBox6.Controls.Add(Me.RadioButton9)
        Me.GroupBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox6.Location = New System.Drawing.Point(132, 132)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(262, 30)
        Me.GroupBox6.TabIndex = 18
        Me.GroupBox6.TabStop = False
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(60, 10)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton7.TabIndex = 18
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Custom"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Checked = True
        Me.RadioButton9.Location = New System.Drawing.Point(4, 10)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(59, 17)
        Me.RadioButton9.TabIndex = 18
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "Default"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(4, 143)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(124, 16)
        Me.Label15.TabIndex = 63
        Me.Label15.Text = "Custom Error Page:"
        '
        'titlecheck
        '
        Me.titlecheck.AutoSize = True
        Me.titlecheck.Location = New System.Drawing.Point(6, 24)
        Me.titlecheck.Name = "titlecheck"
        Me.titlecheck.Size = New System.Drawing.Size(87, 17)
        Me.titlecheck.TabIndex = 13
        Me.titlecheck.Text = "App Title Bar"
        Me.titlecheck.UseVisualStyleBackColor = True
        '
        'zoomcheck
        '
        Me.zoomcheck.AutoSize = True
        Me.zoomcheck.Location = New System.Drawing.Point(6, 47)
        Me.zoomcheck.Name = "zoomcheck"
        Me.zoomcheck.Size = New System.Drawing.Size(92, 17)
        Me.zoomcheck.TabIndex = 14
        Me.zoomcheck.Text = "Zoom Buttons"
        Me.zoomcheck.UseVisualStyleBackColor = True
        '
        'splashbox
        '
        Me.splashbox.BackColor = System.Drawing.Color.Transparent
        Me.splashbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.splashbox.Image = CType(resources.GetObject("splashbox.Image"), System.Drawing.Image)
        Me.splashbox.Location = New System.Drawing.Point(14, 16)
        Me.splashbox.Name = "splashbox"
        Me.splashbox.Size = New System.Drawing.Size(138, 208)
        Me.splashbox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.splashbox.TabIndex = 23
        Me.splashbox.TabStop = False
        '
        'splashgroup
        '
        Me.splashgroup.Controls.Add(Me.Button10)
        Me.splashgroup.Controls.Add(Me.Label9)
        Me.splashgroup.Controls.Add(Me.duration)
        Me.splashgroup.Controls.Add(Me.Label8)
        Me.splashgroup.Controls.Add(Me.splashbox)
        Me.splashgroup.Location = New System.Drawing.Point(540, 88)
        Me.splashgroup.Name = "splashgroup"
        Me.splashgroup.Size = New System.Drawing.Size(166, 255)
        Me.splashgroup.TabIndex = 30
        Me.splashgroup.TabStop = False
        Me.splashgroup.Text = "Splash Preview"
        '
        'Button10
        '
        Me.Button10.Enabled = False
        Me.Button10.Location = New System.Drawing.Point(65, 231)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(120, 23)
        Me.Button10.TabIndex = 89
        Me.Button10.Text = "Manage Resolutions"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(126, 234)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 16)
        Me.Label9.TabIndex = 88
        Me.Label9.Text = "ms"
        '
        'duration
        '
        Me.duration.BackColor = System.Drawing.Color.White
        Me.duration.Location = New System.Drawing.Point(65, 231)
        Me.duration.MaxLength = 4
        Me.duration.Name = "duration"
        Me.duration.Size = New System.Drawing.Size(61, 20)
        Me.duration.TabIndex = 30
        Me.duration.TabStop = False
        Me.duration.Text = "1500"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 234)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 16)
        Me.Label8.TabIndex = 87
        Me.Label8.Text = "Duration:"
        '
        'progressbox
        '
        Me.progressbox.Controls.Add(Me.ComboBox3)
        Me.progressbox.Controls.Add(Me.Label17)
        Me.progressbox.Controls.Add(Me.Button8)
        Me.progressbox.Controls.Add(Me.ComboBox1)
        Me.progressbox.Controls.Add(Me.wheelbox)
        Me.progressbox.Location = New System.Drawing.Point(540, 348)
        Me.progressbox.Name = "progressbox"
        Me.progressbox.Size = New System.Drawing.Size(166, 108)
        Me.progressbox.TabIndex = 31
        Me.progressbox.TabStop = False
        Me.progressbox.Text = "Progress Wheel"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.ItemHeight = 13
        Me.ComboBox3.Items.AddRange(New Object() {"Centre", "Top-Left", "Top-Right", "Bottom-Left", "Bottom-Right"})
        Me.ComboBox3.Location = New System.Drawing.Point(72, 81)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox3.TabIndex = 33
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(5, 85)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(62, 16)
        Me.Label17.TabIndex = 75
        Me.Label17.Text = "Location:"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(71, 45)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(91, 23)
        Me.Button8.TabIndex = 32
        Me.Button8.Text = "From files"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.ItemHeight = 13
        Me.ComboBox1.Items.AddRange(New Object() {"GingerBread", "JellyBean", "Lollipop", "Bold Ring", "Timer Style", "Dotted", "Sync Wheel"})
        Me.ComboBox1.Location = New System.Drawing.Point(72, 18)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox1.TabIndex = 30
        '
        'wheelbox
        '
        Me.wheelbox.ErrorImage = Nothing
        Me.wheelbox.Image = CType(resources.GetObject("wheelbox.Image"), System.Drawing.Image)
        Me.wheelbox.Location = New System.Drawing.Point(6, 18)
        Me.wheelbox.Name = "wheelbox"
        Me.wheelbox.Size = New System.Drawing.Size(60, 60)
        Me.wheelbox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.wheelbox.TabIndex = 0
        Me.wheelbox.TabStop = False
        '
        'wheelchoose
        '
        Me.wheelchoose.FileName = "OpenFileDialog4"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(2, 10)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(160, 46)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 69
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(142, 9)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 70
        Me.PictureBox11.TabStop = False
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.White
        Me.TextBox11.Location = New System.Drawing.Point(295, 106)
        Me.TextBox11.MaxLength = 9
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(38, 20)
        Me.TextBox11.TabIndex = 7
        Me.TextBox11.Text = "1"
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(314, 107)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 72
        Me.PictureBox12.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.BuildToolStripMenuItem, Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem, Me.HelpToolStripMenuItem1, Me.AboutToolStripMenuItem1, Me.CheckForUpdatesToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(846, 24)
        Me.MenuStrip1.TabIndex = 74
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'BuildToolStripMenuItem
        '
        Me.BuildToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestToolStripMenuItem, Me.ReleaseToolStripMenuItem})
        Me.BuildToolStripMenuItem.Name = "BuildToolStripMenuItem"
        Me.BuildToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.BuildToolStripMenuItem.Text = "Build"
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.TestToolStripMenuItem.Text = "Test"
        '
        'ReleaseToolStripMenuItem
        '
        Me.ReleaseToolStripMenuItem.Name = "ReleaseToolStripMenuItem"
        Me.ReleaseToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.ReleaseToolStripMenuItem.Text = "Release"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnlineHelpToolStripMenuItem1, Me.WriteToUsToolStripMenuItem, Me.ReportAnIssueToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.AboutToolStripMenuItem.Text = "Support"
        '
        'OnlineHelpToolStripMenuItem1
        '
        Me.OnlineHelpToolStripMenuItem1.Name = "OnlineHelpToolStripMenuItem1"
        Me.OnlineHelpToolStripMenuItem1.Size = New System.Drawing.Size(154, 22)
        Me.OnlineHelpToolStripMenuItem1.Text = "Online Help"
        '
        'WriteToUsToolStripMenuItem
        '
        Me.WriteToUsToolStripMenuItem.Name = "WriteToUsToolStripMenuItem"
        Me.WriteToUsToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.WriteToUsToolStripMenuItem.Text = "Write to us"
        '
        'ReportAnIssueToolStripMenuItem
        '
        Me.ReportAnIssueToolStripMenuItem.Name = "ReportAnIssueToolStripMenuItem"
        Me.ReportAnIssueToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.ReportAnIssueToolStripMenuItem.Text = "Report an Issue"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BuyProToolStripMenuItem, Me.ActivateNowToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.HelpToolStripMenuItem.Text = "Activation"
        '
        'BuyProToolStripMenuItem
        '
        Me.BuyProToolStripMenuItem.Name = "BuyProToolStripMenuItem"
        Me.BuyProToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.BuyProToolStripMenuItem.Text = "Buy Pro"
        '
        'ActivateNowToolStripMenuItem
        '
        Me.ActivateNowToolStripMenuItem.Name = "ActivateNowToolStripMenuItem"
        Me.ActivateNowToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.ActivateNowToolStripMenuItem.Text = "Activate Now"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InstructionsToolStripMenuItem, Me.OnlineHelpToolStripMenuItem})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'InstructionsToolStripMenuItem
        '
        Me.InstructionsToolStripMenuItem.Name = "InstructionsToolStripMenuItem"
        Me.InstructionsToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.InstructionsToolStripMenuItem.Text = "Instructions"
        '
        'OnlineHelpToolStripMenuItem
        '
        Me.OnlineHelpToolStripMenuItem.Name = "OnlineHelpToolStripMenuItem"
        Me.OnlineHelpToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.OnlineHelpToolStripMenuItem.Text = "Online Help"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'CheckForUpdatesToolStripMenuItem1
        '
        Me.CheckForUpdatesToolStripMenuItem1.Name = "CheckForUpdatesToolStripMenuItem1"
        Me.CheckForUpdatesToolStripMenuItem1.Size = New System.Drawing.Size(116, 20)
        Me.CheckForUpdatesToolStripMenuItem1.Text = "Check for Updates"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 162)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Output Directory:"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(120, 161)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(175, 20)
        Me.TextBox3.TabIndex = 9
        Me.TextBox3.TabStop = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(301, 160)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(96, 23)
        Me.Button3.TabIndex = 9
        Me.Button3.TabStop = False
        Me.Button3.Text = "Change..."
        Me.Button3.UseVisualStyleBackColor = False
        '
        'metadata
        '
        Me.metadata.Controls.Add(Me.Label16)
        Me.metadata.Controls.Add(Me.PictureBox5)
        Me.metadata.Controls.Add(Me.TextBox5)
        Me.metadata.Controls.Add(Me.PictureBox7)
        Me.metadata.Controls.Add(Me.TextBox7)
        Me.metadata.Controls.Add(Me.PictureBox6)
        Me.metadata.Controls.Add(Me.TextBox6)
        Me.metadata.Controls.Add(Me.autorotate)
        Me.metadata.Controls.Add(Me.landscape)
        Me.metadata.Controls.Add(Me.Label6)
        Me.metadata.Controls.Add(Me.portrait)
        Me.metadata.Controls.Add(Me.PictureBox12)
        Me.metadata.Controls.Add(Me.TextBox11)
        Me.metadata.Controls.Add(Me.Label5)
        Me.metadata.Controls.Add(Me.Label2)
        Me.metadata.Controls.Add(Me.TextBox2)
        Me.metadata.Controls.Add(Me.GroupBox1)
        Me.metadata.Controls.Add(Me.dot)
        Me.metadata.Controls.Add(Me.Label11)
        Me.metadata.Controls.Add(Me.Button6)
        Me.metadata.Controls.Add(Me.pname)
        Me.metadata.Controls.Add(Me.PictureBox8)
        Me.metadata.Controls.Add(Me.Label13)
        Me.metadata.Controls.Add(Me.TextBox9)
        Me.metadata.Controls.Add(Me.Button3)
        Me.metadata.Controls.Add(Me.Label3)
        Me.metadata.Controls.Add(Me.TextBox3)
        Me.metadata.Controls.Add(Me.GroupBox4)
        Me.metadata.Location = New System.Drawing.Point(6, 88)
        Me.metadata.Name = "metadata"
        Me.metadata.Size = New System.Drawing.Size(525, 196)
        Me.metadata.TabIndex = 1
        Me.metadata.TabStop = False
        Me.metadata.Text = "Project MetaData"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(183, 109)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(93, 16)
        Me.Label16.TabIndex = 87
        Me.Label16.Text = "Version Code:"
        '
        'autorotate
        '
        Me.autorotate.AutoSize = True
        Me.autorotate.Checked = True
        Me.autorotate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.autorotate.Location = New System.Drawing.Point(119, 136)
        Me.autorotate.Name = "autorotate"
        Me.autorotate.Size = New System.Drawing.Size(82, 17)
        Me.autorotate.TabIndex = 8
        Me.autorotate.TabStop = True
        Me.autorotate.Text = "Auto-Rotate"
        Me.autorotate.UseVisualStyleBackColor = True
        '
        'landscape
        '
        Me.landscape.AutoSize = True
        Me.landscape.Cursor = System.Windows.Forms.Cursors.Hand
        Me.landscape.Location = New System.Drawing.Point(269, 136)
        Me.landscape.Name = "landscape"
        Me.landscape.Size = New System.Drawing.Size(78, 17)
        Me.landscape.TabIndex = 8
        Me.landscape.Text = "Landscape"
        Me.landscape.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 16)
        Me.Label6.TabIndex = 85
        Me.Label6.Text = "App Orientation:"
        '
        'portrait
        '
        Me.portrait.AutoSize = True
        Me.portrait.Cursor = System.Windows.Forms.Cursors.Hand
        Me.portrait.Location = New System.Drawing.Point(205, 136)
        Me.portrait.Name = "portrait"
        Me.portrait.Size = New System.Drawing.Size(58, 17)
        Me.portrait.TabIndex = 8
        Me.portrait.Text = "Portrait"
        Me.portrait.UseVisualStyleBackColor = True
        '
        'appinfo
        '
        Me.appinfo.Controls.Add(Me.Label14)
        Me.appinfo.Controls.Add(Me.exitmode0)
        Me.appinfo.Controls.Add(Me.sharetext)
        Me.appinfo.Controls.Add(Me.GroupBox7)
        Me.appinfo.Controls.Add(Me.Label4)
        Me.appinfo.Controls.Add(Me.exitmode2)
        Me.appinfo.Controls.Add(Me.GroupBox3)
        Me.appinfo.Controls.Add(Me.Label18)
        Me.appinfo.Controls.Add(Me.TextBox1)
        Me.appinfo.Controls.Add(Me.Button1)
        Me.appinfo.Controls.Add(Me.Label10)
        Me.appinfo.Controls.Add(Me.Button5)
        Me.appinfo.Controls.Add(Me.TextBox10)
        Me.appinfo.Controls.Add(Me.TextBox4)
        Me.appinfo.Controls.Add(Me.Button7)
        Me.appinfo.Controls.Add(Me.Label12)
        Me.appinfo.Controls.Add(Me.Label15)
        Me.appinfo.Controls.Add(Me.PictureBox9)
        Me.appinfo.Controls.Add(Me.GroupBox6)
        Me.appinfo.Controls.Add(Me.GroupBox5)
        Me.appinfo.Controls.Add(Me.GroupBox2)
        Me.appinfo.Controls.Add(Me.Label1)
        Me.appinfo.Controls.Add(Me.TextBox8)
        Me.appinfo.Location = New System.Drawing.Point(5, 287)
        Me.appinfo.Name = "appinfo"
        Me.appinfo.Size = New System.Drawing.Size(526, 245)
        Me.appinfo.TabIndex = 2
        Me.appinfo.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 83)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(101, 16)
        Me.Label14.TabIndex = 82
        Me.Label14.Text = "App Share Text"
        '
        'exitmode0
        '
        Me.exitmode0.AutoSize = True
        Me.exitmode0.Checked = True
        Me.exitmode0.Location = New System.Drawing.Point(252, 111)
        Me.exitmode0.Name = "exitmode0"
        Me.exitmode0.Size = New System.Drawing.Size(139, 17)
        Me.exitmode0.TabIndex = 75
        Me.exitmode0.TabStop = True
        Me.exitmode0.Text = "When Last Page Closes"
        Me.exitmode0.UseVisualStyleBackColor = True
        '
        'sharetext
        '
        Me.sharetext.BackColor = System.Drawing.Color.White
        Me.sharetext.Location = New System.Drawing.Point(131, 82)
        Me.sharetext.MaxLength = 250
        Me.sharetext.Name = "sharetext"
        Me.sharetext.Size = New System.Drawing.Size(262, 20)
        Me.sharetext.TabIndex = 81
        Me.sharetext.Text = "Hi there, Give this app a try."
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.nocache)
        Me.GroupBox7.Controls.Add(Me.defaultcache)
        Me.GroupBox7.Controls.Add(Me.highcache)
        Me.GroupBox7.Location = New System.Drawing.Point(402, 12)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(118, 96)
        Me.GroupBox7.TabIndex = 76
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Cache Mode"
        '
        'nocache
        '
        Me.nocache.AutoSize = True
        Me.nocache.Location = New System.Drawing.Point(9, 19)
        Me.nocache.Name = "nocache"
        Me.nocache.Size = New System.Drawing.Size(73, 17)
        Me.nocache.TabIndex = 17
        Me.nocache.Text = "No Cache"
        Me.nocache.UseVisualStyleBackColor = True
        '
        'defaultcache
        '
        Me.defaultcache.AutoSize = True
        Me.defaultcache.Checked = True
        Me.defaultcache.Location = New System.Drawing.Point(9, 42)
        Me.defaultcache.Name = "defaultcache"
        Me.defaultcache.Size = New System.Drawing.Size(59, 17)
        Me.defaultcache.TabIndex = 17
        Me.defaultcache.TabStop = True
        Me.defaultcache.Text = "Default"
        Me.defaultcache.UseVisualStyleBackColor = True
        '
        'highcache
        '
        Me.highcache.AutoSize = True
        Me.highcache.Location = New System.Drawing.Point(9, 65)
        Me.highcache.Name = "highcache"
        Me.highcache.Size = New System.Drawing.Size(94, 17)
        Me.highcache.TabIndex = 17
        Me.highcache.Text = "Highly Cached"
        Me.highcache.UseVisualStyleBackColor = True
        '
        'exitmode2
        '
        Me.exitmode2.AutoSize = True
        Me.exitmode2.Location = New System.Drawing.Point(133, 111)
        Me.exitmode2.Name = "exitmode2"
        Me.exitmode2.Size = New System.Drawing.Size(116, 17)
        Me.exitmode2.TabIndex = 74
        Me.exitmode2.TabStop = True
        Me.exitmode2.Text = "Double Press Back"
        Me.exitmode2.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(4, 111)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(95, 16)
        Me.Label18.TabIndex = 73
        Me.Label18.Text = "App Exit Mode"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.confexitcheck)
        Me.GroupBox13.Controls.Add(Me.extlinkcheck)
        Me.GroupBox13.Controls.Add(Me.overviewmodecheck)
        Me.GroupBox13.Controls.Add(Me.fullscreen)
        Me.GroupBox13.Controls.Add(Me.flashcheck)
        Me.GroupBox13.Controls.Add(Me.wideviewcheck)
        Me.GroupBox13.Controls.Add(Me.cachecheck)
        Me.GroupBox13.Controls.Add(Me.formdatacheck)
        Me.GroupBox13.Controls.Add(Me.longclickcheck)
        Me.GroupBox13.Controls.Add(Me.selectcheck)
        Me.GroupBox13.Controls.Add(Me.scrollcheck)
        Me.GroupBox13.Controls.Add(Me.zoomcheck)
        Me.GroupBox13.Controls.Add(Me.titlecheck)
        Me.GroupBox13.Location = New System.Drawing.Point(712, 88)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(130, 428)
        Me.GroupBox13.TabIndex = 67
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Extras"
        '
        'confexitcheck
        '
        Me.confexitcheck.AutoSize = True
        Me.confexitcheck.Location = New System.Drawing.Point(6, 299)
        Me.confexitcheck.Name = "confexitcheck"
        Me.confexitcheck.Size = New System.Drawing.Size(96, 17)
        Me.confexitcheck.TabIndex = 25
        Me.confexitcheck.Text = "Confirm on Exit"
        Me.confexitcheck.UseVisualStyleBackColor = True
        '
        'extlinkcheck
        '
        Me.extlinkcheck.AutoSize = True
        Me.extlinkcheck.Location = New System.Drawing.Point(6, 276)
        Me.extlinkcheck.Name = "extlinkcheck"
        Me.extlinkcheck.Size = New System.Drawing.Size(122, 17)
        Me.extlinkcheck.TabIndex = 24
        Me.extlinkcheck.Text = "Allow External URLs"
        Me.extlinkcheck.UseVisualStyleBackColor = True
        '
        'overviewmodecheck
        '
        Me.overviewmodecheck.AutoSize = True
        Me.overviewmodecheck.Location = New System.Drawing.Point(6, 253)
        Me.overviewmodecheck.Name = "overviewmodecheck"
        Me.overviewmodecheck.Size = New System.Drawing.Size(101, 17)
        Me.overviewmodecheck.TabIndex = 23
        Me.overviewmodecheck.Text = "Overview Mode"
        Me.overviewmodecheck.UseVisualStyleBackColor = True
        '
        'fullscreen
        '
        Me.fullscreen.AutoSize = True
        Me.fullscreen.Location = New System.Drawing.Point(6, 230)
        Me.fullscreen.Name = "fullscreen"
        Me.fullscreen.Size = New System.Drawing.Size(79, 17)
        Me.fullscreen.TabIndex = 22
        Me.fullscreen.Text = "Full Screen"
        Me.fullscreen.UseVisualStyleBackColor = True
        '
        'flashcheck
        '
        Me.flashcheck.AutoSize = True
        Me.flashcheck.Location = New System.Drawing.Point(6, 207)
        Me.flashcheck.Name = "flashcheck"
        Me.flashcheck.Size = New System.Drawing.Size(87, 17)
        Me.flashcheck.TabIndex = 21
        Me.flashcheck.Text = "Enable Flash"
        Me.flashcheck.UseVisualStyleBackColor = True
        '
        'wideviewcheck
        '
        Me.wideviewcheck.AutoSize = True
        Me.wideviewcheck.Location = New System.Drawing.Point(6, 183)
        Me.wideviewcheck.Name = "wideviewcheck"
        Me.wideviewcheck.Size = New System.Drawing.Size(96, 17)
        Me.wideviewcheck.TabIndex = 20
        Me.wideviewcheck.Text = "Use WideView"
        Me.wideviewcheck.UseVisualStyleBackColor = True
        '
        'cachecheck
        '
        Me.cachecheck.AutoSize = True
        Me.cachecheck.Checked = True
        Me.cachecheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cachecheck.Location = New System.Drawing.Point(6, 114)
        Me.cachecheck.Name = "cachecheck"
        Me.cachecheck.Size = New System.Drawing.Size(93, 17)
        Me.cachecheck.TabIndex = 19
        Me.cachecheck.Text = "Cache Enable"
        Me.cachecheck.UseVisualStyleBackColor = True
        '
        'formdatacheck
        '
        Me.formdatacheck.AutoSize = True
        Me.formdatacheck.Checked = True
        Me.formdatacheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.formdatacheck.Location = New System.Drawing.Point(6, 137)
        Me.formdatacheck.Name = "formdatacheck"
        Me.formdatacheck.Size = New System.Drawing.Size(103, 17)
        Me.formdatacheck.TabIndex = 18
        Me.formdatacheck.Text = "Save Form Data"
        Me.formdatacheck.UseVisualStyleBackColor = True
        '
        'longclickcheck
        '
        Me.longclickcheck.AutoSize = True
        Me.longclickcheck.Checked = True
        Me.longclickcheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.longclickcheck.Location = New System.Drawing.Point(6, 160)
        Me.longclickcheck.Name = "longclickcheck"
        Me.longclickcheck.Size = New System.Drawing.Size(96, 17)
        Me.longclickcheck.TabIndex = 17
        Me.longclickcheck.Text = "Long Clickable"
        Me.longclickcheck.UseVisualStyleBackColor = True
        '
        'selectcheck
        '
        Me.selectcheck.AutoSize = True
        Me.selectcheck.Checked = True
        Me.selectcheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.selectcheck.Location = New System.Drawing.Point(6, 91)
        Me.selectcheck.Name = "selectcheck"
        Me.selectcheck.Size = New System.Drawing.Size(94, 17)
        Me.selectcheck.TabIndex = 16
        Me.selectcheck.Text = "Text Selection"
        Me.selectcheck.UseVisualStyleBackColor = True
        '
        'scrollcheck
        '
        Me.scrollcheck.AutoSize = True
        Me.scrollcheck.Location = New System.Drawing.Point(6, 68)
        Me.scrollcheck.Name = "scrollcheck"
        Me.scrollcheck.Size = New System.Drawing.Size(97, 17)
        Me.scrollcheck.TabIndex = 15
        Me.scrollcheck.Text = "Side ScrollBars"
        Me.scrollcheck.UseVisualStyleBackColor = True
        '
        'adbox
        '
        Me.adbox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.adbox.Controls.Add(Me.Button9)
        Me.adbox.Controls.Add(Me.RadioButton14)
        Me.adbox.Controls.Add(Me.RadioButton15)
        Me.adbox.Controls.Add(Me.Label7)
        Me.adbox.Controls.Add(Me.PictureBox3)
        Me.adbox.Location = New System.Drawing.Point(5, 538)
        Me.adbox.Name = "adbox"
        Me.adbox.Size = New System.Drawing.Size(414, 46)
        Me.adbox.TabIndex = 78
        Me.adbox.TabStop = False
        Me.adbox.Text = "AdMob Setting"
        '
        'Button9
        '
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Enabled = False
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button9.Location = New System.Drawing.Point(263, 12)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(118, 28)
        Me.Button9.TabIndex = 36
        Me.Button9.TabStop = False
        Me.Button9.Text = "Configure AdMob"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Checked = True
        Me.RadioButton14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton14.Location = New System.Drawing.Point(197, 16)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton14.TabIndex = 35
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "Disable"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton15.Location = New System.Drawing.Point(138, 16)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton15.TabIndex = 35
        Me.RadioButton15.Text = "Enable"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(130, 16)
        Me.Label7.TabIndex = 82
        Me.Label7.Text = "Display Ads on App:"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(385, 8)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 87
        Me.PictureBox3.TabStop = False
        '
        'playbox
        '
        Me.playbox.Controls.Add(Me.PictureBox11)
        Me.playbox.Controls.Add(Me.PictureBox10)
        Me.playbox.Location = New System.Drawing.Point(540, 456)
        Me.playbox.Name = "playbox"
        Me.playbox.Size = New System.Drawing.Size(166, 60)
        Me.playbox.TabIndex = 79
        Me.playbox.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(781, 522)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(49, 46)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox13.TabIndex = 80
        Me.PictureBox13.TabStop = False
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for Updates"
        '
        'open_project_dialog
        '
        Me.open_project_dialog.FileName = "OpenFileDialog4"
        '
        'website2apk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(846, 590)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.playbox)
        Me.Controls.Add(Me.adbox)
        Me.Controls.Add(Me.appinfo)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.metadata)
        Me.Controls.Add(Me.progressbox)
        Me.Controls.Add(Me.splashgroup)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "website2apk"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Website 2 APK Builder Pro 2.2 (Unregistered)"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.splashbox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splashgroup.ResumeLayout(False)
        Me.splashgroup.PerformLayout()
        Me.progressbox.ResumeLayout(False)
        Me.progressbox.PerformLayout()
        CType(Me.wheelbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.metadata.ResumeLayout(False)
        Me.metadata.PerformLayout()
        Me.appinfo.ResumeLayout(False)
        Me.appinfo.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.adbox.ResumeLayout(False)
        Me.adbox.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.playbox.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents confexitcheck As System.Windows.Forms.CheckBox
    Friend WithEvents dot As System.Windows.Forms.Label
    Friend WithEvents extlinkcheck As System.Windows.Forms.CheckBox
    Friend WithEvents fullscreen As System.Windows.Forms.CheckBox
    Friend WithEvents overviewmodecheck As System.Windows.Forms.CheckBox
    Friend WithEvents pname As System.Windows.Forms.Label
    Friend WithEvents progressbox As System.Windows.Forms.GroupBox
    Friend WithEvents sharetext As System.Windows.Forms.TextBox
    Friend WithEvents splashgroup As System.Windows.Forms.GroupBox
End Class
End Namespace
