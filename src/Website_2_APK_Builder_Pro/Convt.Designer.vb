Namespace Website_2_APK_Builder_Pro
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Convt
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
    Me.cancel = New System.Windows.Forms.Button()
    Me.SuspendLayout()
    '
    'Label1
    '
    Me.Label1.Location = New System.Drawing.Point(12, 12)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(296, 20)
    Me.Label1.Text = "Copying your files..."
    '
    'ProgressBar1
    '
    Me.ProgressBar1.Location = New System.Drawing.Point(12, 40)
    Me.ProgressBar1.Name = "ProgressBar1"
    Me.ProgressBar1.Size = New System.Drawing.Size(296, 23)
    '
    'cancel
    '
    Me.cancel.Location = New System.Drawing.Point(233, 75)
    Me.cancel.Name = "cancel"
    Me.cancel.Size = New System.Drawing.Size(75, 23)
    Me.cancel.Text = "Cancel"
    Me.cancel.UseVisualStyleBackColor = True
    '
    'Convt
    '
    Me.ClientSize = New System.Drawing.Size(320, 110)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.ProgressBar1)
    Me.Controls.Add(Me.cancel)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.MaximizeBox = False
    Me.Name = "Convt"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Building"
    Me.ResumeLayout(False)

End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents cancel As System.Windows.Forms.Button
End Class
End Namespace
