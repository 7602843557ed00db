''' <summary>
''' Exercises activation through the main window while the copy is unregistered. Queued replies
''' answer the activation dialog and its message boxes in the order they open. The checks then read
''' the recorded titles and texts, the window title, A2AFint and the current user's registry. The
''' order of the Answer arguments must therefore match the order in which the dialogs appear.
''' </summary>
Module ActivationTests
    ''' <summary>The licence server refuses a key, and an empty one: nothing is stored.</summary>
    Sub RegisterRefusesKeys()
        ' These are five replies in dialog order: type a key and press Activate, OK the refusal,
        ' press Activate with an empty key, OK that refusal, then close the form. RunTest fails
        ' the test if any reply is left unused.
        Answer(Reply("Activate", "ABCD-EFGH-1234"), Reply("OK"), Reply("Activate", ""), Reply("OK"), Reply())
        Website2apk.ActivateNowToolStripMenuItem.PerformClick()
        Check(Messages.SequenceEqual({"Invalid Activation Key!", "Invalid Activation Key!"}), "both keys refused")
        Check(Website2apk.Text.EndsWith("(Unregistered)") AndAlso A2AFint = 0, "still unregistered")
        Check(My.Computer.Registry.CurrentUser.OpenSubKey("software\Ixdalin") Is Nothing, "nothing stored")
    End Sub

    ''' <summary>Each locked choice opens Register while the copy is not activated.</summary>
    Sub LockedChoicesOpenRegister()
        Dim w = Website2apk
        Dim locked As New List(Of Action)
        For Each control As Control In {w.TextBox6, w.TextBox7, w.TextBox8, w.TextBox9, w.TextBox11, w.PictureBox3, w.PictureBox4, w.PictureBox5,
            w.PictureBox6, w.PictureBox7, w.PictureBox8, w.PictureBox9, w.PictureBox10, w.PictureBox11, w.PictureBox12}
            ' VB gives each For Each pass a fresh control variable, so each lambda clicks its own
            ' control rather than the last one.
            locked.Add(Sub() Click(control))
        Next
        locked.AddRange({Sub() w.Button6.PerformClick(), Sub() w.RadioButton15.PerformClick(),
            Sub() w.ActivateNowToolStripMenuItem.PerformClick(), Sub() w.ReleaseToolStripMenuItem.PerformClick()})
        For Each clickIt In locked
            ' One close-only reply goes with each click. That is 19 in all: fifteen controls plus
            ' four button or menu clicks, which must equal the number of recorded dialogs.
            Answer(Reply())
            clickIt()
        Next
        Check(Dialogs.Count = locked.Count AndAlso Dialogs.All(Function(title) title = "Activate Website 2 APK Builder Pro"), "Register each time")
        Check(w.RadioButton14.Checked AndAlso Not w.Button9.Enabled, "ads back to Disable")
        Check(Not Application.OpenForms.OfType(Of Convt).Any(), "Release built nothing")
        Click(w.PictureBox4, "OnMouseEnter")
        Check(w.PictureBox4.SizeMode = PictureBoxSizeMode.StretchImage, "badge hover")
        Click(w.PictureBox4, "OnMouseLeave")
        Check(w.PictureBox4.SizeMode = PictureBoxSizeMode.Zoom, "badge leave")
    End Sub
End Module
