Namespace Website_2_APK_Builder_Pro
Public NotInheritable Class admob
    ''' <summary>
    ''' Fields are filled even though they start disabled, since Disable is checked by default; the
    ''' radio choice is not restored.
    ''' </summary>
    Private Sub admob_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AdMob_ID.Text = My.Settings.AdID
        Admob_Interstitial_ID.Text = My.Settings.Inter_ID
        admob_inter_refresh.Text = My.Settings.Inter_Refresh
    End Sub

    ''' <summary>
    ''' Only the IDs and interval are persisted; the on/off choice goes to Admob_Banner and
    ''' ADMOB_Interstitial, not My.Settings.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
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
        Admob_Banner = True
    End Sub

    Private Sub enable2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enable2.CheckedChanged
        Admob_Interstitial_ID.Enabled = True
        admob_inter_refresh.Enabled = True
        ADMOB_Interstitial = True
    End Sub

    Private Sub disable2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles disable2.CheckedChanged
        Admob_Interstitial_ID.Enabled = False
        admob_inter_refresh.Enabled = False
        ADMOB_Interstitial = False
    End Sub

    Private Sub disable1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles disable1.CheckedChanged
        AdMob_ID.Enabled = False
        Admob_Banner = False
    End Sub

    Private Sub admob_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    End Sub
End Class
End Namespace
