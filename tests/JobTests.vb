''' <summary>
''' The program's jobs, each through its own forms and handlers as the application framework joins
''' them: the default instances of My.Forms and My.Settings. One class, so that they run in turn.
''' </summary>
Public Class JobTests
    ''' <summary>
    ''' These names serve both as the Form3 control names and as the setting keys, so the tests rely
    ''' on each control having the same name as the setting it edits.
    ''' </summary>
    Private Shared ReadOnly SettingNames As String() = {"ReqName", "ReqUser", "ReqEmail", "hrgroupemail", "vpname", "vpemail",
        "add1email", "add2email", "add3email", "add4email", "add5email"}

    <Fact>
    Public Sub MainWindowOpensEachFormAndShowsAgainWhenItCloses()
        ' Form2 is the default instance from My.Forms, so Form1 and Form3 can return to this same
        ' object when they close.
        Dim main = MyProject.Forms.Form2
        main.Show()
        main.Button1.PerformClick()
        Assert.False(main.Visible)
        Assert.True(MyProject.Forms.Form1.Visible)
        MyProject.Forms.Form1.Close()
        ' Closing Form1 must show this same default Form2 again, not a new window.
        Assert.True(main.Visible)

        main.Button2.PerformClick()
        Assert.False(main.Visible)
        Assert.True(MyProject.Forms.Form3.Visible)
        MyProject.Forms.Form3.Close()
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub SettingsAreSavedAndShownAgainButClosingDoesNotSave()
        MyProject.Forms.Form2.Show()
        ' Form3 is opened from Form2, so that saving it returns to a visible Form2 (checked
        ' below).
        MyProject.Forms.Form2.Button2.PerformClick()
        Dim form = MyProject.Forms.Form3
        For Each name In SettingNames
            ' Controls(name) only searches the form's direct children, so a control placed inside
            ' a container would be Nothing here and the line would throw.
            form.Controls(name).Text = name & " saved"
        Next
        form.Button1.PerformClick()
        Assert.False(form.Visible)
        Assert.True(MyProject.Forms.Form2.Visible)
        For Each name In SettingNames
            Assert.Equal(name & " saved", MySettings.Default(name))
        Next

        ' Saving hid the form but left it alive, so Show brings back the same instance with the
        ' saved text.
        form.Show()
        For Each name In SettingNames
            form.Controls(name).Text = name & " not saved"
        Next
        form.Close()
        ' Close disposes the default instance, so reading My.Forms.Form3 again creates a new
        ' Form3. Its fields can only hold " saved" if they are loaded from the settings, not
        ' carried over from the old instance.
        form = MyProject.Forms.Form3
        form.Show()
        For Each name In SettingNames
            Assert.Equal(name & " saved", MySettings.Default(name))
            Assert.Equal(name & " saved", form.Controls(name).Text)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub SendDeliversOneMessageAndAWrongPasswordNone()
        ' A fresh random folder means any file found in it came from this test.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim standIn = StartStandIn("jmanager", "secret", folder)
        Try
            ' As the README's start command sets the host in the program's config.
            MySettings.Default("smtphost") = "localhost"
            ' Blank add1, add3 and add5 check that empty extra addresses are left out: only extra2
            ' and extra4 are expected among the recipients.
            With MySettings.Default
                .ReqName = "Jane Manager"
                .ReqUser = "jmanager"
                .ReqEmail = "jane@harborline.example"
                .hrgroupemail = "hr@harborline.example"
                .vpname = "Victor Approver"
                .vpemail = "victor@harborline.example"
                .add1email = ""
                .add2email = "extra2@harborline.example"
                .add3email = ""
                .add4email = "extra4@harborline.example"
                .add5email = ""
            End With
            MyProject.Forms.Form2.Show()
            MyProject.Forms.Form2.Button1.PerformClick()
            Dim form = MyProject.Forms.Form1
            Assert.Equal("Req: Jane Manager", form.ReqName.Text)
            Assert.Equal("Victor Approver", form.vpappr.Text)
            Dim fields = {"empname", "emptitle", "empLoc", "empsalary", "empshift2", "empshift3", "emptourbonus", "empwcomp",
                "empvac", "emphol", "empfhol", "empsick", "emphw", "empreason"}
            For Each name In fields
                form.Controls(name).Text = name & " typed"
            Next
            form.reqpass.Text = "secret"

            ' One message box, captioned Confirmation, must appear for a correct password.
            Assert.Equal({"Confirmation"}, ClickSend(form))
            Dim files = Directory.GetFiles(folder)
            Assert.Single(files)
            ' The limit of 2 splits only at the first blank line, so the headers come apart from
            ' the body and the body stays whole even if it has blank lines.
            Dim parts = File.ReadAllText(files(0)).Split({vbCrLf & vbCrLf}, 2, StringSplitOptions.None)
            Dim headers = parts(0).Split({vbCrLf}, StringSplitOptions.None)
            Assert.Contains("X-Envelope-From: jane@harborline.example", headers)
            ' The envelope recipients are sorted before comparing, so their order does not matter.
            ' HR must be among them.
            Assert.Equal({"extra2@harborline.example", "extra4@harborline.example", "hr@harborline.example", "jane@harborline.example", "victor@harborline.example"},
                Header(headers, "X-Envelope-To").Split({", "}, StringSplitOptions.None).OrderBy(Function(a) a))
            Assert.Equal("jane@harborline.example", Header(headers, "From"))
            Assert.Equal("victor@harborline.example, extra2@harborline.example, extra4@harborline.example", Header(headers, "To"))
            Assert.Equal("jane@harborline.example", Header(headers, "Cc"))
            ' HR may appear only in the envelope and in no visible header, so it is a hidden
            ' recipient.
            Assert.DoesNotContain(headers, Function(h) Not h.StartsWith("X-Envelope-To:") AndAlso h.Contains("hr@harborline.example"))
            Assert.Equal("Requester Notification (empname typed)", Header(headers, "Subject"))
            For Each name In fields
                Assert.Contains(name & " typed<br>", parts(1))
            Next
            Assert.Contains("Approver: Victor Approver<br>", parts(1))
            Assert.Equal("", form.reqpass.Text)
            Assert.False(form.Visible)
            Assert.True(MyProject.Forms.Form2.Visible)

            form.Show()
            form.reqpass.Text = "wrong"
            ' A wrong password must show Error, keep the typed text, leave the form open and add
            ' no new file.
            Assert.Equal({"Error"}, ClickSend(form))
            Assert.Equal("wrong", form.reqpass.Text)
            Assert.True(form.Visible)
            Assert.Single(Directory.GetFiles(folder))
            form.Close()
        Finally
            ' Killing the server in Finally stops the Python process from outliving a failed test.
            standIn.Kill()
            standIn.WaitForExit()
        End Try
    End Sub

    ''' <summary>
    ''' Clicks Form1's send image and closes each message box that the click shows, returning their captions.
    ''' </summary>
    Private Shared Function ClickSend(form As HRReq.Form1) As List(Of String)
        Dim captions As New List(Of String)
        ' Every 100 ms the Tick handler closes all open modal forms and records their captions.
        ' ToList copies the list first, because closing a form changes Application.OpenForms.
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                                            captions.Add(box.Text)
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            ' OnClick is protected, so reflection is used to raise the Click event. Invoke returns
            ' only after the handler and any modal boxes it shows have finished.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.sendbutton, {EventArgs.Empty})
        End Using
        Return captions
    End Function

    Private Shared Function Header(headers As String(), name As String) As String
        ' Single throws if the header is missing or appears twice. The Substring skips the name,
        ' colon and space: "From: a" with a four-letter name skips six characters.
        Return headers.Single(Function(h) h.StartsWith(name & ": ")).Substring(name.Length + 2)
    End Function

    ''' <summary>
    ''' Starts the SMTP stand-in in stubs/ and waits until it listens.
    ''' </summary>
    Private Shared Function StartStandIn(user As String, password As String, folder As String) As Process
        Dim top = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        ' The loop walks up from the test's base directory until it finds a directory containing
        ' stubs.
        Do Until Directory.Exists(Path.Combine(top.FullName, "stubs"))
            top = top.Parent
        Loop
        Dim standIn = Process.Start(New ProcessStartInfo("/usr/bin/python3", String.Join(" ", Path.Combine(top.FullName, "stubs", "smtpserver.py"), user, password, folder)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        ' Standard output is redirected so it can be read here. The loop blocks until the server
        ' prints a line starting with "listening", so no message is sent before it accepts
        ' connections.
        Do Until standIn.StandardOutput.ReadLine().StartsWith("listening")
        Loop
        Return standIn
    End Function
End Class
