' Checks the form's inputs, then turns a prepared app template folder under desktop into the
' user's app by editing its files in place and copying assets into it. Validation reports only the
' first empty required field and builds nothing. After the user confirms, old output is cleared,
' the working directory is set, and a fixed series of edits runs: smali package paths, string,
' bool, integer and style resources, then the manifest's package, orientation and permissions,
' then the icon, web content or start URL, package folder renames, loading wheel, splash and error
' page. Each edit reads a whole file, replaces literal placeholder text and writes it back, so
' every step sees the earlier ones. The progression field is set only after the last step;
' ResourceText escapes user text placed into string resources.
Imports System.Drawing.Drawing2D
Imports System.Security.Cryptography
Imports System.Text
Imports System.Windows
Imports System.Windows.Forms
Imports System.Xml

Namespace Website_2_APK_Builder_Pro
Partial Public NotInheritable Class website2apk
    Inherits Form

    ''' <summary>
    ''' Results leave through the edited template files and the progression field. Nothing is
    ''' assigned to the function's own return value. Any unguarded file error stops the build before
    ''' progression is set.
    ''' </summary>
    Private Function RewriteTemplate() As Object
        ' Required fields are checked in a fixed order. Only the first empty one gets a message
        ' and focus, and the method then ends without touching any file.
        If TextBox1.Text = "" Then
            ' The message depends on the source mode: a local folder path or a web URL, both held
            ' in TextBox1.
            If local.Checked = True Then
                MsgBox("Specify Path to HTML Directoy!")
                Button1.Focus()
            Else
                MsgBox("Specify Web URL!")
                TextBox1.Focus()
            End If
        ElseIf TextBox2.Text = "" Then
            MsgBox("Specify Application Title")
            TextBox2.Focus()
        ElseIf TextBox3.Text = "" Then
            MsgBox("Specify Path to your output App")
            Button3.Focus()
        ElseIf TextBox5.Text = "" Then
            MsgBox("Package Name Cannot be Empty")
            TextBox5.Focus()
        ElseIf TextBox6.Text = "" Then
            MsgBox("Package Name Cannot be Empty")
            TextBox6.Focus()
        ElseIf TextBox7.Text = "" Then
            MsgBox("Package Name Cannot be Empty")
            TextBox7.Focus()
        ElseIf TextBox9.Text = "" Then
            MsgBox("App Version Cannot be Empty")
            TextBox9.Focus()
        ElseIf TextBox11.Text = "" Then
            MsgBox("Version Code Cannot be Empty")
            TextBox11.Focus()
        ElseIf RadioButton7.Checked = True And TextBox10.Text = "" Then
            MsgBox("Select Custom Error Page")
            Button7.Focus()
        ElseIf RadioButton6.Checked = True And TextBox4.Text = "" Then
            MsgBox("Select your custom Splash screen")
            Button5.Focus()
        Else

            ' ChosenPermissions always ends up with exactly eight entries, one per permission box
            ' from index 1 to 8. A checked box adds its index as text and an unchecked one adds "",
            ' so each position matches its box. PermissionBoxes and PermissionLines must both hold
            ' indices 1 to 8.
            ChosenPermissions.Clear()
            ' PermissionText is built from the PermissionLines entries of the checked boxes, each
            ' followed by a line break. It is built even if the user then cancels.
            PermissionBuilder.Clear()
            Dim a = 1
            Do While a <= 8
                ' Example: with boxes 2 and 5 checked, PermissionText is PermissionLines(2) and
                ' PermissionLines(5) on separate lines.
                If PermissionBoxes(a).checked = True Then
                    PermissionBuilder.AppendLine(PermissionLines(a))
                    ChosenPermissions.Add(a.ToString)
                Else
                    ChosenPermissions.Add("")
                End If
                a = a + 1
            Loop
            PermissionText = PermissionBuilder.ToString

            ' Cancel leaves the template untouched. Only OK runs the build.
            If MsgBox("Be Patient if Website2APK becomes Non-Responsive for a while" + vbNewLine + "Press OK to Start Building your App", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                Try
                    ' Errors while deleting the old assets and res folders are swallowed, so a
                    ' locked folder does not stop the build.
                    If My.Computer.FileSystem.DirectoryExists(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\assets")) = True Then

                        IO.Directory.Delete(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\assets"), True)

                    End If
                    If My.Computer.FileSystem.DirectoryExists(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\res")) = True Then

                        IO.Directory.Delete(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\res"), True)

                    End If
                Catch
                End Try
                ' Later steps use relative paths such as "data/res/drawable/wheel.png". They
                ' resolve against this directory, so this call must come first.
                IO.Directory.SetCurrentDirectory(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro"))
                Convt.Text = "Copying your files..."
                Convt.Show()
                Convt.Focus()
                ' The form is disabled and the Convt window is shown while the files are
                ' rewritten. Nothing in this method enables the form again.
                Me.Enabled = False
                Try

                    ' Old build outputs are removed, and any error is ignored.
                    IO.File.Delete(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data.apk"))
                    IO.File.Delete(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\apkbuild.apk"))
                    IO.File.Delete(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\apkbuild2.apk"))

                Catch

                End Try
                ' Slash form of the package for smali references. For example, "org", "example"
                ' and "app" give "org/example/app".
                Dim smaliPackage As String = TextBox5.Text + "/" + TextBox6.Text + "/" + TextBox7.Text
                ' GetFiles lists only the files directly in this folder, not its subfolders. The
                ' folder is still at its template path here, because the renames come later.
                Dim d As New IO.DirectoryInfo(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\smali\com\tortefen\yourwebapp"))
                Dim theFiles As IO.FileInfo() = d.GetFiles
                Dim f As IO.FileInfo
                Dim d1 As Integer = 0
                Do While d1 < theFiles.Length
                    f = theFiles(d1)
                    ' Every occurrence of the template package path in each file is replaced. The
                    ' file is written back with the system default encoding.
                    My.Computer.FileSystem.WriteAllText(f.FullName, (My.Computer.FileSystem.ReadAllText(f.FullName)).Replace("com/tortefen/yourwebapp", smaliPackage), False, System.Text.Encoding.Default)
                    d1 = d1 + 1
                Loop
                ' The tagline and app title are escaped by ResourceText before they replace their
                ' placeholders. String.Replace changes every occurrence and leaves the file as it
                ' was when the placeholder is absent.
                My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("tagline", ResourceText(TextBox8.Text)), False)
                My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("YourAppName", ResourceText(TextBox2.Text)), False)
                ' Every "1.0" in apktool.yml becomes the version name. For example, with "2.3" the
                ' line versionName '1.0' reads '2.3'.
                My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\apktool.yml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\apktool.yml"))).Replace("1.0", TextBox9.Text), False, System.Text.Encoding.Default)
                ' The version code is matched with its key and quotes. For example, with "7" the
                ' result is versionCode: '7'.
                My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\apktool.yml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\apktool.yml"))).Replace("versionCode: '1'", "versionCode: '" + TextBox11.Text + "'"), False, System.Text.Encoding.Default)

                ' Ads are touched only when RadioButton15 is set. Inside that, the banner depends
                ' on Admob_Banner and the interstitial on ADMOB_Interstitial, each on its own. The
                ' saved ad unit ids and the refresh value come from My.Settings and are inserted as
                ' plain text.
                If RadioButton15.Checked = True Then
                    If Admob_Banner = True Then
                        ' The placeholder banner unit id in strings.xml is swapped for the saved
                        ' AdID.
                        My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("ca-app-pub-3940256099942544/6300978111", My.Settings.AdID), False)
                        My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"))).Replace("<bool name=""admob_banner_enable"">false</bool>", "<bool name=""admob_banner_enable"">true</bool>"), False)
                        ' Every "gone" in activity_main.xml becomes "visible", so the banner view
                        ' is shown.
                        My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\layout\activity_main.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\layout\activity_main.xml"))).Replace("gone", "visible"), False)
                    End If

                    If ADMOB_Interstitial = True Then
                        My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"))).Replace("<bool name=""admob_interstitial_enable"">false</bool>", "<bool name=""admob_interstitial_enable"">true</bool>"), False)
                        ' The placeholder interstitial unit id is swapped for the saved Inter_ID.
                        My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("ca-app-pub-3940256099942544/1033173712", My.Settings.Inter_ID), False)
                        ' The 30000 default interval is replaced by the saved Inter_Refresh value.
                        My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\integers.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\integers.xml"))).Replace("<integer name=""adinterval"">30000</integer>", "<integer name=""adinterval"">" + My.Settings.Inter_Refresh + "</integer>"), False)
                    End If
                End If

                ' Dotted form of the package for the manifest. For example, the same parts give
                ' "org.example.app".
                My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\AndroidManifest.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\AndroidManifest.xml"))).Replace("com.tortefen.yourwebapp", TextBox5.Text + "." + TextBox6.Text + "." + TextBox7.Text), False, System.Text.Encoding.Default)
                ' Cache mode: nocache gives NoCache, highcache gives HighCache, and with neither
                ' checked the template's DefaultCache stays.
                If nocache.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("<string name=""CacheMode"">DefaultCache</string>", "<string name=""CacheMode"">NoCache</string>"), False)
                ElseIf highcache.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("<string name=""CacheMode"">DefaultCache</string>", "<string name=""CacheMode"">HighCache</string>"), False)
                End If

                ' Each checked option below flips one bool in bools.xml from its template value.
                ' If the exact element text is not found, the file stays as it was.
                If cachecheck.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"))).Replace("<bool name=""CacheEnabled"">false</bool>", "<bool name=""CacheEnabled"">true</bool>"), False)
                End If
                If longclickcheck.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"))).Replace("<bool name=""LongClick"">false</bool>", "<bool name=""LongClick"">true</bool>"), False)
                End If
                If flashcheck.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"))).Replace("<bool name=""PluginState"">false</bool>", "<bool name=""PluginState"">true</bool>"), False)
                End If
                If formdatacheck.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"))).Replace("<bool name=""SaveFormData"">false</bool>", "<bool name=""SaveFormData"">true</bool>"), False)
                End If
                If scrollcheck.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"))).Replace("<bool name=""ScrollBars"">false</bool>", "<bool name=""ScrollBars"">true</bool>"), False)
                End If
                ' TextSelection is the reverse case: its template value is true, and a checked box
                ' turns it off.
                If selectcheck.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"))).Replace("<bool name=""TextSelection"">true</bool>", "<bool name=""TextSelection"">false</bool>"), False)
                End If
                If wideviewcheck.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"))).Replace("<bool name=""WideView"">false</bool>", "<bool name=""WideView"">true</bool>"), False)
                End If
                If zoomcheck.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"))).Replace("<bool name=""Zoom"">false</bool>", "<bool name=""Zoom"">true</bool>"), False)
                End If
                If overviewmodecheck.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"))).Replace("<bool name=""OverView"">false</bool>", "<bool name=""OverView"">true</bool>"), False)
                End If
                If extlinkcheck.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"))).Replace("<bool name=""extlink"">false</bool>", "<bool name=""extlink"">true</bool>"), False)
                End If
                If confexitcheck.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"))).Replace("<bool name=""confexit"">false</bool>", "<bool name=""confexit"">true</bool>"), False)
                End If
                ' The share title reuses the escaped app title, and the share text comes from the
                ' sharetext box.
                My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("sharetitle", ResourceText(TextBox2.Text)), False)
                My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("sharetextval", ResourceText(sharetext.Text)), False)


                ' dblexit starts as true in the template. Only exitmode0 turns it off.
                If exitmode0.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"))).Replace("<bool name=""dblexit"">true</bool>", "<bool name=""dblexit"">false</bool>"), False)
                End If
                ' fullscreen turns fullscr from false to true.
                If fullscreen.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\bools.xml"))).Replace("<bool name=""fullscr"">false</bool>", "<bool name=""fullscr"">true</bool>"), False)
                End If
                If titlecheck.Checked = True Then
                    ' With titlecheck set, every "NoTitleBar" in styles.xml becomes "Light".
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\styles.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\styles.xml"))).Replace("NoTitleBar", "Light"), False)
                End If
                ' Every "portrait" in the manifest becomes "landscape" or "user". With neither
                ' option checked, it stays portrait.
                If landscape.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\AndroidManifest.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\AndroidManifest.xml"))).Replace("portrait", "landscape"), False, System.Text.Encoding.Default)
                ElseIf autorotate.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\AndroidManifest.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\AndroidManifest.xml"))).Replace("portrait", "user"), False, System.Text.Encoding.Default)
                End If

                ' ComboBox3 sets three position strings to true. Index 1 sets start, top and left;
                ' 2 sets end, top and right; 3 sets start, left and bottom; 4 sets bottom, right
                ' and end. Any other index, including -1 when nothing is selected, sets only
                ' centre. The search text ends at "</string" without ">", so only that prefix of
                ' the closing tag has to match.
                If ComboBox3.SelectedIndex = 1 Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("<string name=""start"">false</string", "<string name=""start"">true</string"), False)
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("<string name=""top"">false</string", "<string name=""top"">true</string"), False)
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("<string name=""left"">false</string", "<string name=""left"">true</string"), False)
                ElseIf ComboBox3.SelectedIndex = 2 Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("<string name=""end"">false</string", "<string name=""end"">true</string"), False)
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("<string name=""top"">false</string", "<string name=""top"">true</string"), False)
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("<string name=""right"">false</string", "<string name=""right"">true</string"), False)
                ElseIf ComboBox3.SelectedIndex = 3 Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("<string name=""start"">false</string", "<string name=""start"">true</string"), False)
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("<string name=""left"">false</string", "<string name=""left"">true</string"), False)
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("<string name=""bottom"">false</string", "<string name=""bottom"">true</string"), False)
                ElseIf ComboBox3.SelectedIndex = 4 Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("<string name=""bottom"">false</string", "<string name=""bottom"">true</string"), False)
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("<string name=""right"">false</string", "<string name=""right"">true</string"), False)
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("<string name=""end"">false</string", "<string name=""end"">true</string"), False)
                Else
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\strings.xml"))).Replace("<string name=""centre"">false</string", "<string name=""centre"">true</string"), False)
                End If
                ' Every "2000" in integers.xml becomes the duration text. For example, "3500"
                ' replaces each one, and no numeric check is made here.
                My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\integers.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\values\integers.xml"))).Replace("2000", duration.Text), False, System.Text.Encoding.Default)

                ' With at least one box checked, the template's single network-state permission
                ' line is replaced by the chosen lines. With none checked, that line stays.
                If PermissionText <> "" Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\AndroidManifest.xml"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\AndroidManifest.xml"))).Replace("<uses-permission android:name=""android.permission.ACCESS_NETWORK_STATE""/>", PermissionText), False, System.Text.Encoding.Default)
                End If

                ' The launcher icon is overwritten only when PictureBox2 was loaded from a file
                ' path.
                If PictureBox2.ImageLocation <> "" Then
                    My.Computer.FileSystem.CopyFile(PictureBox2.ImageLocation, IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\drawable\ic_launcher.png"), True)
                End If


                ' Local mode copies the user's folder into assets and overwrites any existing
                ' files. The built-in 404 page is written after the copy, so it replaces a
                ' 404r.html of the user's.
                If local.Checked = True Then
                    My.Computer.FileSystem.CopyDirectory(TextBox1.Text, IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\assets"), True)
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\assets\404r.html"), My.Resources._404r, False)

                    ' RadioButton3 replaces index.html with the built-in page, even when the
                    ' copied folder had its own.
                    If RadioButton3.Checked = True Then
                        My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\assets\index.html"), My.Resources.indexhtm, False)
                    End If
                Else
                    If TextBox1.Text.StartsWith("http://") Then
                        TextBox1.Text = TextBox1.Text.Remove(0, 7)
                        http.Checked = True
                    ElseIf TextBox1.Text.StartsWith("https://") Then
                        TextBox1.Text = TextBox1.Text.Remove(0, 8)
                        https.Checked = True
                    End If
                    If http.Checked = True Then
                        ' MainActivity.smali is still at its template path here, so this edit must
                        ' come before the folder renames. Its default asset URL becomes the web
                        ' address.
                        My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\smali\com\tortefen\yourwebapp\MainActivity.smali"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\smali\com\tortefen\yourwebapp\MainActivity.smali"))).Replace("file:///android_asset/index.html", "http://" + TextBox1.Text), False, System.Text.Encoding.Default)
                    Else
                        My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\smali\com\tortefen\yourwebapp\MainActivity.smali"), (My.Computer.FileSystem.ReadAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\smali\com\tortefen\yourwebapp\MainActivity.smali"))).Replace("file:///android_asset/index.html", "https://" + TextBox1.Text), False, System.Text.Encoding.Default)
                    End If
                End If
                Try
                    ' The folders are renamed from the innermost outward, so each parent path is
                    ' still valid when it is renamed. For example, org.example.app gives
                    ' data\smali\org\example\app. Failures are swallowed.
                    My.Computer.FileSystem.RenameDirectory(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\smali\com\tortefen\yourwebapp"), TextBox7.Text)
                    My.Computer.FileSystem.RenameDirectory(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\smali\com\tortefen"), TextBox6.Text)
                    My.Computer.FileSystem.RenameDirectory(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\smali\com"), TextBox5.Text)
                Catch
                End Try
                ' These paths are relative to the directory set earlier. Any error here only shows
                ' its message, and the build goes on.
                Try
                    ' With PresetWheel set, ComboBox1 indices 0 to 6 each pick a built-in image and any
                    ' other index writes nothing. Otherwise the old file is deleted before the
                    ' user's file is copied, because that copy does not overwrite.
                    If PresetWheel = True Then
                        If ComboBox1.SelectedIndex = 0 Then
                            wheelbox.Image = My.Resources.wheel2
                            My.Resources.wheel2.Save("data/res/drawable/wheel.png")
                        ElseIf ComboBox1.SelectedIndex = 1 Then
                            wheelbox.Image = My.Resources.wheel
                            My.Resources.wheel.Save("data/res/drawable/wheel.png")
                        ElseIf ComboBox1.SelectedIndex = 2 Then
                            wheelbox.Image = My.Resources.wheel5
                            My.Resources.wheel5.Save("data/res/drawable/wheel.png")
                        ElseIf ComboBox1.SelectedIndex = 3 Then
                            wheelbox.Image = My.Resources.wheel4
                            My.Resources.wheel4.Save("data/res/drawable/wheel.png")
                        ElseIf ComboBox1.SelectedIndex = 4 Then
                            wheelbox.Image = My.Resources.wheel6
                            My.Resources.wheel6.Save("data/res/drawable/wheel.png")
                        ElseIf ComboBox1.SelectedIndex = 5 Then
                            wheelbox.Image = My.Resources.wheel7
                            My.Resources.wheel7.Save("data/res/drawable/wheel.png")
                        ElseIf ComboBox1.SelectedIndex = 6 Then
                            wheelbox.Image = My.Resources.wheel8
                            My.Resources.wheel8.Save("data/res/drawable/wheel.png")
                        End If
                    Else
                        ' DeleteFile raises an error when wheel.png is absent. The copy is then
                        ' skipped, and only the message is shown.
                        My.Computer.FileSystem.DeleteFile("data\res\drawable\wheel.png")
                        My.Computer.FileSystem.CopyFile(wheelchoose.FileName, "data\res\drawable\wheel.png")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                ' Splash image: RadioButton6 copies the user's file, RadioButton4 and RadioButton5
                ' write built-in images, and with none of them the template image stays.
                If RadioButton6.Checked = True Then
                    My.Computer.FileSystem.CopyFile(TextBox4.Text, IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\drawable\splash.png"), True)
                ElseIf RadioButton4.Checked = True Then
                    My.Computer.FileSystem.WriteAllBytes(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\drawable\splash.png"), My.Resources.back, False)
                ElseIf RadioButton5.Checked = True Then
                    My.Computer.FileSystem.WriteAllBytes(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\res\drawable\splash.png"), My.Resources.white, False)
                End If
                ' RadioButton7 copies the user's error page over any 404r.html written above.
                ' RadioButton9 writes the built-in one, and with neither the current file stays.
                If RadioButton7.Checked = True Then
                    My.Computer.FileSystem.CopyFile(TextBox10.Text, IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\assets\404r.html"), True)
                ElseIf RadioButton9.Checked = True Then
                    My.Computer.FileSystem.WriteAllText(IO.Path.Combine(desktop, "Ixdalin\Website 2 APK Builder Pro\data\assets\404r.html"), My.Resources._404r, False)
                End If
                ' Reached only when every unguarded step above finished without an error. This
                ' flag is the only completion signal.
                progression = True
            End If
        End If
    End Function
    ''' <summary>
    ''' Text as an Android string resource holds it: "Bob's & Co" gives Bob\'s &amp; Co.
    ''' </summary>
    Private Function ResourceText(text As String) As String
        ' The backslash is doubled first, so the backslashes added for quotes are not doubled
        ' again. For example, a\'b becomes a\\\'b.
        Return text.Replace("\", "\\").Replace("&", "&amp;").Replace("<", "&lt;").Replace("'", "\'").Replace("""", "\""")
    End Function
End Class
End Namespace
