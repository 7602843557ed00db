Namespace Website_2_APK_Builder_Pro
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Resol
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.SuspendLayout()
    '
    'Resol
    '
    Me.ClientSize = New System.Drawing.Size(320, 100)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "Resol"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Manage Resolutions"
    Me.ResumeLayout(False)

End Sub
End Class
End Namespace
