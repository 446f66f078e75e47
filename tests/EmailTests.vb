''' <summary>
''' Sends alert e-mail through the program's own windows, on its UI thread, by way of Run. SetUp
''' fills From, Password and To as a user would. The tests then check three things: the message-box
''' texts gathered in Shown, the status bar, and the text files the mail server has received. Each
''' test counts those files before it runs and looks only at the ones added afterwards, because the
''' mail folder keeps the messages of earlier tests.
''' </summary>
Public Class EmailTests

    ''' <summary>Opens the Set-up Email Alert window and fills it in as a user does.</summary>
    Private Shared Sub SetUp(from As String, password As String, recipient As String)
        ' The window is opened before the fields are set. Subject and body are left as the gage
        ' choice or inet.txt made them.
        Main.EAlert.PerformClick()
        Mail.TxtFrom.Text = from
        Mail.TxtPsswd.Text = password
        Mail.TxtTo.Text = recipient
    End Sub

    <Fact>
    Public Sub TestSendsOneMarkedMessageWithTheWarningStageAndTheGage()
        Dim before = Messages().Length
        Run(Sub()
                Main.ComboBox1.SelectedItem = Dyberry
                Main.TxtWarning.Text = "7.5"
                SetUp("gage@localhost", "secret", "me@localhost")
                Assert.Equal("Warning stage = 7.5 feet", Mail.Label5.Text)
                Mail.Button1.PerformClick()
                ' A good send shows no message box; its confirmation goes to the status bar
                ' instead.
                Assert.Empty(Shown)
                Assert.EndsWith(" Your message has been sent.", Main.ToolStripStatusLabel1.Text)
                Mail.Button2.PerformClick()
                Assert.False(Mail.Visible)
                Assert.Equal("gage@localhost", Mail.TxtFrom.Text)
            End Sub)
        Dim sent = Messages().Skip(before).ToArray()
        Assert.Single(sent)
        ' A sent message starts with header lines joined by line feeds. It logs in with the From
        ' address and takes the chosen gage's text as its Subject; a blank line then starts the
        ' body.
        Assert.StartsWith("Login: gage@localhost" & vbLf & "From: gage@localhost" & vbLf & "To: me@localhost" & vbLf & "Subject: " & Dyberry & vbLf, sent(0))
        ' The test mark appears because the send came from the button. The timer's own alert,
        ' checked in the last test, carries no such mark.
        Assert.Contains(vbLf & vbLf & "**THIS IS A TEST**. The warning level of 7.5 feet was reached on ", sent(0))
    End Sub

    <Fact>
    Public Sub AnEmptyFromPasswordOrToSaysWhatToFillAndSendsNothing()
        Dim before = Messages().Length
        Run(Sub()
                ' Each case leaves exactly one field empty, and all three expect the same text.
                For Each blank In {("", "secret", "me@localhost"), ("gage@localhost", "", "me@localhost"), ("gage@localhost", "secret", "")}
                    SetUp(blank.Item1, blank.Item2, blank.Item3)
                    Mail.Button1.PerformClick()
                Next
                Assert.Equal(Enumerable.Repeat("You need to fill out the 'From' address, 'Password' and the 'To' address", 3), Shown)
            End Sub)
        Assert.Equal(before, Messages().Length)
    End Sub

    <Fact>
    Public Sub AnAddressWithoutAnAtSignOrNoServerAnsweringShowsAnErrorBox()
        Dim before = Messages().Length
        Run(Sub()
                SetUp("gage", "secret", "me@localhost")
                Mail.Button1.PerformClick()
                ' A failed send still turns the wait cursor off again.
                Assert.False(Mail.UseWaitCursor)
                ' No server answers for a host name that cannot be looked up: a label over 63
                ' characters is refused before any query is sent.
                SetUp("gage@" & New String("x"c, 64) & ".test", "secret", "me@localhost")
                Mail.Button1.PerformClick()
                ' The first box carries the address-format error. The second shows only a
                ' status-code name, not a sentence.
                Assert.Equal({"The specified string is not in the form required for an e-mail address.", "GeneralFailure"}, Shown)
                Assert.Equal("", Main.ToolStripStatusLabel1.Text)
            End Sub)
        Assert.Equal(before, Messages().Length)
    End Sub

    <Fact>
    Public Sub AStageAtTheWarningSendsOneAlertAndHalfAFootBelowClearsIt()
        ' The stage equals the 7.5 warning here, which is enough: reaching the level counts, not
        ' only passing it.
        Readings("01429500,00060,2026-12-15T08:00:00.000-05:00,840", "01429500,00065,2026-12-15T08:00:00.000-05:00,7.5")
        Dim folder = Settings(Dyberry, "40", "wml2:value", "15", "", "7.5")
        Dim before = Messages().Length
        Run(Sub()
                Mail.TxtFrom.Text = "gage@localhost"
                Mail.TxtPsswd.Text = "secret"
                Mail.TxtTo.Text = "me@localhost"
                Assert.True(Retrieve(Dyberry))
                Main.Command5.PerformClick()
                ' A tick of 100 ms in place of a second: the cycles count ticks, not time.
                Main.Timer1.Interval = 100
                Assert.True(WaitFor(Function() Logged() = 1, 10))
                Assert.True(Main.CheckBox1.Checked)
                Assert.True(Mail.Visible)
                Assert.Equal({"The flood stage has been exceeded"}, Shown)
                Assert.True(WaitFor(Function() Logged() = 2, 10))
                ' Two cycles at the warning level have sent only one message, so staying at the
                ' level does not resend.
                Assert.Equal(1, Messages().Length - before)
                ' 7.1 is 0.4 below 7.5, within half a foot, so the alert stays set.
                Readings("01429500,00060,2026-12-15T08:15:00.000-05:00,760", "01429500,00065,2026-12-15T08:15:00.000-05:00,7.1")
                Assert.True(WaitFor(Function() Logged() = 3, 10))
                Assert.True(Main.CheckBox1.Checked)
                ' 6.9 is 0.6 below 7.5, more than half a foot, so CheckBox1 clears.
                Readings("01429500,00060,2026-12-15T08:30:00.000-05:00,690", "01429500,00065,2026-12-15T08:30:00.000-05:00,6.9")
                Assert.True(WaitFor(Function() Logged() = 4, 10))
                Assert.False(Main.CheckBox1.Checked)
            End Sub, folder)
        Dim sent = Messages().Skip(before).ToArray()
        Assert.Single(sent)
        Assert.Contains(vbLf & vbLf & "The warning level of 7.5 feet was reached on ", sent(0))
    End Sub
End Class
