' Saves the builder form's settings to an XML project file with the .webapp extension, loads such
' a file back into the form, and handles a few menu actions. Saving reads the controls in a fixed
' order and writes one element per setting under a Config root, grouped into MetaData, RuntimeInfo
' and two sections both named AdMob. Loading streams the file and matches each element by name
' alone, so nesting and order do not matter, and any element name the loader does not list is
' skipped. The element names and their fixed words, such as Default, Blank and True, are the
' contract between the two methods; changing one side means changing the other. The two AdMob IDs
' travel through My.Settings rather than through controls, so opening a project replaces those
' application settings.
Imports System.ComponentModel
Imports System.Xml

Namespace Website_2_APK_Builder_Pro
Partial Public Class website2apk
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Designer container for non-visual components; it can be Nothing, which Dispose checks before
    ''' releasing it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The local and web pair decides the Type element: save writes "Web" only when web is checked,
    ''' and load treats any other stored value as Local.
    ''' </summary>
    Friend WithEvents local As System.Windows.Forms.RadioButton
    Friend WithEvents web As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Each of the nine checkboxes here is stored as its own element holding exactly "True" or
    ''' "False", for example titlecheck as AppTitleBar and flashcheck as Flash.
    ''' </summary>
    Friend WithEvents titlecheck As System.Windows.Forms.CheckBox
    Friend WithEvents zoomcheck As System.Windows.Forms.CheckBox
    Friend WithEvents selectcheck As System.Windows.Forms.CheckBox
    Friend WithEvents scrollcheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Both file dialogs are reused across calls, so each handler sets the filter and title and
    ''' clears FileName before showing it.
    ''' </summary>
    Friend WithEvents open_project_dialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents save_project_dialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cachecheck As System.Windows.Forms.CheckBox
    Friend WithEvents formdatacheck As System.Windows.Forms.CheckBox
    Friend WithEvents longclickcheck As System.Windows.Forms.CheckBox
    Friend WithEvents wideviewcheck As System.Windows.Forms.CheckBox
    Friend WithEvents flashcheck As System.Windows.Forms.CheckBox

#Region "Save/Open Project"

    ''' <summary>
    ''' Writes the whole project in a single forward pass with XmlWriter. Elements are opened and
    ''' closed in strict pairs, so each WriteEndElement must stay matched to its WriteStartElement
    ''' when a setting is added or moved.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        save_project_dialog.Title = "Save Project"
        save_project_dialog.FilterIndex = 1
        save_project_dialog.Filter = "Website 2 APK Apps (*.webapp)|*.webapp"
        save_project_dialog.FileName = ""
        save_project_dialog.ShowDialog()
        ' The return value of ShowDialog is ignored. Cancel is detected only by an empty FileName,
        ' which holds because the name is reset to "" before the dialog opens.
        If save_project_dialog.FileName = "" Then
            Exit Sub
        End If
        ' Removes any existing file before the writer creates it, so nothing from an older project
        ' remains in the output.
        If IO.File.Exists(save_project_dialog.FileName) Then
            IO.File.Delete(save_project_dialog.FileName)
        End If
        Dim mysetting As New XmlWriterSettings
        mysetting.Indent = True
        ' The file is UTF-32. XmlTextReader in the open handler detects the encoding from the
        ' start of the file, so loading needs no matching setting.
        mysetting.Encoding = System.Text.Encoding.UTF32
        Dim writer As XmlWriter = XmlWriter.Create(save_project_dialog.FileName, mysetting)
        writer.WriteStartDocument()
        writer.WriteComment("Website 2 APK Builder App Project")
        ' Config is the single root element; every group below is nested inside it and is closed
        ' just before WriteEndDocument.
        writer.WriteStartElement("Config")
        writer.WriteStartElement("MetaData")
        writer.WriteStartElement("Type")
        If web.Checked Then
            writer.WriteString("Web")
        Else
            writer.WriteString("Local")
        End If
        writer.WriteEndElement()
        writer.WriteStartElement("AppTitle")
        writer.WriteString(TextBox2.Text)
        writer.WriteEndElement()
        ' PackageBlock1 always holds the literal "com" rather than a control value, while loading
        ' puts whatever this element holds into TextBox5.
        writer.WriteStartElement("PackageBlock1")
        writer.WriteString("com")
        writer.WriteEndElement()
        writer.WriteStartElement("PackageBlock2")
        writer.WriteString(TextBox6.Text)
        writer.WriteEndElement()
        writer.WriteStartElement("PackageBlock3")
        writer.WriteString(TextBox7.Text)
        writer.WriteEndElement()
        writer.WriteStartElement("VersionName")
        writer.WriteString(TextBox9.Text)
        writer.WriteEndElement()
        writer.WriteStartElement("VersionCode")
        writer.WriteString(TextBox11.Text)
        writer.WriteEndElement()
        writer.WriteStartElement("AppOrientation")
        ' Checks run in priority order: autorotate first, then portrait, and anything else is
        ' stored as Landscape. Loading maps an unknown value back to autorotate.
        If autorotate.Checked Then
            writer.WriteString("Auto")
        ElseIf portrait.Checked Then
            writer.WriteString("Portrait")
        Else
            writer.WriteString("Landscape")
        End If
        writer.WriteEndElement()
        writer.WriteStartElement("OutputDir")
        writer.WriteString(TextBox3.Text)
        writer.WriteEndElement()
        writer.WriteEndElement()
        ' RuntimeInfo starts here and is closed after WheelLocation; MetaData was closed just
        ' above it.
        writer.WriteStartElement("RuntimeInfo")
        writer.WriteStartElement("StartupPage")
        ' Stores the file name itself. Loading selects RadioButton1 for "index.html" and
        ' RadioButton3 for any other value.
        If RadioButton1.Checked Then
            writer.WriteString("index.html")
        Else
            writer.WriteString("index.htm")
        End If
        writer.WriteEndElement()
        writer.WriteStartElement("AboutText")
        writer.WriteString(TextBox8.Text)
        writer.WriteEndElement()
        writer.WriteStartElement("ExitMode")
        ' Only exitmode2 yields "True". On load, any other value selects exitmode0.
        If exitmode2.Checked Then
            writer.WriteString("True")
        Else
            writer.WriteString("False")
        End If
        writer.WriteEndElement()
        writer.WriteStartElement("ErrorPage")
        ' The word Default marks the built-in page; otherwise the custom text from TextBox10 is
        ' stored in the same element, and loading tells the two apart by that word.
        If RadioButton9.Checked Then
            writer.WriteString("Default")
        Else
            writer.WriteString(TextBox10.Text)
        End If
        writer.WriteEndElement()
        writer.WriteStartElement("SplashImg")
        ' Three states share one element: Default, Blank, or a custom image path taken from
        ' TextBox4.
        If RadioButton4.Checked Then
            writer.WriteString("Default")
        ElseIf RadioButton5.Checked Then
            writer.WriteString("Blank")
        Else
            writer.WriteString(TextBox4.Text)
        End If
        writer.WriteEndElement()
        ' Stored words map to nocache, defaultcache or highcache. On load, anything other than
        ' Default or NoCache selects highcache.
        writer.WriteStartElement("CacheMode")
        If nocache.Checked Then
            writer.WriteString("NoCache")
        ElseIf defaultcache.Checked Then
            writer.WriteString("Default")
        Else
            writer.WriteString("HighCache")
        End If
        writer.WriteEndElement()
        writer.WriteStartElement("WebURL")
        writer.WriteString(TextBox1.Text)
        writer.WriteEndElement()
        writer.WriteStartElement("SplashDuration")
        writer.WriteString(duration.Text)
        writer.WriteEndElement()
        writer.WriteStartElement("ProgressWheel")
        ' Saves the path the picture box loads from, not the image data, so the image file has to
        ' stay at that path for the project to reload it.
        writer.WriteString(wheelbox.ImageLocation)
        writer.WriteEndElement()
        writer.WriteStartElement("WheelLocation")
        ' Saved as the numeric selected index; for example, choosing the third item stores "2",
        ' and no selection stores "-1".
        writer.WriteString(CStr(ComboBox3.SelectedIndex))
        writer.WriteEndElement()
        writer.WriteEndElement()
        ' Both IDs are read from My.Settings, so they reflect the stored application settings at
        ' the moment of saving.
        writer.WriteStartElement("AdMob")
        writer.WriteStartElement("AdMob_Banner_ID")
        writer.WriteString(My.Settings.AdID)
        writer.WriteEndElement()
        writer.WriteStartElement("AdMob_Interstitial_ID")
        writer.WriteString(My.Settings.Inter_ID)
        writer.WriteEndElement()
        writer.WriteEndElement()
        ' A second element also named AdMob wraps the nine view flags. The loader ignores wrapper
        ' names, so this name has no effect on loading.
        writer.WriteStartElement("AdMob")
        writer.WriteStartElement("AppTitleBar")
        ' Loading compares against the exact string "True", so any other content comes back as an
        ' unchecked box.
        If titlecheck.Checked Then
            writer.WriteString("True")
        Else
            writer.WriteString("False")
        End If
        writer.WriteEndElement()
        writer.WriteStartElement("ZoomControls")
        If zoomcheck.Checked Then
            writer.WriteString("True")
        Else
            writer.WriteString("False")
        End If
        writer.WriteEndElement()
        writer.WriteStartElement("scrollbars")
        If scrollcheck.Checked Then
            writer.WriteString("True")
        Else
            writer.WriteString("False")
        End If
        writer.WriteEndElement()
        writer.WriteStartElement("textselect")
        If selectcheck.Checked Then
            writer.WriteString("True")
        Else
            writer.WriteString("False")
        End If
        writer.WriteEndElement()
        writer.WriteStartElement("cacheenable")
        If cachecheck.Checked Then
            writer.WriteString("True")
        Else
            writer.WriteString("False")
        End If
        writer.WriteEndElement()
        writer.WriteStartElement("formdata")
        If formdatacheck.Checked Then
            writer.WriteString("True")
        Else
            writer.WriteString("False")
        End If
        writer.WriteEndElement()
        writer.WriteStartElement("longclick")
        If longclickcheck.Checked Then
            writer.WriteString("True")
        Else
            writer.WriteString("False")
        End If
        writer.WriteEndElement()
        writer.WriteStartElement("wideview")
        If wideviewcheck.Checked Then
            writer.WriteString("True")
        Else
            writer.WriteString("False")
        End If
        writer.WriteEndElement()
        writer.WriteStartElement("Flash")
        If flashcheck.Checked Then
            writer.WriteString("True")
        Else
            writer.WriteString("False")
        End If
        writer.WriteEndElement()
        writer.WriteEndElement()
        ' WriteEndDocument closes any element still open, and Close flushes the buffered output
        ' and releases the file, so the confirmation appears only after both have run.
        writer.WriteEndDocument()
        writer.Close()
        MessageBox.Show("Project Saved Successfully")
    End Sub

    ''' <summary>
    ''' Walks every node with XmlTextReader and, for each element whose name is listed, copies its
    ''' content into the matching control or setting. Controls whose element is absent keep their
    ''' current values. If a name appears twice, the later one wins.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        open_project_dialog.Filter = "Website 2 APK Apps (*.webapp)|*.webapp"
        open_project_dialog.FilterIndex = 1
        open_project_dialog.Title = "Open Project"
        open_project_dialog.FileName = ""
        open_project_dialog.ShowDialog()
        ' Uses the same cancel test as saving: FileName was cleared before the dialog opened, so
        ' an empty name means nothing was chosen.
        If open_project_dialog.FileName = "" Then
            Exit Sub
        End If
        Dim reader As XmlTextReader = New XmlTextReader(open_project_dialog.FileName)
        ' With no resolver, external references in the file such as DTDs or external entities are
        ' not fetched while reading.
        reader.XmlResolver = Nothing
        Dim temp As String
        ' ReadInnerXml consumes the element and leaves the reader on the node after its end tag,
        ' and the next Read then moves one node further. In files written by save, that skipped
        ' node is indentation whitespace, so no element is missed.
        While (reader.Read())
            Select Case reader.NodeType
                Case XmlNodeType.Element
                    Select Case reader.Name
                        Case "Type"
                            If reader.ReadInnerXml() = "Web" Then
                                web.Checked = True
                                local.Checked = False
                            Else
                                local.Checked = True
                                web.Checked = False
                            End If
                        Case "AppTitle"
                            TextBox2.Text = reader.ReadInnerXml()
                        Case "PackageBlock1"
                            ' The loaded value goes into TextBox5, which save does not read,
                            ' because save always writes "com" here.
                            TextBox5.Text = reader.ReadInnerXml()
                        Case "PackageBlock2"
                            TextBox6.Text = reader.ReadInnerXml()
                        Case "PackageBlock3"
                            TextBox7.Text = reader.ReadInnerXml()
                        Case "VersionName"
                            TextBox9.Text = reader.ReadInnerXml()
                        Case "VersionCode"
                            TextBox11.Text = reader.ReadInnerXml()
                        Case "AppOrientation"
                            ' temp holds the content because ReadInnerXml can be called only once
                            ' per element, and the value is compared more than once.
                            temp = reader.ReadInnerXml()
                            If temp = "Portrait" Then
                                portrait.Checked = True
                            ElseIf temp = "Landscape" Then
                                landscape.Checked = True
                            Else
                                autorotate.Checked = True
                            End If
                        Case "OutputDir"

                            TextBox3.Text = reader.ReadInnerXml()
                        Case "StartupPage"
                            If reader.ReadInnerXml() = "index.html" Then
                                RadioButton1.Checked = True
                            Else
                                RadioButton3.Checked = True
                            End If
                        Case "AboutText"
                            TextBox8.Text = reader.ReadInnerXml()
                        Case "ExitMode"
                            If reader.ReadInnerXml() = "True" Then
                                exitmode2.Checked = True
                            Else
                                exitmode0.Checked = True
                            End If
                        Case "ErrorPage"
                            temp = reader.ReadInnerXml()
                            If temp = "Default" Then
                                RadioButton9.Checked = True
                            Else
                                RadioButton7.Checked = True
                                TextBox10.Text = temp
                            End If
                        Case "SplashImg"
                            temp = reader.ReadInnerXml()
                            If temp = "Default" Then
                                RadioButton4.Checked = True
                            ElseIf temp = "Blank" Then
                                RadioButton5.Checked = True
                            Else
                                ' A custom splash path fills both the text box and the preview
                                ' picture, which loads the image from that path.
                                RadioButton6.Checked = True
                                TextBox4.Text = temp
                                splashbox.ImageLocation = temp
                            End If
                        Case "WebURL"
                            TextBox1.Text = reader.ReadInnerXml()
                        Case "SplashDuration"
                            duration.Text = reader.ReadInnerXml()
                        Case "ProgressWheel"
                            wheelbox.ImageLocation = reader.ReadInnerXml()
                        Case "WheelLocation"
                            ' Converts the saved index back to an integer; "2" selects the third
                            ' item and "-1" clears the selection, while non-numeric text makes
                            ' Convert.ToInt32 throw.
                            ComboBox3.SelectedIndex = System.Convert.ToInt32(reader.ReadInnerXml())
                        Case "CacheMode"
                            temp = reader.ReadInnerXml()
                            If temp = "Default" Then
                                defaultcache.Checked = True
                            ElseIf temp = "NoCache" Then
                                nocache.Checked = True
                            Else
                                highcache.Checked = True
                            End If
                        Case "AdMob_Interstitial_ID"
                            ' Loading writes the IDs into My.Settings, so the next save, even of
                            ' another project, writes these values.
                            My.Settings.Inter_ID = reader.ReadInnerXml()
                        Case "AdMob_Banner_ID"
                            My.Settings.AdID = reader.ReadInnerXml()
                        Case "AppTitleBar"
                            If reader.ReadInnerXml() = "True" Then
                                titlecheck.Checked = True
                            Else
                                titlecheck.Checked = False
                            End If
                        Case "ZoomControls"
                            If reader.ReadInnerXml() = "True" Then
                                zoomcheck.Checked = True
                            Else
                                zoomcheck.Checked = False
                            End If
                        Case "scrollbars"
                            If reader.ReadInnerXml() = "True" Then
                                scrollcheck.Checked = True
                            Else
                                scrollcheck.Checked = False
                            End If
                        Case "textselect"
                            If reader.ReadInnerXml() = "True" Then
                                selectcheck.Checked = True
                            Else
                                selectcheck.Checked = False
                            End If
                        Case "cacheenable"
                            If reader.ReadInnerXml() = "True" Then
                                cachecheck.Checked = True
                            Else
                                cachecheck.Checked = False
                            End If
                        Case "formdata"
                            If reader.ReadInnerXml() = "True" Then
                                formdatacheck.Checked = True
                            Else
                                formdatacheck.Checked = False
                            End If
                        Case "longclick"
                            If reader.ReadInnerXml() = "True" Then
                                longclickcheck.Checked = True
                            Else
                                longclickcheck.Checked = False
                            End If
                        Case "wideview"
                            If reader.ReadInnerXml() = "True" Then
                                wideviewcheck.Checked = True
                            Else
                                wideviewcheck.Checked = False
                            End If
                        Case "Flash"
                            If reader.ReadInnerXml() = "True" Then
                                flashcheck.Checked = True
                            Else
                                flashcheck.Checked = False
                            End If
                    End Select

            End Select
        End While
        reader.Close()
        ' Clears the chosen name once reading ends, so the next open starts with an empty file
        ' name box.
        open_project_dialog.FileName = ""

    End Sub

#End Region

    Private Sub EmptyMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Shows the default Resol form instance modally; this form waits until it closes.
    ''' </summary>
    Private Sub ResolMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Forms.Resol.ShowDialog()
    End Sub

    Private Sub DownloadMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem1.Click
        ' Hands the address to the operating system, which opens it with the default handler for
        ' web links.
        Process.Start("http://html2apk.example/download.html")
    End Sub

    ''' <summary>
    ''' Designer dispose pattern: the container is released only on an explicit dispose, and the
    ''' Finally block runs the base dispose even if releasing the container throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
