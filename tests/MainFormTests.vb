Imports uniKode

''' <summary>
''' The tests of one program's MainForm and Setup. Each program's test project compiles this file
''' against its own uniKode.exe, with that program's Expected values.
''' </summary>
Public Class MainFormTests

    ''' <summary>Runs the program as it starts, until its window is up, then closes it.</summary>
    Private Sub StartProgram()
        ' The closing timer is set up before Invoke, because Invoke does not return while the
        ' window is open. A tick of the timer finds the visible MainForm and closes it.
        Using closing As Timer = UiTest.OnDialog(Of MainForm)(Sub(form) form.Close())
            ' The entry point gets an empty argument array, as for a start with no command line.
            GetType(MainForm).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        End Using
    End Sub

    Private Function ShowMainForm() As MainForm
        Dim form As New MainForm
        form.Show()
        ' Load, with its registry reads, has already run within Show; DoEvents handles the
        ' messages that showing the form queued.
        Application.DoEvents()
        Return form
    End Function

    Private Function Key(ByVal Form As MainForm, ByVal Name As String) As Button
        ' The keys are children of the KeyFrame control named aKeyFrame, looked up by name on each
        ' call.
        Return CType(Form.Controls("aKeyFrame").Controls(Name), Button)
    End Function

    <Fact>
    Public Sub FirstStartRegistersAndOpensThankYouPage_SecondStartKeepsSettings()
        ' With no settings, the flag reads as something other than "True", so the program takes
        ' its first-run path.
        UiTest.Fresh(RegKey)
        StartProgram()
        Assert.Equal("True", UiTest.Setting(RegKey, Installed))
        Assert.Equal("Send-It", UiTest.Setting(RegKey, "Method"))
        Assert.Equal("Click", UiTest.Setting(RegKey, "Input"))
        ' PagesOpened(1) waits until the log has at least one line; that line must be the
        ' thank-you page and nothing else.
        Assert.Equal({ThankYouPage}, UiTest.PagesOpened(1))

        ' The second start finds the flag already "True" and writes no defaults, so these
        ' non-default values must survive it.
        UiTest.SetSetting(RegKey, "Method", "Copy-Paste")
        UiTest.SetSetting(RegKey, "Input", "RollOver")
        StartProgram()
        Assert.Equal("Copy-Paste", UiTest.Setting(RegKey, "Method"))
        Assert.Equal("RollOver", UiTest.Setting(RegKey, "Input"))
        ' PagesOpened(2, 3) waits at most three seconds for a second line; a log that still holds
        ' one page means the second start opened none.
        Assert.Equal({ThankYouPage}, UiTest.PagesOpened(2, 3))
    End Sub

    <Fact>
    Public Sub LetterGoesByClipboardOnlyWithCopyPaste()
        UiTest.Fresh(RegKey)
        ' The SendKeys stand-in writes each call to standard error.
        Dim sent As New IO.StringWriter
        ' Standard error is swapped for a StringWriter, so each SendKeys call becomes one line
        ' here; Finally restores it even when an assertion fails.
        Dim standardError As IO.TextWriter = Console.Error
        Console.SetError(sent)
        Try
            Using form As MainForm = ShowMainForm()
                ' The mouse over the window and its activation reach the user32 calls.
                UiTest.Raise(form, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
                UiTest.Raise(form, "OnActivated", EventArgs.Empty)
                ' The marker shows whether anything went through the clipboard: in Send-It mode it
                ' must still be "-" after two letters and Enter.
                Clipboard.SetDataObject("-")
                Key(form, "KeyButton1").PerformClick()
                Key(form, "KeyButton46").PerformClick()
                UiTest.Click(form.Controls("uiLblButEnter"))
                Assert.Equal("-", Clipboard.GetText())
            End Using
            ' Enter arrives as {Enter}, so its caption was mapped before sending.
            ' RemoveEmptyEntries drops the empty entry that the final newline leaves.
            Assert.Equal({"SendKeys: ก", "SendKeys: ั", "SendKeys: {Enter}"}, sent.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries))
            ' Clearing the buffer makes the second assertion count only the calls made with the
            ' second form.
            sent.GetStringBuilder().Clear()
            ' This is written before the next form is shown, because the mode is read when the
            ' form loads.
            UiTest.SetSetting(RegKey, "Method", "Copy-Paste")
            Using form As MainForm = ShowMainForm()
                Key(form, "KeyButton1").PerformClick()
                ' In Copy-Paste mode the letter is pasted through the clipboard and makes no
                ' SendKeys line.
                Assert.Equal("ก", Clipboard.GetText())
                ' Enter, Space and Back still go as keys.
                For Each label As String In {"uiLblButEnter", "uiLblButSpace", "uiLblButBack"}
                    UiTest.Click(form.Controls(label))
                Next
                ' The clipboard still holds ก: in this mode the three command keys go as keys and
                ' not through the clipboard.
                Assert.Equal("ก", Clipboard.GetText())
            End Using
            ' Space is sent as a single space character, hence two spaces after the colon.
            Assert.Equal({"SendKeys: {Enter}", "SendKeys:  ", "SendKeys: {BackSpace}"}, sent.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries))
        Finally
            Console.SetError(standardError)
        End Try
    End Sub

    <Fact>
    Public Sub LinksOpenTheirPages()
        UiTest.Fresh(RegKey)
        ' Setting the flag skips the first-run path, so the log holds only link pages and line i+1
        ' belongs to link i.
        UiTest.SetSetting(RegKey, Installed, "True")
        Using form As MainForm = ShowMainForm()
            For i As Integer = 0 To Links.GetUpperBound(0)
                Dim link As LinkLabel = CType(form.Controls(Links(i, 0)), LinkLabel)
                ' The label's first link is passed, as a user's click on it would pass it.
                UiTest.Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
                Assert.Equal(Links(i, 1), UiTest.PagesOpened(i + 1).Last())
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SetupShowsStoredChoicesAndAppliesThemAtOnce()
        UiTest.Fresh(RegKey)
        Dim shown As Boolean() = Nothing
        Using form As MainForm = ShowMainForm()
            ' This waits for the thank-you page of the first run, so the website page lands on the
            ' second line.
            UiTest.PagesOpened(1)
            ' The handler runs while Setup's ShowDialog is open, after the uiLblSetup click below;
            ' shown keeps the radio states that Load chose from the fresh defaults.
            Using choosing As Timer = UiTest.OnDialog(Of Setup)(
                Sub(setup)
                    shown = {UiTest.Find(Of RadioButton)(setup, "RadioButtonSendkey").Checked,
                             UiTest.Find(Of RadioButton)(setup, "RadioButtonClick").Checked}
                    UiTest.Find(Of RadioButton)(setup, "RadioButtonCopyPaste").Checked = True
                    UiTest.Find(Of RadioButton)(setup, "RadioButtonRollOver").Checked = True
                    Dim website As LinkLabel = UiTest.Find(Of LinkLabel)(setup, "LinkLabelWebsite")
                    UiTest.Raise(website, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(website.Links(0)))
                    UiTest.Find(Of Button)(setup, "uicmdOk").PerformClick()
                End Sub)
                UiTest.Click(form.Controls("uiLblSetup"))
            End Using
            Assert.True(form.Enabled, "The keyboard takes input again once Setup is gone.")
            ' The first run stored Send-It and Click, so Load checked RadioButtonSendkey and
            ' RadioButtonClick.
            Assert.Equal({True, True}, shown)
            Assert.Equal("Copy-Paste", UiTest.Setting(RegKey, "Method"))
            Assert.Equal("RollOver", UiTest.Setting(RegKey, "Input"))
            Assert.Equal(WebsitePage, UiTest.PagesOpened(2)(1))
            ' Copy-Paste and RollOver are applied without a restart, so the mouse entering a key
            ' is enough to put its letter on the clipboard.
            UiTest.Raise(Key(form, "KeyButton1"), "OnMouseEnter", EventArgs.Empty)
            Assert.Equal("ก", Clipboard.GetText())

            ' Cancel writes nothing.
            Using choosing As Timer = UiTest.OnDialog(Of Setup)(
                Sub(setup)
                    UiTest.Find(Of RadioButton)(setup, "RadioButtonSendkey").Checked = True
                    ' Cancel closes without writing, so Method stays Copy-Paste even though
                    ' Send-It was checked.
                    UiTest.Find(Of Button)(setup, "uiCmdcancel").PerformClick()
                End Sub)
                UiTest.Click(form.Controls("uiLblSetup"))
            End Using
            Assert.True(form.Enabled, "The keyboard takes input again once Setup is gone.")
            Assert.Equal("Copy-Paste", UiTest.Setting(RegKey, "Method"))
        End Using
        ' The choice holds after a restart.
        Using form As MainForm = ShowMainForm()
            ' A new MainForm reads Copy-Paste and RollOver back from the registry, so entering
            ' KeyButton2 pastes ข.
            UiTest.Raise(Key(form, "KeyButton2"), "OnMouseEnter", EventArgs.Empty)
            Assert.Equal("ข", Clipboard.GetText())

            ' A standard user may not write the settings: OK says so, and the keyboard goes on.
            Dim failure As Exception = Nothing, told As Form = Nothing
            ' Deny puts a file where Mono keeps the key, so every write to it fails.
            UiTest.Deny(RegKey)
            Using choosing As Timer = UiTest.OnDialog(Of Setup)(
                Sub(setup)
                    ' Any visible Form matches and the newest is taken; the message box shown from
                    ' OK's catch must be newer than Setup, which told is checked not to be.
                    Using telling As Timer = UiTest.OnDialog(Of Form)(
                        Sub(message)
                            told = message
                            message.Close()
                        End Sub)
                        ' If an exception escaped OK, the catch would record it for Assert.Null
                        ' and close Setup so that ShowDialog returns.
                        Try
                            UiTest.Find(Of Button)(setup, "uicmdOk").PerformClick()
                        Catch ex As Exception
                            failure = ex
                            setup.Close()
                        End Try
                    End Using
                End Sub)
                UiTest.Click(form.Controls("uiLblSetup"))
            End Using
            ' Fresh removes the blocking file before the asserts, so the key can be written again
            ' even if one of them fails.
            UiTest.Fresh(RegKey)
            Assert.Null(failure)
            Assert.NotNull(told)
            Assert.IsNotType(Of Setup)(told)
            Assert.True(form.Enabled, "The keyboard takes input again once Setup is gone.")
        End Using
    End Sub
End Class
