Imports System.IO
Imports System.IO.Compression
Imports System.Reflection

''' <summary>
''' Runs the tests inside the program's own start, My.Application.Run: Splashscreen1 opens the main
''' window as it does for a user, the tests work that window, and a timer answers each dialog that
''' opens as a user would. The last step closes the main window, which must end the program. Prints
''' "N passed, N failed". Run it with HOME set to an empty folder and the licence stand-in running.
''' </summary>
Module Runner
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private passed, failed As Integer
    ''' <summary>Titles of the dialogs answered, and the texts of the message boxes among them.</summary>
    Public ReadOnly Dialogs As New List(Of String)
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The dialogs answered, disposed once the program has ended (see Main).</summary>
    Private ReadOnly answered As New List(Of Form)
    Public ReadOnly WorkFolder As String = Path.Combine(desktop, "Ixdalin", "Website 2 APK Builder Pro")

    <STAThread>
    Sub Main()
        ' A key stored before the start, which the start must check and remove.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\software\Ixdalin", "Key", "ABCD-EFGH-1234")
        Dim driver As New Timer With {.Interval = 500}
        AddHandler driver.Tick, Sub()
                                    driver.Stop()
                                    For Each test As Action In New Action() {AddressOf StartTests.StartOpensMainWindow, AddressOf StartTests.StoredKeyIsRemovedAtStart,
                                        AddressOf BuildTests.WebUrlBuildsSignedAlignedApk, AddressOf BuildTests.LocalFolderBuildsApkWithItsFiles,
                                        AddressOf BuildTests.EmptyTitleIsRefused, AddressOf ChoiceTests.ChoicesReachTheApk,
                                        AddressOf ChoiceTests.OtherChoicesReachTheApk, AddressOf ChoiceTests.StartupPageRules,
                                        AddressOf ChoiceTests.ProjectRoundTrip, AddressOf ChoiceTests.DialogsAndWebPages,
                                        AddressOf ActivationTests.RegisterRefusesKeys, AddressOf ActivationTests.LockedChoicesOpenRegister}
                                        RunTest(test.Method.DeclaringType.Name & "." & test.Method.Name, test)
                                    Next
                                    Website2apk.Close()
                                End Sub
        Dim answerer As New Timer With {.Interval = 150}
        AddHandler answerer.Tick, AddressOf AnswerDialog
        driver.Start()
        answerer.Start()
        My.Application.Run(New String() {})
        ' Reached only once the program has ended.
        RunTest("StartTests.ClosingMainWindowEndsProgram", Sub() Check(Application.OpenForms.Count = 0, "no window left open"))
        ' A closed dialog keeps its owner, and Mono's exit could finalize it after the owner's fonts,
        ' laying out the owner with a freed font.
        answered.ForEach(Sub(f) f.Dispose())
        Console.WriteLine("{0} passed, {1} failed", passed, failed)
        Environment.Exit(If(failed = 0, 0, 1))
    End Sub

    Private Sub RunTest(name As String, test As Action)
        answers.Clear()
        Dialogs.Clear()
        Messages.Clear()
        Try
            test()
            Check(answers.Count = 0, "every expected dialog opened")
            passed += 1
            Console.WriteLine("PASS " & name)
        Catch ex As Exception
            failed += 1
            Console.WriteLine("FAIL " & name & ": " & ex.ToString())
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                If f.Modal Then f.Close()
            Next
        End Try
    End Sub

    Sub Check(condition As Boolean, what As String)
        If Not condition Then Throw New Exception("expected: " & what)
    End Sub

    ''' <summary>Lets the program run, as a user waits, until the condition holds.</summary>
    Sub WaitFor(condition As Func(Of Boolean), what As String, Optional seconds As Integer = 60)
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > deadline Then Throw New TimeoutException("waited for: " & what)
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>Queues the answer to the next dialog that opens.</summary>
    Sub Answer(ParamArray replies As Action(Of Form)())
        For Each r In replies
            answers.Enqueue(r)
        Next
    End Sub

    ''' <summary>
    ''' A user's answer to a dialog: types the text (when given) into its first box, then presses
    ''' the named button, or closes the dialog when no button is named.
    ''' </summary>
    Function Reply(Optional button As String = Nothing, Optional text As String = Nothing) As Action(Of Form)
        Return Sub(f As Form)
                   Dialogs.Add(f.Text)
                   answered.Add(f)
                   Dim message = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                   If message IsNot Nothing Then Messages.Add(message.GetValue(f))
                   Dim controls = AllControls(f)
                   If text IsNot Nothing Then
                       controls.First(Function(c) TypeOf c Is TextBox OrElse (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown)).Text = text
                   End If
                   ' Pressed once this tick is over, so that a dialog it opens gets its own answer.
                   If button Is Nothing Then
                       f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                   Else
                       f.BeginInvoke(New MethodInvoker(AddressOf CType(controls.First(Function(c) TypeOf c Is Button AndAlso c.Text = button), Button).PerformClick))
                   End If
               End Sub
    End Function

    Private Function AllControls(parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each c As Control In parent.Controls
            found.Add(c)
            found.AddRange(AllControls(c))
        Next
        Return found
    End Function

    Private Sub AnswerDialog(sender As Object, e As EventArgs)
        If answers.Count = 0 Then Return
        Dim dialog = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If dialog IsNot Nothing Then answers.Dequeue()(dialog)
    End Sub

    ''' <summary>A click on a control that has no PerformClick, as the mouse gives it.</summary>
    Sub Click(control As Control, Optional eventName As String = "OnClick")
        GetType(Control).GetMethod(eventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Function NewFolder(ParamArray files As String()) As String
        Dim folder = Path.Combine(Path.GetTempPath(), "w2a-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For Each name In files
            File.WriteAllText(Path.Combine(folder, name), "<html>" & name & "</html>")
        Next
        Return folder
    End Function

    ''' <summary>Picks a folder in the folder dialog that the button opens.</summary>
    Sub ChooseFolder(button As Button, dialog As FolderBrowserDialog, folder As String)
        dialog.SelectedPath = folder
        Answer(Reply("OK"))
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' Build > Test with the output folder chosen, as a user does it: OK to the question, then wait
    ''' for the report in the Convt window, and Finish. Returns the APK's path.
    ''' </summary>
    Function BuildTest(output As String) As String
        WaitFor(Function() File.Exists(Path.Combine(WorkFolder, "data", "smali", "com", "tortefen", "yourwebapp", "MainActivity.smali")), "template unpacked")
        ChooseFolder(Website2apk.Button3, Website2apk.FolderBrowserDialog2, output)
        Answer(Reply("OK"))
        Website2apk.TestToolStripMenuItem.PerformClick()
        WaitFor(Function() Convt.Label1.Text = "APK Generated Successfully!", "the build's report", 120)
        Convt.cancel.PerformClick()
        Check(Website2apk.Enabled, "main window given back")
        Return Path.Combine(output, Website2apk.TextBox2.Text & ".apk")
    End Function

    Function RunTool(file As String, arguments As String) As Integer
        Dim p = Process.Start(New ProcessStartInfo(file, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return p.ExitCode
    End Function

    ''' <summary>The APK decoded with apktool d; returns the folder.</summary>
    Function Decode(apk As String) As String
        Dim folder = NewFolder() & "/app"
        Check(RunTool("apktool", "d -q -o """ & folder & """ """ & apk & """") = 0, "apktool d " & apk)
        Return folder
    End Function

    Function Read(folder As String, name As String) As String
        Return File.ReadAllText(Path.Combine(folder, name))
    End Function

    Function EntryNames(apk As String) As List(Of String)
        Using zip = ZipFile.OpenRead(apk)
            Return zip.Entries.Select(Function(entry) entry.FullName).ToList()
        End Using
    End Function
End Module
