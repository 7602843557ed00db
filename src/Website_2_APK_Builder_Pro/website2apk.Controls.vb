Namespace Website_2_APK_Builder_Pro
Partial Public NotInheritable Class website2apk
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Save writes its ImageLocation as the ProgressWheel element, and open assigns the loaded text
    ''' straight back. The wheel image path therefore lives in this picture box and not in a
    ''' separate text box.
    ''' </summary>
    Friend WithEvents wheelbox As System.Windows.Forms.PictureBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents wheelchoose As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Holds the version code, which is saved and loaded as plain text under VersionCode. Neither
    ''' save nor open checks that it is numeric.
    ''' </summary>
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Its SelectedIndex is stored as a number under WheelLocation, not as the item text. If the
    ''' items are reordered, older project files select a different entry: a saved "2" selects
    ''' whatever item is third.
    ''' </summary>
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuildToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReleaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Output directory, written and read verbatim as the OutputDir element.
    ''' </summary>
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents metadata As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' With landscape and portrait it encodes AppOrientation as Auto, Portrait or Landscape. Open
    ''' only sets Checked on the matched button and never clears the other two itself.
    ''' </summary>
    Friend WithEvents autorotate As System.Windows.Forms.RadioButton
    Friend WithEvents landscape As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents portrait As System.Windows.Forms.RadioButton
    Friend WithEvents appinfo As System.Windows.Forms.GroupBox
    Friend WithEvents adbox As System.Windows.Forms.GroupBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents playbox As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Splash duration text, saved as SplashDuration and loaded back unparsed, so any text
    ''' round-trips unchanged.
    ''' </summary>
    Friend WithEvents duration As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' With defaultcache and nocache it encodes CacheMode. For example, a file holding "NoCache"
    ''' checks nocache on open.
    ''' </summary>
    Friend WithEvents highcache As System.Windows.Forms.RadioButton
    Friend WithEvents defaultcache As System.Windows.Forms.RadioButton
    Friend WithEvents nocache As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents BuyProToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateNowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstructionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineHelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WriteToUsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportAnIssueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Its Click handler writes the current form state to a .webapp XML project file.
    ''' </summary>
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Its Click handler reads a .webapp file and fills each control whose element name it
    ''' recognises.
    ''' </summary>
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ExitMode is stored as "True" when exitmode2 is checked and "False" otherwise. On load,
    ''' "True" checks exitmode2 and every other value checks exitmode0.
    ''' </summary>
    Friend WithEvents exitmode0 As System.Windows.Forms.RadioButton
    Friend WithEvents exitmode2 As System.Windows.Forms.RadioButton

End Class
End Namespace
