''' <summary>
''' Checks Retrieve (Command2) and the timer cycle against pages built from the lines Readings
''' writes, each gage showing only its own site's readings. An empty entry or a basin heading is
''' refused before Timer2 starts or xml.txt appears. A default proxy that accepts connections but
''' never answers, with HScroll2 at 5, makes the timeout box appear between 5 and 8 seconds; the
''' proxy is put back afterwards. Command5 starts and stops the cycles. A shrunk Timer1 interval
''' lets 15 cycles under five minutes raise HScroll1's floor from 15 to 300.
''' </summary>
Public Class RetrieveTests

    Private Shared ReadOnly Trenton As String = "01463500," & ChrW(160) & "Delaware River at Trenton NJ" & ChrW(160) & "(Pennsylvania side)"

    <Fact>
    Public Sub RetrieveThenGetShowsEachGagesOwnReadings()
        Readings("01429500,00060,2026-12-15T08:00:00.000-05:00,96.4", "01429500,00065,2026-12-15T08:00:00.000-05:00,2.31",
                 "01429500,00065,2026-12-15T07:45:00.000-05:00,2.29", "01463500,00065,2026-12-15T08:00:00.000-05:00,9.87",
                 "01463500,00060,2026-12-15T08:00:00.000-05:00,12800")
        Run(Sub()
                Assert.True(Retrieve(Dyberry))
                Main.Command3.PerformClick()
                Assert.Equal({"2.31", "96.4"}, {Main.Text5.Text, Main.Text6.Text})
                Assert.True(Retrieve(Trenton))
                Main.Command3.PerformClick()
                Assert.Equal({"9.87", "12800"}, {Main.Text5.Text, Main.Text6.Text})
                Assert.Equal(2, File.ReadAllLines("inetgw.txt").Length)
                Assert.Empty(Shown)
            End Sub)
    End Sub

    <Fact>
    Public Sub ABasinHeadingOrAnEmptyEntryIsRefusedAndNothingIsFetched()
        Run(Sub()
                Main.ComboBox1.SelectedIndex = -1
                Main.ComboBox1.Text = ""
                Main.Command2.PerformClick()
                Main.ComboBox1.SelectedItem = "Lehigh River Basin"
                Main.Command2.PerformClick()
                Assert.Equal(Enumerable.Repeat("There is no valid Gage number selected. You need to re-select or re-enter a valid USGS Gage number.", 2), Shown)
                Assert.False(Main.Timer2.Enabled)
                WaitFor(Function() False, 1)
                Assert.False(File.Exists("xml.txt"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ALoadThatGetsNoAnswerReportsTheTimeOut()
        Dim silent As New TcpListener(IPAddress.Loopback, 0)
        silent.Start()
        Dim proxy = WebRequest.DefaultWebProxy
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & CType(silent.LocalEndpoint, IPEndPoint).Port)
        Try
            Run(Sub()
                    Main.HScroll2.Value = 5
                    Dim started = Date.Now
                    Main.ComboBox1.SelectedItem = Dyberry
                    Main.Command2.PerformClick()
                    Assert.True(WaitFor(Function() Shown.Count > 0, 8))
                    Assert.InRange((Date.Now - started).TotalSeconds, 5, 8)
                    Assert.Equal({"The website could not be loaded before a timeout occurred at 5 seconds."}, Shown)
                    Assert.False(File.Exists("xml.txt"))
                End Sub)
        Finally
            WebRequest.DefaultWebProxy = proxy
            silent.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub TheTimerFetchesAndParsesEachCycleUntilItIsTurnedOff()
        Readings("01429500,00060,2026-12-15T08:00:00.000-05:00,96.4", "01429500,00065,2026-12-15T08:00:00.000-05:00,2.31")
        Dim folder = Settings(Dyberry, "40", "wml2:value", "15")
        Run(Sub()
                Main.Command5.PerformClick()
                Assert.True(WaitFor(Function() File.Exists("inetgw.txt"), 17))
                Assert.Equal({"2.31", "96.4"}, {Main.Text5.Text, Main.Text6.Text})
                Readings("01429500,00060,2026-12-15T08:00:00.000-05:00,96.4", "01429500,00065,2026-12-15T08:00:00.000-05:00,2.31",
                         "01429500,00060,2026-12-15T08:15:00.000-05:00,131", "01429500,00065,2026-12-15T08:15:00.000-05:00,2.58")
                Assert.True(WaitFor(Function() Logged() = 2, 17))
                Assert.Equal({"2.58", "131"}, {Main.Text5.Text, Main.Text6.Text})
                Main.Command5.PerformClick()
                Dim count = Main.TxtTimeCount.Text
                WaitFor(Function() False, 2)
                Assert.Equal(count, Main.TxtTimeCount.Text)
                Assert.Empty(Shown)
            End Sub, folder)
    End Sub

    <Fact>
    Public Sub After15CyclesUnderFiveMinutesTheIntervalFloorRisesToFiveMinutes()
        Readings("01429500,00060,2026-12-15T08:00:00.000-05:00,96.4", "01429500,00065,2026-12-15T08:00:00.000-05:00,2.31")
        Dim folder = Settings(Dyberry, "40", "wml2:value", "15")
        Run(Sub()
                Assert.True(Retrieve(Dyberry))
                Main.Command5.PerformClick()
                ' A tick of 50 ms in place of a second: the cycles count ticks, not time.
                Main.Timer1.Interval = 50
                Assert.True(WaitFor(Function() Logged() = 14, 30))
                Assert.Equal(15, Main.HScroll1.Minimum)
                Assert.True(WaitFor(Function() Logged() = 15, 5))
                Assert.Equal({300, 300}, {Main.HScroll1.Minimum, Main.HScroll1.Value})
                Assert.Equal("5 min. 0 sec.", Main.LbLTimeSet.Text)
            End Sub, folder)
    End Sub
End Class
