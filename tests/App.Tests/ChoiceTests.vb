Imports System.IO

''' <summary>
''' Checks that the options set in the main window reach the built APK, and that a saved project
''' reopens with its choices. Each test clicks radio buttons, fills in fields and queues Open
''' replies for file dialogs. It then builds with BuildTest and decodes the APK with apktool to read
''' the manifest, value files, drawables and assets. All tests work on one shared window in a fixed
''' order, so options a test leaves alone carry over from the one before. StartupPageRules and
''' ProjectRoundTrip end by switching back to a web address.
''' </summary>
Module ChoiceTests
    ''' <summary>The bools of res/values/bools.xml that the Extras and the exit mode set.</summary>
    Private ReadOnly ExtraFlags As String() = {"CacheEnabled", "LongClick", "PluginState", "SaveFormData", "ScrollBars", "WideView", "Zoom", "OverView", "extlink", "confexit", "fullscr", "dblexit"}

    ''' <summary>
    ''' Writes a blank square bitmap of the given side to image.png in a new temporary folder.
    ''' Giving images different sides makes them different files.
    ''' </summary>
    Private Function ImageFile(width As Integer) As String
        Dim file = Path.Combine(NewFolder(), "image.png")
        Using picture As New Bitmap(width, width)
            picture.Save(file)
        End Using
        Return file
    End Function

    ''' <summary>
    ''' The Using releases the file as soon as the width has been read.
    ''' </summary>
    Private Function WidthOf(file As String) As Integer
        Using picture As New Bitmap(file)
            Return picture.Width
        End Using
    End Function

    ''' <summary>One build with non-default choices; the decoded APK shows each one.</summary>
    Sub ChoicesReachTheApk()
        Dim w = Website2apk
        ' Sides of 30 and 20 make the splash and the icon different files, so a swapped copy fails
        ' the byte comparisons below.
        Dim splash = ImageFile(30), icon = ImageFile(20)
        ' NewFolder writes error.html with markup naming the file, and the last check compares
        ' that text with the built 404r.html.
        Dim errorPage = Path.Combine(NewFolder("error.html"), "error.html")
        w.web.PerformClick()
        w.TextBox1.Text = "https://example.org/secure"
        ' The apostrophe and the ampersand test escaping: the share_subject check expects the
        ' title in double quotes with & written as &amp;.
        w.TextBox2.Text = "Bob's Choices & More"
        w.landscape.PerformClick()
        w.highcache.PerformClick()
        w.exitmode2.PerformClick()
        w.ComboBox1.SelectedIndex = 2
        w.ComboBox3.SelectedIndex = 2
        w.duration.Text = "3000"
        w.sharetext.Text = "Try it, it's free"
        ' Each control in GroupBox13 is cast to CheckBox, so any other kind of control there would
        ' throw InvalidCastException.
        For Each box As CheckBox In w.GroupBox13.Controls
            box.Checked = True
        Next
        w.RadioButton6.PerformClick()
        ' The reply is queued before each button click because the file dialog opens during
        ' PerformClick, and only the answering timer can close it.
        Answer(Reply("Open", splash))
        w.Button5.PerformClick()
        w.RadioButton7.PerformClick()
        Answer(Reply("Open", errorPage))
        w.Button7.PerformClick()
        Answer(Reply("Open", icon))
        w.Button2.PerformClick()
        ' BuildTest waits for the unpacked template and for the build report, then returns the APK
        ' path named after TextBox2.
        Dim app = Decode(BuildTest(NewFolder()))
        Dim manifest = Read(app, "AndroidManifest.xml"), strings = Read(app, "res/values/strings.xml"), bools = Read(app, "res/values/bools.xml")
        Check(Read(app, "smali/com/ixdalin/website2apk/MainActivity.smali").Contains("""https://example.org/secure"""), "https address")
        Check(manifest.Contains("android:screenOrientation=""landscape"""), "landscape")
        Check(strings.Contains(">HighCache<"), "high cache")
        ' At these choices the wheel position strings end, top and right must all be true.
        For Each position In {"end", "top", "right"}
            Check(strings.Contains("<string name=""" & position & """>true</string>"), "wheel at " & position)
        Next
        ' The share text and subject are wrapped in double quotes, which keeps their apostrophes
        ' valid in Android string resources.
        Check(strings.Contains(">""Try it, it's free""<") AndAlso strings.Contains("<string name=""share_subject"">""Bob's Choices &amp; More""</string>"), "share text and title")
        Check(Read(app, "res/values/integers.xml").Contains(">3000<"), "splash duration")
        For Each flag In ExtraFlags
            Check(bools.Contains("<bool name=""" & flag & """>true</bool>"), flag & " true")
        Next
        ' With every box checked, the twelve ExtraFlags come out true but TextSelection comes out
        ' false, so that one setting works the other way round.
        Check(bools.Contains("<bool name=""TextSelection"">false</bool>"), "text selection off")
        Check(Read(app, "res/values/styles.xml").Contains("Theme.Light"), "title bar")
        Check(WidthOf(Path.Combine(app, "res/drawable/wheel.png")) = My.Resources.wheel5.Width, "Lollipop wheel")
        Check(File.ReadAllBytes(Path.Combine(app, "res/drawable/splash.png")).SequenceEqual(File.ReadAllBytes(splash)), "custom splash")
        Check(File.ReadAllBytes(Path.Combine(app, "res/drawable/ic_launcher.png")).SequenceEqual(File.ReadAllBytes(icon)), "icon")
        Check(Read(app, "assets/404r.html") = File.ReadAllText(errorPage), "custom error page")
    End Sub

    ''' <summary>The other branches of the same choices.</summary>
    Sub OtherChoicesReachTheApk()
        Dim w = Website2apk
        ' A 44-pixel side sets this wheel image apart from the earlier images, and the byte
        ' comparison further down shows it was copied unchanged.
        Dim wheelFile = ImageFile(44)
        w.TextBox1.Text = "http://example.org/other"
        w.TextBox2.Text = "Others"
        w.portrait.PerformClick()
        w.nocache.PerformClick()
        w.exitmode0.PerformClick()
        w.ComboBox3.SelectedIndex = 0
        For Each box As CheckBox In w.GroupBox13.Controls
            box.Checked = False
        Next
        w.RadioButton5.PerformClick()
        w.RadioButton9.PerformClick()
        Answer(Reply("Open", wheelFile))
        w.Button8.PerformClick()
        ' Options not set here, such as the splash duration, keep the values from the previous
        ' test.
        Dim app = Decode(BuildTest(NewFolder()))
        Dim strings = Read(app, "res/values/strings.xml"), bools = Read(app, "res/values/bools.xml")
        Check(Read(app, "AndroidManifest.xml").Contains("android:screenOrientation=""portrait"""), "portrait")
        Check(strings.Contains(">NoCache<") AndAlso strings.Contains("<string name=""centre"">true</string>"), "no cache, wheel at centre")
        For Each flag In ExtraFlags
            Check(bools.Contains("<bool name=""" & flag & """>false</bool>"), flag & " false")
        Next
        ' Clearing every box gives the reverse of the earlier build: ExtraFlags false,
        ' TextSelection true.
        Check(bools.Contains("<bool name=""TextSelection"">true</bool>"), "text selection on")
        Check(Read(app, "res/values/styles.xml").Contains("Theme.NoTitleBar"), "no title bar")
        Check(File.ReadAllBytes(Path.Combine(app, "res/drawable/splash.png")).SequenceEqual(My.Resources.white), "blank splash")
        Check(File.ReadAllBytes(Path.Combine(app, "res/drawable/wheel.png")).SequenceEqual(File.ReadAllBytes(wheelFile)), "wheel from file")
        Check(Read(app, "assets/404r.html") = My.Resources._404r, "built-in error page")
    End Sub

    ''' <summary>
    ''' The startup page: a folder without the chosen index file is refused, changing the page clears
    ''' the folder, and index.htm gets the built-in index.html that opens it.
    ''' </summary>
    Sub StartupPageRules()
        Dim w = Website2apk
        ' The site holds only index.htm, so it is refused while RadioButton1 is selected and
        ' accepted once RadioButton3 is.
        Dim site = NewFolder("index.htm")
        w.local.PerformClick()
        w.RadioButton1.PerformClick()
        ' Both queued replies are OK: one for the folder dialog and one for the refusal message,
        ' so their order does not matter.
        Answer(Reply("OK"))
        ChooseFolder(w.Button1, w.FolderBrowserDialog1, site)
        ' A refused folder leaves TextBox1 empty instead of keeping the path.
        Check(Messages.SequenceEqual({"Selected Folder Does not contain startup index file you selected"}) AndAlso w.TextBox1.Text = "", "folder refused")
        w.RadioButton3.PerformClick()
        ChooseFolder(w.Button1, w.FolderBrowserDialog1, site)
        Check(w.TextBox1.Text = site, "folder taken")
        w.RadioButton1.PerformClick()
        ' Changing the startup page empties TextBox1 even though the folder had just been
        ' accepted.
        Check(w.TextBox1.Text = "", "folder cleared")
        w.RadioButton3.PerformClick()
        ChooseFolder(w.Button1, w.FolderBrowserDialog1, site)
        ' This index.html written into the site must be replaced in the APK by the indexhtm
        ' resource, while index.htm itself is kept.
        File.WriteAllText(Path.Combine(site, "index.html"), "<html>old</html>")
        w.TextBox2.Text = "Htm"
        Dim app = Decode(BuildTest(NewFolder()))
        Check(Read(app, "assets/index.html") = My.Resources.indexhtm AndAlso File.Exists(Path.Combine(app, "assets/index.htm")), "built-in index.html")
        w.web.PerformClick()
    End Sub

    ''' <summary>File > Save, File > New, other choices, File > Open: the saved choices come back.</summary>
    Sub ProjectRoundTrip()
        Dim w = Website2apk
        ' The project file goes in its own temporary folder, apart from the site it points to.
        Dim site = NewFolder("index.htm"), project = Path.Combine(NewFolder(), "app.webapp")
        Dim errorPage = Path.Combine(NewFolder("error.html"), "error.html")
        w.local.PerformClick()
        w.RadioButton3.PerformClick()
        ChooseFolder(w.Button1, w.FolderBrowserDialog1, site)
        w.TextBox2.Text = "Round Trip"
        w.landscape.PerformClick()
        w.exitmode0.PerformClick()
        w.highcache.PerformClick()
        w.RadioButton5.PerformClick()
        w.RadioButton7.PerformClick()
        Answer(Reply("Open", errorPage))
        w.Button7.PerformClick()
        w.duration.Text = "2500"
        w.ComboBox3.SelectedIndex = 3
        w.titlecheck.Checked = True
        w.selectcheck.Checked = False
        w.flashcheck.Checked = True
        w.cachecheck.Checked = False
        ' The Save dialog gets the project path typed into its first text box, and the success
        ' message then gets OK.
        Answer(Reply("Save", project), Reply("OK"))
        w.SaveToolStripMenuItem.PerformClick()
        Check(Messages.SequenceEqual({"Project Saved Successfully"}), "saved")
        ' The ad IDs are edited directly in the saved XML, so the check after Open shows they are
        ' read from the file into My.Settings.
        Dim doc As New Xml.XmlDocument()
        doc.Load(project)
        doc.SelectSingleNode("//AdMob_Banner_ID").InnerText = "ca-app-pub-1/2"
        doc.SelectSingleNode("//AdMob_Interstitial_ID").InnerText = "ca-app-pub-1/3"
        doc.Save(project)
        ' The version code is kept before New so the check after Open can show that reopening
        ' leaves it unchanged.
        Dim versionCode = w.TextBox11.Text
        ' File > New shows one dialog, answered with OK, before the fields are cleared.
        Answer(Reply("OK"))
        w.NewToolStripMenuItem.PerformClick()
        Check(w.TextBox1.Text = "" AndAlso w.TextBox2.Text = "" AndAlso w.TextBox10.Text = "", "fields cleared")
        w.web.PerformClick()
        ' Every choice set from here to the Open differs from the saved one, so each check after
        ' Open proves its value came from the file.
        w.RadioButton1.PerformClick()
        w.portrait.PerformClick()
        w.exitmode2.PerformClick()
        w.defaultcache.PerformClick()
        w.RadioButton4.PerformClick()
        w.RadioButton9.PerformClick()
        w.duration.Text = "1500"
        w.ComboBox3.SelectedIndex = 0
        w.titlecheck.Checked = False
        w.selectcheck.Checked = True
        w.flashcheck.Checked = False
        w.cachecheck.Checked = True
        Answer(Reply("Open", project))
        w.OpenToolStripMenuItem.PerformClick()
        Check(w.local.Checked AndAlso w.TextBox1.Text = site AndAlso w.TextBox2.Text = "Round Trip" AndAlso w.RadioButton3.Checked, "type, folder, title, page")
        Check(w.landscape.Checked AndAlso w.exitmode0.Checked AndAlso w.highcache.Checked AndAlso w.RadioButton5.Checked, "orientation, exit, cache, splash")
        Check(w.RadioButton7.Checked AndAlso w.TextBox10.Text = errorPage AndAlso w.duration.Text = "2500" AndAlso w.ComboBox3.SelectedIndex = 3, "error page, duration, wheel location")
        Check(w.titlecheck.Checked AndAlso Not w.selectcheck.Checked AndAlso w.flashcheck.Checked AndAlso Not w.cachecheck.Checked, "extras")
        Check(My.Settings.AdID = "ca-app-pub-1/2" AndAlso My.Settings.Inter_ID = "ca-app-pub-1/3" AndAlso w.TextBox11.Text = versionCode, "ad IDs, version code kept")
        ' Puts back the web source and the RadioButton9 and RadioButton4 choices that the reopened
        ' project replaced.
        w.web.PerformClick()
        w.RadioButton9.PerformClick()
        w.RadioButton4.PerformClick()
    End Sub

    ''' <summary>The About dialog, and the menus that hand a web page to Process.Start.</summary>
    Sub DialogsAndWebPages()
        Dim w = Website2apk
        ' About is closed with its OK button; only its title is recorded, because it is not a
        ' message box.
        Answer(Reply("OK"))
        w.AboutToolStripMenuItem1.PerformClick()
        Check(Dialogs.SequenceEqual({"About Website 2 APK Builder"}), "About opened")
        For Each item As ToolStripItem In {w.InstructionsToolStripMenuItem, w.OnlineHelpToolStripMenuItem, w.OnlineHelpToolStripMenuItem1,
            w.WriteToUsToolStripMenuItem, w.ReportAnIssueToolStripMenuItem, w.CheckForUpdatesToolStripMenuItem1, w.BuyProToolStripMenuItem}
            ' Each click must throw a Win32Exception whose stack passes through Process.Start. If
            ' the click returns normally, the plain Exception thrown next is not caught here, and
            ' the test fails.
            Try
                item.PerformClick()
                Throw New Exception(item.Text & " started a browser")
            Catch ex As ComponentModel.Win32Exception
                Check(ex.StackTrace.Contains("Process.Start"), item.Text & " reached Process.Start")
            End Try
        Next
    End Sub
End Module
