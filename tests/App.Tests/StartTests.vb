Imports System.IO

Module StartTests
    ''' <summary>
    ''' The start: the main window with all its controls, the work folder filled, the desktop as the
    ''' output folder.
    ''' </summary>
    Sub StartOpensMainWindow()
        WaitFor(Function() Website2apk.Visible, "main window shown")
        Check(Website2apk.Text.EndsWith("(Unregistered)"), "unregistered title, got " & Website2apk.Text)
        Check(Not Splashscreen1.Visible, "start form hidden")
        Check(Website2apk.MenuStrip1.Items.Count = 7 AndAlso Website2apk.TextBox2.Visible AndAlso Website2apk.GroupBox13.Controls.Count = 13, "controls laid out")
        For Each name In {"7za.exe", "zipalign.exe", "signapk.jar", "testkey.pk8", "testkey.x509.pem", "data.7z", "data2.7z"}
            Check(File.Exists(Path.Combine(WorkFolder, name)), name & " in the work folder")
        Next
        WaitFor(Function() File.Exists(Path.Combine(WorkFolder, "data", "AndroidManifest.xml")), "data/ unpacked")
        Check(File.ReadAllBytes(Path.Combine(WorkFolder, "testkey.pk8")).SequenceEqual(My.Resources.testkey), "test key written")
        Answer(Reply("Cancel"))
        Website2apk.Button3.PerformClick()
        Check(Website2apk.TextBox3.Text = desktop, "output folder still the desktop after a cancelled choice")
    End Sub

    ''' <summary>A key stored before the start is refused by the licence server and removed.</summary>
    Sub StoredKeyIsRemovedAtStart()
        Check(My.Computer.Registry.CurrentUser.OpenSubKey("software\Ixdalin") Is Nothing, "stored key removed")
        Check(A2AFint = 0, "not activated")
    End Sub
End Module
