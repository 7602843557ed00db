Namespace Website_2_APK_Builder_Pro
Public NotInheritable Class admob
    ''' <summary>
    ''' Fields are filled even though they start disabled, since Disable is checked by default; the
    ''' radio choice is restored from Admob_Banner and ADMOB_Interstitial.
    ''' </summary>
    Private Sub admob_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AdMob_ID.Text = My.Settings.AdID
        Admob_Interstitial_ID.Text = My.Settings.Inter_ID
        admob_inter_refresh.Text = My.Settings.Inter_Refresh
        If Admob_Banner Then enable1.Checked = True Else disable1.Checked = True
        If ADMOB_Interstitial Then enable2.Checked = True Else disable2.Checked = True
    End Sub

    ''' <summary>
    ''' Only the IDs and interval are persisted; the on/off choice goes to Admob_Banner and
    ''' ADMOB_Interstitial, not My.Settings. Cancel leaves both as they were.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Admob_Banner = enable1.Checked
        ADMOB_Interstitial = enable2.Checked
        My.Settings.AdID = AdMob_ID.Text
        My.Settings.Inter_ID = Admob_Interstitial_ID.Text
        My.Settings.Inter_Refresh = admob_inter_refresh.Text
        My.Settings.Save()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every way out (Save, Cancel, title bar), so the main window is enabled again however
    ''' the dialog ends.
    ''' </summary>
    Private Sub admob_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Website2apk.Enabled = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub enable1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enable1.CheckedChanged
        AdMob_ID.Enabled = True
    End Sub

    Private Sub enable2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enable2.CheckedChanged
        Admob_Interstitial_ID.Enabled = True
        admob_inter_refresh.Enabled = True
    End Sub

    Private Sub disable2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles disable2.CheckedChanged
        Admob_Interstitial_ID.Enabled = False
        admob_inter_refresh.Enabled = False
    End Sub

    Private Sub disable1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles disable1.CheckedChanged
        AdMob_ID.Enabled = False
    End Sub

    Private Sub admob_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    End Sub
End Class
End Namespace
