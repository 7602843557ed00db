Namespace Website_2_APK_Builder_Pro
Public NotInheritable Class Register
    ''' <summary>
    ''' Asks the licence server that My.Settings.LicenceServer names about the key. Only its answer
    ''' "VALID" accepts the key; any other answer, or none, refuses it.
    ''' </summary>
    Shared Function CheckKey(ByVal key As String) As Boolean
        Try
            Using client As New System.Net.WebClient()
                Return client.DownloadString(My.Settings.LicenceServer & "?key=" & Uri.EscapeDataString(key)).Trim() = "VALID"
            End Using
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Only an accepted key is stored under HKCU software\Ixdalin, where the start checks it again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If CheckKey(TextBox1.Text) Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\software\Ixdalin", "Key", TextBox1.Text)
            Website2apk.activate()
            MsgBox("Activated Successfully!", , "Website 2 APK Builder")
            Me.Close()
        Else
            MsgBox("Invalid Activation Key!", , "Website 2 APK Builder")
        End If
    End Sub
End Class
End Namespace
