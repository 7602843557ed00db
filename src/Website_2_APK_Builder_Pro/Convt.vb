Namespace Website_2_APK_Builder_Pro
Public NotInheritable Class Convt
    Private Sub cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The build disables the main window; it is given back however this window ends.
    ''' </summary>
    Private Sub Convt_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Website2apk.Enabled = True
    End Sub
End Class
End Namespace
