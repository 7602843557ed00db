Imports System.IO

''' <summary>
''' Drives Build &gt; Test from the main window and inspects the APK it writes. BuildTest presses
''' the menu, waits for the Convt report and returns the path. Then zipalign, the zip entry names
''' and an apktool decode check alignment, signing and content. The tests share the window's fields,
''' so each one sets the address and the title before building. The local-folder test switches back
''' to a web address when it ends.
''' </summary>
Module BuildTests
    ''' <summary>Build > Test of a web address, twice in a row: a signed, aligned APK each time.</summary>
    Sub WebUrlBuildsSignedAlignedApk()
        Website2apk.web.PerformClick()
        Website2apk.TextBox2.Text = "Demo App"
        ' Each of the two rounds uses a fresh output folder, so the second round shows that a
        ' repeat build from the same window still writes one complete APK.
        For Each round In {1, 2}
            Website2apk.TextBox1.Text = "http://example.org/app"
            Dim output = NewFolder()
            Dim apk = BuildTest(output)
            ' Single throws when the folder holds zero files or more than one, so a leftover file
            ' also fails the round.
            Check(Directory.GetFiles(output).Single() = apk, "Demo App.apk in the output folder, round " & round)
            ' With -c 4, zipalign only checks the file and exits with zero only when the entries
            ' are 4-byte aligned.
            Check(RunTool("zipalign", "-c 4 """ & apk & """") = 0, "aligned")
            Check(EntryNames(apk).Any(Function(n) n.StartsWith("META-INF/") AndAlso n.EndsWith(".RSA")), "signed")
            Dim app = Decode(apk)
            Check(Read(app, "AndroidManifest.xml").Contains("package=""com.ixdalin.website2apk"""), "package name")
            Check(Read(app, "res/values/strings.xml").Contains("<string name=""app_name"">Demo App</string>"), "app name")
            Check(Read(app, "smali/com/ixdalin/website2apk/MainActivity.smali").Contains("""http://example.org/app"""), "address in smali")
            Check(Read(app, "AndroidManifest.xml").Contains("android:screenOrientation=""user"""), "auto-rotate")
            ' When no splash image is chosen, the built splash must equal the bundled back
            ' resource byte for byte.
            Check(File.ReadAllBytes(Path.Combine(app, "res/drawable/splash.png")).SequenceEqual(My.Resources.back), "default splash")
        Next
    End Sub

    ''' <summary>A local HTML folder: its files and the built-in 404r.html land in the assets.</summary>
    Sub LocalFolderBuildsApkWithItsFiles()
        Dim site = NewFolder("index.html", "about.html")
        Website2apk.local.PerformClick()
        ChooseFolder(Website2apk.Button1, Website2apk.FolderBrowserDialog1, site)
        Check(Website2apk.TextBox1.Text = site, "folder chosen")
        Dim names = EntryNames(BuildTest(NewFolder()))
        For Each name In {"assets/index.html", "assets/about.html", "assets/404r.html"}
            Check(names.Contains(name), name & " in the APK")
        Next
        Website2apk.web.PerformClick()
    End Sub

    ''' <summary>No title: the build says so and makes nothing.</summary>
    Sub EmptyTitleIsRefused()
        Website2apk.TextBox1.Text = "http://example.org/app"
        Website2apk.TextBox2.Text = ""
        Dim output = NewFolder()
        ' The output folder is picked here by hand because BuildTest, which normally picks it,
        ' would wait for a report that a refused build never shows.
        ChooseFolder(Website2apk.Button3, Website2apk.FolderBrowserDialog2, output)
        Answer(Reply("OK"))
        Website2apk.TestToolStripMenuItem.PerformClick()
        Check(Messages.SequenceEqual({"Specify Application Title"}), "the title asked for")
        ' An empty output folder shows that nothing was built, and Enabled shows that the main
        ' window was not left locked.
        Check(Directory.GetFiles(output).Length = 0 AndAlso Website2apk.Enabled, "no APK")
    End Sub
End Module
