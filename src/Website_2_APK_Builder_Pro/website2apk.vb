' Main window of a tool that turns a website into an Android package: either a URL or a local
' folder that holds a chosen index file. On load it checks that a java launcher can be started and
' copies the two zipped app templates into a work folder. It then writes the packing tools and a
' signing key pair there, builds the permission lists and extracts the plain template. Choices for
' splash, error page, progress wheel, ads and permissions stay in the controls and shared fields.
' Build > Test runs RewriteTemplate, apktool and signapk in turn, then Convert aligns the package,
' copies it to the output folder and re-extracts the template. A2AFint (1 activated, 0 not)
' decides which fields are editable, which key pair is written and whether ads can be enabled, and
' many locked controls open Register when clicked.
Imports System.IO
Namespace Website_2_APK_Builder_Pro
Partial Public NotInheritable Class website2apk
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents FolderBrowserDialog2 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Convert starts this timer, and its Tick handler timercode checks once for the finished
    ''' package and then disables it.
    ''' </summary>
    Friend WithEvents timercopy As System.Windows.Forms.Timer
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents https As System.Windows.Forms.RadioButton
    Friend WithEvents http As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Preview of the splash choice, set by the three splash radio handlers and by choosesplash.
    ''' </summary>
    Friend WithEvents splashbox As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Saves the settings first, so values written during the session persist. These include the
    ''' About text that aboutsavedialog mirrors and the Logo reset made by deactivate. It also
    ''' closes the Splashscreen1 and Convt forms.
    ''' </summary>
    Private Sub website2apk_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Save()
        Splashscreen1.Close()
        Convt.Close()
    End Sub
    ''' <summary>
    ''' Order matters here: copycode creates the work folder before it becomes the current
    ''' directory. That folder must be current before the relative 7za command and the res folders
    ''' are used.
    ''' </summary>
    Private Sub website2apk_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Splashscreen1.Hide()
        TextBox3.Text = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        ' "java" is started with no arguments only to test that it resolves; if Start throws, the
        ' user is told to install Java and the form closes.
        Dim a As New Process()
        Dim info As New ProcessStartInfo("java")
        info.UseShellExecute = False
        info.CreateNoWindow = True
        a.StartInfo = info

        Try
            System.IO.File.Delete(Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\java.exe"))
        Catch : End Try
        Try
            ' The probe is not waited on, so Load goes on while it runs.
            a.Start()
        Catch
            Dim result As MsgBoxResult = MsgBox("No Java Installed" & vbNewLine & "Install Java 7+ and Restart Application" & vbNewLine & "Click OK to Download Java from" & vbNewLine & "https://www.java.com", MsgBoxStyle.OkCancel)
            If result = MsgBoxResult.Ok Then
                System.Diagnostics.Process.Start("https://www.java.com")
                Close()
            ElseIf result = MsgBoxResult.Cancel Then
                Close()
            End If
        End Try
        ' Must run before the SetCurrentDirectory call below, which would fail if the work folder
        ' did not yet exist.
        copycode()
        ChosenPermissions.Clear()

        ' Always adds exactly 8 entries. Entry i holds "i" when item i of PermissionBoxes is
        ' checked and "" otherwise. Example: only 2 and 5 checked gives "", "2", "", "", "5", "",
        ' "", "".
        For i As Integer = 1 To 8
            If PermissionBoxes(i).checked = True Then
                ' Only checked boxes add their line from PermissionLines to PermissionText, while
                ' ChosenPermissions keeps one slot per box.
                PermissionBuilder.AppendLine(PermissionLines(i))
                ChosenPermissions.Add(i.ToString)
            Else
                ChosenPermissions.Add("")
            End If
        Next

        PermissionText = PermissionBuilder.ToString
        ' All later relative names in Load, such as 7za, data.7z and res, resolve against this
        ' folder.
        System.IO.Directory.SetCurrentDirectory(Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro"))
        ' The append argument False makes each start overwrite the tools with the copies held in
        ' the resources.
        My.Computer.FileSystem.WriteAllBytes(Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\7za.exe"), My.Resources._7za, False)
        My.Computer.FileSystem.WriteAllBytes(Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\zipalign.exe"), My.Resources.zipalign, False)
        My.Computer.FileSystem.WriteAllBytes(Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\signapk.jar"), My.Resources.signapk, False)
        ' Both key pairs are written under the same names, testkey.pk8 and testkey.x509.pem, so
        ' the signapk command in Build > Test stays the same. The value of A2AFint at this point
        ' decides whether the release pair or the test pair is used.
        If A2AFint = 1 Then
            My.Computer.FileSystem.WriteAllBytes(Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\testkey.pk8"), My.Resources.releasekey, False)
            My.Computer.FileSystem.WriteAllBytes(Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\testkey.x509.pem"), My.Resources.releasekey_x509, False)
        Else
            My.Computer.FileSystem.WriteAllBytes(Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\testkey.pk8"), My.Resources.testkey, False)
            My.Computer.FileSystem.WriteAllBytes(Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\testkey.x509.pem"), My.Resources.testkey_x509, False)
        End If

        ' Shell returns at once, so the template may still be extracting when the form appears.
        Shell("7za -y x data.7z", AppWinStyle.Hide)
        ' Relative to the work folder, so res\drawable is the folder where wheelchange later
        ' removes wheel.png.
        My.Computer.FileSystem.CreateDirectory("res")
        My.Computer.FileSystem.CreateDirectory("res\drawable")
        ' Moving from the initial -1 to 1 raises wheelchange. That sets the wheel preview and sets
        ' PresetWheel to True.
        ComboBox1.SelectedIndex = 1
        ComboBox3.SelectedIndex = 0
        ' Assigning the text raises TextChanged, so aboutsavedialog writes the same value back to
        ' the settings.
        TextBox8.Text = My.Settings.About_Dialog_Text
        TextBox2.Focus()
    End Sub
    ''' <summary>
    ''' Unlocks the fields used for registered builds and hides the PictureBoxes whose clicks open
    ''' Register. It also swaps the badge images and returns the new A2AFint of 1; the result is
    ''' typed Object because no return type is given.
    ''' </summary>
    Function activate()
        Me.Text = "Website 2 APK Builder Pro 2.2"
        A2AFint = 1
        TextBox5.ReadOnly = False
        TextBox6.ReadOnly = False
        TextBox7.ReadOnly = False
        TextBox9.ReadOnly = False
        TextBox8.ReadOnly = False
        PictureBox4.Image = My.Resources.pro
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = False
        PictureBox9.Visible = False
        PictureBox12.Visible = False
        PictureBox3.Visible = False
        TextBox11.ReadOnly = False
        Button6.Image = Nothing
        PictureBox11.Image = My.Resources.btn_check_buttonless_on
        Return A2AFint
    End Function
    ''' <summary>
    ''' Locks the same fields, shows the PictureBoxes again, resets the Logo setting to "Default"
    ''' and saves the settings. It then removes the current user's registry subkey and returns 0.
    ''' </summary>
    Function deactivate()
        Me.Text = "Website 2 APK Builder Pro 2.2 (Unregistered)"
        A2AFint = 0
        My.Settings.Logo = "Default"
        TextBox6.ReadOnly = True
        TextBox7.ReadOnly = True
        TextBox9.ReadOnly = True
        TextBox8.ReadOnly = True
        PictureBox4.Image = My.Resources.reg
        PictureBox5.Visible = True
        PictureBox6.Visible = True
        PictureBox7.Visible = True
        PictureBox8.Visible = True
        PictureBox9.Visible = True
        PictureBox12.Visible = True
        PictureBox3.Visible = True
        TextBox11.ReadOnly = True
        Button6.Image = Nothing
        PictureBox11.Image = My.Resources.pro2
        My.Settings.Save()
        ' Settings are saved before this step, so they persist even when DeleteSubKey raises,
        ' which it does if the subkey does not exist.
        My.Computer.Registry.CurrentUser.DeleteSubKey("software\Ixdalin")
        Return A2AFint
    End Function
    ''' <summary>
    ''' Last build step after signing. It aligns apkbuild.apk and copies the result into the output
    ''' folder, then starts timercopy to report the outcome and re-extracts a fresh template.
    ''' </summary>
    Function Convert()
        ' The relative names apkbuild.apk and apkbuild2.apk given to zipalign resolve against this
        ' folder.
        System.IO.Directory.SetCurrentDirectory(Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro"))
        ' A Forms timer ticks on the UI thread only after this method returns, so timercode runs
        ' after the wait and the copy below have finished.
        timercopy.Start()
        Convt.Label1.Text = "Finalising..."
        Convt.ProgressBar1.Value = Convt.ProgressBar1.Maximum
        Dim a As New Process()
        ' The 4 is zipalign's alignment in bytes; the aligned output goes to a new file,
        ' apkbuild2.apk, and the input is left as it is.
        Dim info As New ProcessStartInfo("zipalign.exe", " 4 apkbuild.apk apkbuild2.apk")
        info.UseShellExecute = False
        info.CreateNoWindow = True
        a.StartInfo = info
        a.Start()
        a.WaitForExit()
        ' Example: app name "MyApp" and output folder C:\Out give C:\Out\MyApp.apk.
        Dim filename As String = TextBox2.Text & ".apk"
        Try
            ' Overwrite True replaces an earlier build with the same name. Any copy failure lands
            ' in the Catch, for example a missing apkbuild2.apk after zipalign did not produce it.
            My.Computer.FileSystem.CopyFile(Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\apkbuild2.apk"), Path.Combine(TextBox3.Text, filename), True)
        Catch
            MsgBox("ZipAlign Error!")
        End Try

        timercopy.Enabled = True
        Try
            ' Deletes the extracted template and re-extracts it, so the next build starts from a
            ' fresh copy. AdsTemplateUnpacked picks data2.7z (ads enabled) or data.7z. The extraction
            ' is not awaited.
            If My.Computer.FileSystem.DirectoryExists(Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data")) Then
                Directory.Delete(Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data"), True)
            End If
        Catch
        End Try
        If AdsTemplateUnpacked = False Then
            Shell("7za -y x data.7z", AppWinStyle.Hide)
        Else
            Shell("7za -y x data2.7z", AppWinStyle.Hide)
        End If
    End Function
    ''' <summary>
    ''' Makes the work folder and puts the two templates there from the program's folder: data.7z,
    ''' and data2.7z with the ads.
    ''' </summary>
    Sub copycode()
        ' My.Computer.FileSystem.CreateDirectory makes the missing parent folders and does nothing
        ' when the folder already exists.
        My.Computer.FileSystem.CreateDirectory(Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro"))
        For Each template As String In {"data.7z", "data2.7z"}
            ' Overwrite True refreshes both templates from the program folder on every start.
            My.Computer.FileSystem.CopyFile(Path.Combine(My.Application.Info.DirectoryPath, template), Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro", template), True)
        Next
    End Sub
    ''' <summary>
    ''' Build > Test: once RewriteTemplate has rewritten the template, apktool builds data
    ''' into data.apk, signapk signs it into apkbuild.apk with the key pair that Load wrote, and
    ''' Convert aligns and copies it. Every step runs in the work folder that the first one set.
    ''' </summary>
    Private Sub TestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TestToolStripMenuItem.Click
        ' RewriteTemplate has to set progression to True for the build to go on, so a failed
        ' rewrite stops the build before apktool runs.
        progression = False
        RewriteTemplate()
        If progression = True Then
            RunTool("apktool", "b -nc data -o data.apk")
            RunTool("java", "-jar signapk.jar testkey.x509.pem testkey.pk8 data.apk apkbuild.apk")
            Convert()
        End If
    End Sub
    ''' <summary>
    ''' Starts the tool with no window and blocks the UI thread until it exits, whatever its exit
    ''' code. Each build step therefore sees the files of the step before it complete.
    ''' </summary>
    Private Sub RunTool(file As String, arguments As String)
        Dim a As New Process()
        Dim info As New ProcessStartInfo(file, arguments)
        info.UseShellExecute = False
        info.CreateNoWindow = True
        a.StartInfo = info
        a.Start()
        a.WaitForExit()
    End Sub
    ''' <summary>
    ''' Build > Release: an activated copy builds as Build > Test does, with the release key that Load
    ''' wrote; any other is offered Register.
    ''' </summary>
    Sub ReleaseMode()
        ' PerformClick runs the same handler as the Test menu item, so the release build differs
        ' only in the key pair written at load time.
        If A2AFint = 1 Then
            TestToolStripMenuItem.PerformClick()
        Else
            Register.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Success is judged only by whether the output file exists. Path.Combine returns its second
    ''' argument when that argument is rooted, so the nested call still gives C:\Out\MyApp.apk for
    ''' the example above.
    ''' </summary>
    Private Sub timercode(sender As Object, e As EventArgs) Handles timercopy.Tick
        Dim dest As String = TextBox2.Text & ".apk"
        If My.Computer.FileSystem.FileExists(Path.Combine(TextBox3.Text, Path.Combine(TextBox3.Text, dest))) Then
            Convt.cancel.Text = "Finish!"
            Convt.cancel.Enabled = True
            Convt.cancel.Focus()

            Convt.Label1.Text = "APK Generated Successfully!"
        Else
            ' On failure the progress form is closed after the message; on success it stays open
            ' with its button changed to Finish.
            MsgBox("Unexpected Error,Try Again!", , "Failed!")
            Convt.Close()
        End If
        ' Disabling the timer here means each build produces exactly one tick.
        timercopy.Enabled = False
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Process.Start("http://html2apk.example/")
    End Sub
    ''' <summary>
    ''' Switches to URL mode: TextBox1 becomes editable and tab-reachable, folder browsing and the
    ''' index-file choice are turned off, and GroupBox2 is shown. Focus goes to the name box first
    ''' when that box is empty.
    ''' </summary>
    Private Sub url(sender As Object, e As EventArgs) Handles web.Click
        Button1.Enabled = False
        Label1.Text = "URL: "
        TextBox1.ReadOnly = False
        TextBox1.Text = ""
        RadioButton1.Enabled = False
        RadioButton3.Enabled = False
        GroupBox2.Visible = True
        TextBox1.TabStop = True
        If TextBox2.Text = "" Then
            TextBox2.Focus()
        Else
            TextBox1.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Switches to local-folder mode. TextBox1 becomes read-only, so only browse2 can fill it after
    ''' checking the folder for the index file.
    ''' </summary>
    Private Sub localwebsite(sender As Object, e As EventArgs) Handles local.Click
        TextBox1.TabStop = False
        Button1.Enabled = True
        Label1.Text = "Directory of Local Website:"
        TextBox1.Text = ""
        RadioButton1.Enabled = True
        RadioButton3.Enabled = True
        GroupBox2.Visible = False
        Button1.Text = "Choose Folder."
        TextBox1.ReadOnly = True
        If TextBox2.Text = "" Then
            TextBox2.Focus()
        Else
            Button1.Focus()
        End If
    End Sub
    Private Sub instructions(sender As Object, e As EventArgs) Handles InstructionsToolStripMenuItem.Click
        Process.Start("http://html2apk.example/FAQs")
    End Sub
    ''' <summary>
    ''' A new index-file choice clears the path, because browse2 checked the folder only against the
    ''' file chosen earlier.
    ''' </summary>
    Private Sub clear(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton3.CheckedChanged
        TextBox1.Text = ""
    End Sub
    Private Sub enablecustomsplash(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        Button5.TabStop = True
        If RadioButton6.Checked = True Then
            Button5.Enabled = True
        End If
        If RadioButton6.Checked = True Then
            ' A new Bitmap is fully transparent, so the preview looks empty until the file at
            ' TextBox4's path loads.
            splashbox.Image = New Bitmap(splashbox.ClientSize.Width, splashbox.ClientSize.Height)
            splashbox.ImageLocation = TextBox4.Text
        End If
    End Sub
    Private Sub DefaultSplash(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        Button5.TabStop = False
        If RadioButton4.Checked = True Then
            Button5.Enabled = False
        End If
        If RadioButton4.Checked = True Then
            ' The default choice shows the splash image from the resources.
            splashbox.Image = My.Resources.splash
        End If
    End Sub
    Private Sub NoSplash(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        Button5.TabStop = False
        If RadioButton5.Checked = True Then
            Button5.Enabled = False
        End If
        If RadioButton5.Checked = True Then
            splashbox.Image = New Bitmap(splashbox.ClientSize.Width, splashbox.ClientSize.Height)
        End If
    End Sub
    Private Sub choosesplash(sender As Object, e As EventArgs) Handles Button5.Click
        OpenFileDialog2.Filter = "PNG Files (*.png)|*.png"
        OpenFileDialog2.FilterIndex = 1
        OpenFileDialog2.Title = "Select Splash Screen for Your Web App"
        ' On cancel, both the path and the preview are left unchanged.
        If OpenFileDialog2.ShowDialog() = DialogResult.OK Then
            TextBox4.Text = OpenFileDialog2.FileName
            splashbox.ImageLocation = OpenFileDialog2.FileName
        End If
    End Sub
    ''' <summary>
    ''' Accepts a folder only if it holds the file whose name is the text of the checked index radio
    ''' button. For a chosen C:\Site, the test path is C:\Site followed by that name.
    ''' </summary>
    Private Sub browse2(sender As Object, e As EventArgs) Handles Button1.Click
        FolderBrowserDialog1.ShowDialog()
        Dim filename As String
        If RadioButton1.Checked = True Then
            filename = RadioButton1.Text
        Else
            filename = RadioButton3.Text
        End If
        Dim fullpath As String = FolderBrowserDialog1.SelectedPath & "\" & filename
        If My.Computer.FileSystem.FileExists(fullpath) Then
            TextBox1.Text = FolderBrowserDialog1.SelectedPath
        Else
            MsgBox("Selected Folder Does not contain startup index file you selected")
        End If

        ' Once a folder is held, the button reads "Change..." for later picks.
        If TextBox1.Text <> "" Then Button1.Text = "Change..."
    End Sub
    Private Sub browse(sender As Object, e As EventArgs) Handles Button3.Click
        ' On cancel, TextBox3 keeps its folder, the desktop until one is chosen.
        If FolderBrowserDialog2.ShowDialog() = DialogResult.OK Then TextBox3.Text = FolderBrowserDialog2.SelectedPath
    End Sub
    Private Sub chooseicon(sender As Object, e As EventArgs) Handles Button2.Click
        OpenFileDialog1.Filter = "PNG Files (*.png)|*.png"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.Title = "Select Icon for Your Web App"
        OpenFileDialog1.ShowDialog()
        PictureBox2.ImageLocation = OpenFileDialog1.FileName
    End Sub
    Private Sub aboutmenu(sender As Object, e As EventArgs)
        About.ShowDialog()
    End Sub
    ''' <summary>
    ''' PictureBox4 is the badge whose image activate and deactivate swap. It opens Register only
    ''' while A2AFint is 0.
    ''' </summary>
    Private Sub registernow(sender As Object, e As EventArgs) Handles PictureBox4.Click
        If A2AFint = 1 Then
            MsgBox("You Are Already Activated!!!", , "Website 2 APK Builder")
        Else
            Register.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' The badge grows on hover, and shrinks on leave, only for an unactivated copy.
    ''' </summary>
    Private Sub StretchImage(sender As Object, e As EventArgs) Handles PictureBox4.MouseEnter
        If A2AFint = 0 Then
            PictureBox4.SizeMode = PictureBoxSizeMode.StretchImage
        End If
    End Sub
    Private Sub ZoomImage(sender As Object, e As EventArgs) Handles PictureBox4.MouseLeave

        If A2AFint = 0 Then
            PictureBox4.SizeMode = PictureBoxSizeMode.Zoom
        End If

    End Sub
    ''' <summary>
    ''' ReadOnly on these fields follows the activation state set by activate and deactivate, so
    ''' clicking a locked field opens Register.
    ''' </summary>
    Private Sub RegisterApp(sender As Object, e As EventArgs) Handles TextBox6.Click
        If TextBox6.ReadOnly = True Then
            Register.ShowDialog()
        End If
    End Sub
    Private Sub RegisterApp2(sender As Object, e As EventArgs) Handles TextBox7.Click
        If TextBox7.ReadOnly = True Then
            Register.ShowDialog()
        End If
    End Sub
    Private Sub RegisterApp4(sender As Object, e As EventArgs) Handles TextBox9.Click
        If TextBox9.ReadOnly = True Then
            Register.ShowDialog()
        End If
    End Sub
    Private Sub RegisterApp5(sender As Object, e As EventArgs) Handles TextBox8.Click
        If TextBox9.ReadOnly = True Then
            Register.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' One handler covers every PictureBox that activate hides and deactivate shows.
    ''' </summary>
    Private Sub Registerapp8(sender As Object, e As EventArgs) Handles PictureBox3.Click, PictureBox5.Click, PictureBox6.Click, PictureBox7.Click, PictureBox8.Click, PictureBox9.Click, PictureBox12.Click
        If A2AFint = 0 Then
            Register.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' The permission list can be edited only when activated, which gives the Load loop its checked
    ''' boxes.
    ''' </summary>
    Private Sub RegisterApp7(sender As Object, e As EventArgs) Handles Button6.Click
        If A2AFint = 1 Then
            Permissions.ShowDialog()
        Else
            Register.ShowDialog()
        End If
    End Sub
    Private Sub visit(sender As Object, e As EventArgs)
        ReleaseMode()
    End Sub
    Private Sub visit4(sender As Object, e As EventArgs)
    End Sub
    Private Sub visit5(sender As Object, e As EventArgs)
    End Sub
    Private Sub chooseerrorpage(sender As Object, e As EventArgs) Handles Button7.Click
        OpenFileDialog3.Filter = "HTML Files (*.html)|*.html"
        OpenFileDialog3.FilterIndex = 1
        OpenFileDialog3.Title = "Select Custom Error Page"
        ' Clearing FileName first means a cancelled dialog leaves it empty, so TextBox10 keeps its
        ' earlier path.
        OpenFileDialog3.FileName = ""
        OpenFileDialog3.ShowDialog()
        If OpenFileDialog3.FileName <> "" Then
            TextBox10.Text = OpenFileDialog3.FileName
        End If
    End Sub
    Private Sub enablecustomerror(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        Button7.TabStop = True
        ' CheckedChanged also fires on the button that is being unchecked, so Button7 changes
        ' state only on the side that became checked.
        If RadioButton7.Checked = True Then
            Button7.Enabled = True
        End If
    End Sub
    Private Sub DefaultErrorPage(sender As Object, e As EventArgs) Handles RadioButton9.CheckedChanged
        Button7.TabStop = False
        If RadioButton9.Checked = True Then
            Button7.Enabled = False
        End If
    End Sub
    Private Sub choosewheel(sender As Object, e As EventArgs) Handles Button8.Click
        wheelchoose.Filter = "PNG Files (*.png)|*.png"
        wheelchoose.FilterIndex = 1
        wheelchoose.Title = "Select Progress Wheel for Your App"
        wheelchoose.ShowDialog()
        If wheelchoose.FileName <> "OpenFileDialog4" Then
            wheelbox.ImageLocation = wheelchoose.FileName
            ' A custom pick undoes the True that wheelchange sets for presets.
            PresetWheel = False
        End If
    End Sub
    ''' <summary>
    ''' Removes any wheel.png left in res\drawable. PresetWheel True marks a preset wheel, while
    ''' choosewheel sets it False for a custom file.
    ''' </summary>
    Private Sub wheelchange(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Load creates res\drawable before it selects index 1, so on the first call the folder
        ' exists and Delete finds nothing to remove.
        Try
            System.IO.File.Delete(System.IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\res\drawable\wheel.png"))
        Catch
        End Try
        PresetWheel = True
        ' The list index does not match the resource numbering: for example, index 2 shows wheel5
        ' and index 3 shows wheel4. Any index outside 0 to 6, such as -1, leaves the preview as it
        ' was.
        If ComboBox1.SelectedIndex = 0 Then
            wheelbox.Image = My.Resources.wheel2
        ElseIf ComboBox1.SelectedIndex = 1 Then
            wheelbox.Image = My.Resources.wheel
        ElseIf ComboBox1.SelectedIndex = 2 Then
            wheelbox.Image = My.Resources.wheel5
        ElseIf ComboBox1.SelectedIndex = 3 Then
            wheelbox.Image = My.Resources.wheel4
        ElseIf ComboBox1.SelectedIndex = 4 Then
            wheelbox.Image = My.Resources.wheel6
        ElseIf ComboBox1.SelectedIndex = 5 Then
            wheelbox.Image = My.Resources.wheel7
        ElseIf ComboBox1.SelectedIndex = 6 Then
            wheelbox.Image = My.Resources.wheel8
        End If
    End Sub
    Private Sub RegisterApp6(sender As Object, e As EventArgs) Handles PictureBox10.Click
        If A2AFint = 0 Then
            Register.ShowDialog()
        End If
    End Sub
    Private Sub RegisterApp3(sender As Object, e As EventArgs) Handles PictureBox11.Click
        If A2AFint = 0 Then
            Register.ShowDialog()
        End If
    End Sub
    Private Sub RegisterApp37(sender As Object, e As EventArgs) Handles TextBox11.Click
        If TextBox11.ReadOnly = True Then
            Register.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Lets through only Enter, Backspace and numeric characters. Text pasted into the box
    ''' is not filtered by this handler.
    ''' </summary>
    Private Sub numberonly2(sender As Object, e As KeyPressEventArgs) Handles TextBox11.KeyPress
        ' Keys.Enter and Keys.Back have the same codes as the carriage return and backspace
        ' characters (13 and 8), so Asc can be compared with them directly.
        If Not Asc(e.KeyChar) = Keys.Enter AndAlso Not Asc(e.KeyChar) = Keys.Back AndAlso Not IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    Private Sub picvibrate(sender As Object, e As EventArgs) Handles PictureBox13.MouseHover
        Me.PictureBox13.SizeMode = PictureBoxSizeMode.Zoom
    End Sub
    Private Sub picvibrate2(sender As Object, e As EventArgs) Handles PictureBox13.MouseLeave
        Me.PictureBox13.SizeMode = PictureBoxSizeMode.CenterImage
    End Sub
    ''' <summary>
    ''' Same key filter as numberonly2, applied to the duration box.
    ''' </summary>
    Private Sub numberonly5(sender As Object, e As KeyPressEventArgs) Handles duration.KeyPress
        If Not Asc(e.KeyChar) = Keys.Enter AndAlso Not Asc(e.KeyChar) = Keys.Back AndAlso Not IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    Private Sub aboutcredits(sender As Object, e As EventArgs) Handles PictureBox13.Click
        About.ShowDialog()
    End Sub
    Private Sub aboutcredits2(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem1.Click
        About.ShowDialog()
    End Sub
    Private Sub buypro(sender As Object, e As EventArgs) Handles BuyProToolStripMenuItem.Click
        Process.Start("http://html2apk.example/register.php")
    End Sub
    Private Sub activatenow(sender As Object, e As EventArgs) Handles ActivateNowToolStripMenuItem.Click
        If A2AFint = 1 Then
            MsgBox("You Are Already Activated!!!", , "Website 2 APK Builder")
        Else
            Register.ShowDialog()
        End If
    End Sub
    Private Sub release(sender As Object, e As EventArgs) Handles ReleaseToolStripMenuItem.Click
        ReleaseMode()
    End Sub
    Private Sub configadmob(sender As Object, e As EventArgs) Handles Button9.Click
        Admob.ShowDialog()
    End Sub
    ''' <summary>
    ''' Runs only on a user click. When registered, it swaps the template to data2.7z and waits for
    ''' 7za with this form disabled. AdsTemplateUnpacked set to True makes later clicks skip the
    ''' re-extraction.
    ''' </summary>
    Private Sub enableadmob(sender As Object, e As EventArgs) Handles RadioButton15.Click
        ' An activated copy enables Configure AdMob and keeps this option checked. An unactivated
        ' copy is sent to Register and switched back to the plain option.
        If A2AFint = 1 Then
            Button9.Enabled = True
            RadioButton15.Checked = True
            If AdsTemplateUnpacked = False Then
                Try
                    Directory.Delete(Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data"), True)
                Catch
                End Try

                Dim a As New Process()
                ' Unlike the Shell calls elsewhere, this extraction is waited for, so data holds
                ' the ads template before Configure AdMob becomes usable.
                Dim info As New ProcessStartInfo("7za", " -y x data2.7z")
                info.UseShellExecute = False
                info.CreateNoWindow = True
                a.StartInfo = info

                Admob.Text = "Enabling Admob..."
                Admob.Button1.Enabled = False
                Admob.Show()
                ' The main form is disabled while 7za runs, so the template cannot be changed or
                ' built halfway through the swap.
                Me.Enabled = False
                a.Start()
                a.WaitForExit()
                Admob.Text = "Configure AdMob"
                Admob.Button1.Enabled = True
                AdsTemplateUnpacked = True
            End If
        Else
            ' Setting Checked in code does not raise Click, so disableadmob does not run here and
            ' the template is left as it was.
            Register.ShowDialog()
            RadioButton14.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Runs on every click, even when the plain template is already in place. It deletes data and
    ''' starts the extraction of data.7z without waiting, so an immediate build may find the
    ''' template incomplete.
    ''' </summary>
    Private Sub disableadmob(sender As Object, e As EventArgs) Handles RadioButton14.Click
        Try
            Directory.Delete(Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data"), True)
        Catch
        End Try

        ' Resetting the flag makes a later enableadmob extract data2.7z again, and makes Convert
        ' re-extract the plain template.
        AdsTemplateUnpacked = False
        Shell("7za -y x data.7z", AppWinStyle.Hide)
        Button9.Enabled = False
    End Sub
    Private Sub visit6(sender As Object, e As EventArgs)
    End Sub
    Private Sub visit3rel(sender As Object, e As EventArgs) Handles RadioButton15.CheckedChanged
    End Sub
    ''' <summary>
    ''' Each keystroke updates the setting in memory; website2apk_FormClosing writes it to disk.
    ''' </summary>
    Private Sub aboutsavedialog(sender As Object, e As EventArgs) Handles TextBox8.TextChanged
        My.Settings.About_Dialog_Text = TextBox8.Text
    End Sub
    ''' <summary>
    ''' Closes as the title bar does, so website2apk_FormClosing saves the settings and ends the
    ''' program.
    ''' </summary>
    Private Sub Exit_Button_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub
    Private Sub newproject(sender As Object, e As EventArgs) Handles NewToolStripMenuItem.Click
        ' The box has only an OK button, so the four text fields are always cleared afterwards.
        ' The splash, wheel, output folder and ads choices are kept.
        MsgBox("Do you want to create a new project!" & vbNewLine & "This will clear all fields...")
        For Each box As TextBox In {TextBox1, TextBox2, TextBox4, TextBox10}
            box.Clear()
        Next
    End Sub
    Private Sub writetous(sender As Object, e As EventArgs) Handles WriteToUsToolStripMenuItem.Click
        Process.Start("http://html2apk.example/contact.php")
    End Sub
    Private Sub writetous2(sender As Object, e As EventArgs) Handles ReportAnIssueToolStripMenuItem.Click
        Process.Start("http://html2apk.example/contact.php")
    End Sub
    Private Sub helpnow(sender As Object, e As EventArgs) Handles OnlineHelpToolStripMenuItem1.Click
        Process.Start("http://html2apk.example/FAQs")
    End Sub
    Private Sub helpnow2(sender As Object, e As EventArgs) Handles OnlineHelpToolStripMenuItem.Click
        Process.Start("http://html2apk.example/FAQs")
    End Sub
End Class
End Namespace
