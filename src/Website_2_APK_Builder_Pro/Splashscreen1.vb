Namespace Website_2_APK_Builder_Pro
Public NotInheritable Class Splashscreen1
    ''' <summary>
    ''' The start form. A key that Register stored is checked with the licence server again before
    ''' the main form loads: accepted, the copy is activated; refused, deactivate removes it. The main
    ''' form's Load then hides this form, and its FormClosing closes it, which ends the program.
    ''' </summary>
    Private Sub Splashscreen1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim key As Object = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\software\Ixdalin", "Key", Nothing)
        If key IsNot Nothing Then
            If Register.CheckKey(key) Then
                Website2apk.activate()
            Else
                Website2apk.deactivate()
            End If
        End If
        Website2apk.Show()
    End Sub
End Class
End Namespace
