''' <summary>
''' Checks that inet.txt carries the settings between runs. At start the controls are filled from
''' its lines in a fixed order: gage, a second line written as 40, search tag, interval seconds,
''' URL, warning, two fixed lines, From, password, To, Subject and message. Quit, the Exit menu and
''' closing the window each write the file back in that order, so a second Run in the same folder
''' restores them. Picking a gage copies it into the e-mail Subject. The interval label follows the
''' Scroll event, which setting Value does not raise, so one test raises it through OnScroll.
''' </summary>
Public Class StartAndQuitTests

    <Fact>
    Public Sub StartRestoresTheSettingsFromInetTxt()
        Dim folder = Settings(Dyberry, "40", "wml2:value", "150", "http://example.test/iv", "7.5",
                           "For future use", "For future use", "gage@localhost", "", "me@localhost", "Dyberry alert", "This is only a test")
        Run(Sub()
                Assert.Equal(Dyberry, Main.ComboBox1.SelectedItem)
                Assert.Equal("wml2:value", Main.Text4.Text)
                Assert.Equal(150, Main.HScroll1.Value)
                Assert.Equal("2 min. 30 sec.", Main.LbLTimeSet.Text)
                Assert.Equal("http://example.test/iv", Main.TxtURL.Text)
                Assert.Equal("7.5", Main.TxtWarning.Text)
                Assert.Equal("gage@localhost", Mail.TxtFrom.Text)
                Assert.Equal("me@localhost", Mail.TxtTo.Text)
                Assert.Equal("Dyberry alert", Mail.TxtSubject.Text)
            End Sub, folder)
    End Sub

    <Fact>
    Public Sub QuitWritesInetTxtInTheOrderStartReadsIt()
        Dim folder = Run(Sub()
                             Main.ComboBox1.SelectedItem = Dyberry
                             Main.Text4.Text = "wml2:value"
                             Main.HScroll1.Value = 200
                             Main.TxtWarning.Text = "6.5"
                             Mail.TxtFrom.Text = "gage@localhost"
                             Mail.TxtTo.Text = "me@localhost"
                             Mail.TxtSubject.Text = "Dyberry alert"
                             Main.Button1.PerformClick()
                         End Sub)
        Assert.Equal({Dyberry, "40", "wml2:value", "200", "", "6.5", "For future use", "For future use", "gage@localhost", "",
                      "me@localhost", "Dyberry alert", "This is only a test"}, File.ReadAllLines(Path.Combine(folder, "inet.txt")))
        Run(Sub()
                Assert.Equal(Dyberry, Main.ComboBox1.SelectedItem)
                Assert.Equal("3 min. 20 sec.", Main.LbLTimeSet.Text)
                Assert.Equal("6.5", Main.TxtWarning.Text)
                Assert.Equal("Dyberry alert", Mail.TxtSubject.Text)
            End Sub, folder)
    End Sub

    <Fact>
    Public Sub ExitTheProgramAndClosingTheWindowAlsoWriteInetTxt()
        Dim ways As Action() = {Sub() Main.ExitTheProgramToolStripMenuItem.PerformClick(), Sub() Main.Close()}
        For Each way In ways
            Dim folder = Run(Sub()
                                 Main.TxtWarning.Text = "4"
                                 way()
                             End Sub)
            Assert.Equal("4", File.ReadAllLines(Path.Combine(folder, "inet.txt"))(5))
        Next
    End Sub

    <Fact>
    Public Sub PickingAGagePutsItInTheEmailSubject()
        Run(Sub()
                Main.ComboBox1.SelectedItem = Dyberry
                Assert.Equal(Dyberry, Mail.TxtSubject.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheIntervalLabelShowsSecondsUpToAMinuteThenMinutesAndSeconds()
        Run(Sub()
                For Each pair In {(45, "45 sec."), (60, "60 sec."), (61, "1 min. 1 sec."), (3600, "60 min. 0 sec.")}
                    Main.HScroll1.Value = pair.Item1
                    GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                        Invoke(Main.HScroll1, {New ScrollEventArgs(ScrollEventType.ThumbPosition, pair.Item1)})
                    Assert.Equal(pair.Item2, Main.LbLTimeSet.Text)
                Next
            End Sub)
    End Sub
End Class
