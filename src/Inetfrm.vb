''' <summary>
''' Polls a web service on a timer for a stream gage's stage and discharge, logs each reading, and
''' sends an email alert when the stage reaches a warning level. Timer1 counts seconds up to the
''' interval set on HScroll1. Six seconds before the end it clicks Command2, which builds the
''' request address from the digits in the selected gage entry and loads it in WebBrowser1, while
''' Timer2 applies the timeout set on HScroll2. When the page finishes, its text goes to xml.txt,
''' and one second before the end Command3 reads that file, takes the text after the first two lines
''' that contain the search text in Text4, and appends a row to inetgw.txt. Settings are read from
''' inet.txt on load and written back in the same line order on close.
''' </summary>
Public Class Inetfrm

    ''' <summary>
    ''' Reused for two things: the elapsed seconds in Timer1_Tick and the current record length in
    ''' Command3_Click, so neither handler can count on it keeping its value between events.
    ''' </summary>
    Private Property Counter As Integer
    ''' <summary>
    ''' Counts the matches Command3_Click has captured: at 0 the next match goes to bingo, at 1 to
    ''' bingo2, and from 2 on any further matches are ignored.
    ''' </summary>
    Private Property dontwrite As Object
    ''' <summary>
    ''' Set from the parsed stage and from TxtWarning in Command3_Click and compared there to decide
    ''' whether to send a flood alert.
    ''' </summary>
    Dim Stageval As Double
    Dim Warnval As Double

    Private Property searchstring As String
    Private Property bingo As String
    Private Property bingo2 As String
    Private Property finish As String
    Private Property finish2 As String
    Private Property isnumber As String
    Private Property timeval As Integer
    Private Property minutes As Double
    Private Property seconds As Double
    Private Property textisrunning As Integer
    Private Property trigger As Integer
    Private Property trigger2 As Integer
    Private Property counter2 As Integer
    ''' <summary>
    ''' Counts the polls completed while HScroll1's minimum is below 300. After 15 of them the
    ''' minimum interval is raised to 300 seconds.
    ''' </summary>
    Private Property safecount As Integer
    Private Property oAttch As Object
    Private Property looptimes As Integer

    Private Sub Inetfrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LbLTimeSet.Text = "60 sec."
        ' Lines are read in the order Inetfrm_FormClosed writes them. Lines whose values go unused
        ' are still read so that the later fields stay aligned.
        If My.Computer.FileSystem.FileExists("inet.txt") Then
            Dim sr As New System.IO.StreamReader("inet.txt")

            ' blank and time are untyped, so time is converted late. Its value must be numeric and
            ' within HScroll1's range when it is assigned.
            Dim blank, time
            Dim combo, dum1, dum2, dum3, dum30 As String
            combo = sr.ReadLine()
            ' A missing line also takes this default, because Nothing compares equal to an empty
            ' string in VB.
            If combo = "" Then combo = "USGS Stream Gages for Pennsylvania,"
            ComboBox1.SelectedItem = combo
            blank = sr.ReadLine()
            Text4.Text = sr.ReadLine()
            time = sr.ReadLine()
            HScroll1.Value = time
            If time <= 60 Then LbLTimeSet.Text = time & " sec."
            If time > 60 Then
                ' For example, 125 seconds gives Int(2.08) = 2 minutes and 125 - 120 = 5 seconds,
                ' shown as "2 min. 5 sec.".
                minutes = Int(time / 60)
                seconds = time - minutes * 60
                LbLTimeSet.Text = minutes & " min. " & seconds & " sec."
            End If
            TxtURL.Text = sr.ReadLine()
            TxtWarning.Text = sr.ReadLine()
            dum1 = sr.ReadLine()
            dum2 = sr.ReadLine()
            Email.TxtFrom.Text = sr.ReadLine()
            dum3 = sr.ReadLine()
            Email.TxtTo.Text = sr.ReadLine()
            Email.TxtSubject.Text = sr.ReadLine()
            dum30 = sr.ReadLine()
            sr.Close()
            sr.Dispose()
        End If
    End Sub

    Private Sub Inetfrm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        Me.Cursor = Cursors.WaitCursor

        ' Both timers are stopped first so that no tick fires a fetch or a parse while the form is
        ' shutting down.
        Timer1.Enabled = False
        Timer2.Enabled = False

        ' inet.txt is overwritten on every close, and its line order must match what Inetfrm_Load
        ' expects.
        Dim sw As New System.IO.StreamWriter("inet.txt")
        sw.WriteLine(ComboBox1.SelectedItem)
        sw.WriteLine(HScroll2.Value)
        sw.WriteLine(Text4.Text)
        sw.WriteLine(HScroll1.Value)
        sw.WriteLine(TxtURL.Text)
        sw.WriteLine(TxtWarning.Text)
        ' These placeholder lines take the positions that Load reads into dum1 and dum2.
        sw.WriteLine("For future use")
        sw.WriteLine("For future use")
        sw.WriteLine(Email.TxtFrom.Text)
        sw.WriteLine("")
        sw.WriteLine(Email.TxtTo.Text)
        sw.WriteLine(Email.TxtSubject.Text)
        sw.WriteLine("This is only a test")
        sw.Close()

        WebBrowser1.Stop()
        WebBrowser1.Dispose()

        Email.Close()


    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The interval is read on every tick, so moving the slider takes effect within the current
        ' cycle.
        trigger = HScroll1.Value
        ' Timer1.Tag holds the running count; an empty Tag counts as 0.
        Counter = Val(Timer1.Tag)
        Timer1.Tag = Counter + 1
        If Counter <= 60 Then TxtTimeCount.Text = Counter & " sec."
        If Counter > 60 Then
            minutes = Int(Counter / 60)
            seconds = Counter - minutes * 60
            TxtTimeCount.Text = minutes & " min. " & seconds & " sec."
        End If
        ' With an interval of 60, the fetch starts at second 54. That gives the page about five
        ' seconds to load before Command3 reads xml.txt at second 59.
        If Counter = trigger - 6 Then
            Text5.Text = ""
            Text6.Text = ""
            LblTimeDate.Text = ""
            Command2.PerformClick()
        End If
        ' The check on the minimum being below 300 makes this step stop once the minimum has been
        ' raised.
        If HScroll1.Minimum < 300 And Counter = trigger - 1 Then
            safecount = safecount + 1
            If safecount >= 15 Then
                HScroll1.Minimum = 300
                HScroll1.Value = 300
                timeval = HScroll1.Value
                minutes = Int(timeval / 60)
                seconds = timeval - minutes * 60
                LbLTimeSet.Text = minutes & " min. " & seconds & " sec."
            End If
        End If
        ' Reads the downloaded page and restarts the count for the next cycle.
        If Counter = trigger - 1 Then
            Command3.PerformClick()
            Timer1.Tag = 0
        End If
        ' The count also resets if it has passed the trigger, for example when the user lowers the
        ' interval below the current count.
        If Counter >= trigger - 1 Then
            Timer1.Tag = 0
            Counter = 0

        End If

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        trigger2 = HScroll2.Value
        ' Counts the seconds since Command2_Click reset the Tag to 0 and started navigating.
        counter2 = Val(Timer2.Tag) + 1
        Timer2.Tag = counter2
        Label2.Text = counter2
        ' On timeout the browser is stopped. Inetfrm_DocumentCompleted also turns Timer2 off, so
        ' whichever happens first ends the wait.
        If counter2 = trigger2 Then
            Timer2.Tag = 0
            Timer2.Enabled = False
            MsgBox("The website could not be loaded before a timeout occurred at " & Label2.Text & " seconds.")
            WebBrowser1.Stop()
            Label2.Text = ""
        End If
        If counter2 >= trigger2 Then
            Timer2.Tag = 0
            counter2 = 0
        End If
    End Sub

    Private Sub Command2_Click(sender As Object, e As EventArgs) Handles Command2.Click
        Text5.Text = ""
        Text6.Text = ""

        bingo = ComboBox1.SelectedItem
        ' An empty selection falls back to whatever the user typed into the combo box.
        If bingo = "" Then bingo = ComboBox1.Text
        Email.TxtSubject.Text = bingo
        finish = ""
        ' Only the first 25 characters are scanned. Every digit and period among them is kept, so
        ' "12345 Creek" yields "12345".
        looptimes = Len(bingo)
        If looptimes > 25 Then looptimes = 25 '06/16/2014
        For i = 1 To looptimes
            isnumber = Mid(bingo, i, 1)
            If Asc(isnumber) = 46 Then finish = finish & isnumber
            If Asc(isnumber) >= 48 And Asc(isnumber) <= 57 Then finish = finish & isnumber
        Next
        TxtURL.Text = "http://waterservices.usgs.gov/nwis/iv/?format=waterml,2.0&sites=" & finish & "&parameterCd=00060,00065"

        If Strings.Left(TxtURL.Text, 29) <> "http://waterservices.usgs.gov" Then
            Timer1.Enabled = False
            MsgBox("No valid web address - you need to re-select or re-enter a valid USGS Gage number.")
            Return
        End If

        searchstring = Strings.Left(bingo, 1)
        ' The entry must start with a digit. AndAlso keeps Asc from being called on an empty
        ' string.
        If searchstring <> "" AndAlso (Asc(searchstring) >= 48 And Asc(searchstring) <= 57) Then
            Timer2.Tag = 0
            Timer2.Enabled = True
            ' Navigate returns at once, and xml.txt is written later in
            ' WebBrowser1_DocumentCompleted.
            WebBrowser1.Navigate(TxtURL.Text)
        Else
            Timer1.Enabled = False
            MsgBox("There is no valid Gage number selected. You need to re-select or re-enter a valid USGS Gage number.")
            Return
        End If
        bingo = ""
        ' In manual mode (Timer1 off) the user is prompted to read the result after the page
        ' loads.
        If Timer1.Enabled = False Then
            Command3.Focus()
            ToolStripStatusLabel1.Text = " Click the Get Stage/Discharge button to continue."
        End If
    End Sub

    Private Sub Command3_Click(sender As Object, e As EventArgs) Handles Command3.Click

        Text5.Text = ""
        Text6.Text = ""

        Label9.Text = "Time out after " & HScroll2.Value & " sec."
        ToolStripStatusLabel1.Text = ""
        Dim sr As System.IO.StreamReader = Nothing
        ' The log is opened in append mode before xml.txt is checked, so inetgw.txt is created
        ' even when no reading is found.
        Dim sw As New System.IO.StreamWriter("inetgw.txt", True)
        If My.Computer.FileSystem.FileExists("xml.txt") Then
            sr = New System.IO.StreamReader("xml.txt") ' This file was written in the previous subprogram

            Dim record As String

            dontwrite = 0
            bingo = ""
            bingo2 = ""
            finish = ""
            finish2 = ""


            ' Text4 holds the marker text that comes just before each wanted value in the
            ' downloaded page.
            searchstring = Text4.Text
            record = sr.ReadLine
            Do Until record Is Nothing
                Counter = Len(record)
                For i As Integer = 1 To Counter

                    ' A match captures the next 75 characters. Setting i to Counter ends the scan
                    ' of that line, so each line gives at most one capture. An empty search text
                    ' matches at position 1 of the first two lines.
                    If (Mid(record, i, Len(searchstring)) = searchstring) And (dontwrite = 0) Then
                        bingo = Mid(record, i + Len(searchstring), 75)
                        dontwrite = dontwrite + 1
                        i = Counter
                    ElseIf (Mid(record, i, Len(searchstring)) = searchstring) And (dontwrite = 1) Then
                        bingo2 = Mid(record, i + Len(searchstring), 75)
                        dontwrite = dontwrite + 1
                        i = Counter
                    End If
                Next
                record = sr.ReadLine

            Loop
        End If

        'next two lines are the initialization test - if no entry in the textbox, display a warning and exit.

        If bingo = "" Or bingo2 = "" Then
            ' The log writer is closed on this early exit as well, so the append handle is not
            ' left open.
            MsgBox("The Stage and/or Discharge couldn't be found")
            If sr IsNot Nothing Then sr.Close()
            sw.Close()
            Exit Sub
        End If

        ' Every digit and period in the 75-character window is joined, including any after the
        ' value itself: "7.1 at 08" gives "7.108".
        For i = 1 To Len(bingo) '06/09/2014 - should fix the longer string that needs to be deciphered.

            'Scans the string for all the numbers in the line and compiles a new value called finish.
            isnumber = Mid(bingo, i, 1)
            If Asc(isnumber) = 46 Then finish = finish & isnumber
            If Asc(isnumber) >= 48 And Asc(isnumber) <= 57 Then finish = finish & isnumber

        Next
        For i = 1 To Len(bingo2) '06/09/2014 - should fix the longer string that needs to be deciphered.

            'Scans the string for all the numbers in the line and compiles a new value called finish2.
            isnumber = Mid(bingo2, i, 1)
            If Asc(isnumber) = 46 Then finish2 = finish2 & isnumber
            If Asc(isnumber) >= 48 And Asc(isnumber) <= 57 Then finish2 = finish2 & isnumber

        Next
        LblTimeDate.Text = Date.Now

        ' The smaller number is treated as the stage and the larger as the discharge; 3.2 and 450
        ' put 3.2 in Text5 and 450 in Text6. Val of an empty string is 0.
        If Val(finish) < Val(finish2) Then  'Keeps the smaller value in TextBox5 (stage is smaller)
            Text5.Text = finish
            Text6.Text = finish2
        Else
            Text5.Text = finish2
            Text6.Text = finish
        End If

        ' Writes three right-aligned columns, 12 characters each: time, stage, discharge.
        sw.WriteLine("{0,12}{1,12}{2,12}", LblTimeDate.Text, Text5.Text, Text6.Text)

        If sr IsNot Nothing Then sr.Close()
        sw.Close()

        Stageval = Val(Text5.Text)
        Warnval = Val(TxtWarning.Text)
        ' CheckBox1 acts as a latch. An alert fires only under automatic polling, with a positive
        ' warning level, and when no earlier alert is still latched.
        If (Warnval > 0) And (Timer1.Enabled = True) And (Stageval >= Warnval) And (CheckBox1.Checked = False) Then
            CheckBox1.Checked = True
            MsgBox("The flood stage has been exceeded")
            ' EAlert shows the Email form. The loop then waits until Email.Label5 has text, which
            ' TxtWarning_TextChanged fills in.
            EAlert.PerformClick()
            Do While Email.Label5.Text = ""
            Loop
            Email.Button1.PerformClick() 'send the email message

        ElseIf Stageval + 0.5 < Warnval Then
            ' The latch clears only when the stage drops more than 0.5 below the warning level.
            ' With a warning of 10 it clears below 9.5, so readings between 9.5 and 10 don't raise
            ' a new alert.
            CheckBox1.Checked = False
        End If

    End Sub


    Private Sub Command5_Click(sender As Object, e As EventArgs) Handles Command5.Click
        ' Toggles automatic polling. The interval slider is locked while polling runs.
        If Timer1.Enabled = True Then
            Timer1.Enabled = False
            HScroll1.Enabled = False
        Else
            HScroll1.Enabled = True
            Timer1.Enabled = True
            ' An interval of 1000 ms makes each Timer1 tick one second of the count.
            Timer1.Interval = 1000
        End If

    End Sub

    ''' <summary>
    ''' Updates the time-out label.
    ''' </summary>
    Private Sub HScroll2_Scroll(sender As Object, e As ScrollEventArgs) Handles HScroll2.Scroll
        Label9.Text = "Time out after " & HScroll2.Value & " sec."
    End Sub

    ''' <summary>
    ''' Shows the polling interval.
    ''' </summary>
    Private Sub HScroll1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScroll1.Scroll

        ' Uses the same seconds and minutes formatting as Inetfrm_Load.
        timeval = HScroll1.Value
        If timeval <= 60 Then LbLTimeSet.Text = timeval & " sec."
        If timeval > 60 Then
            minutes = Int(timeval / 60)
            seconds = timeval - minutes * 60
            LbLTimeSet.Text = minutes & " min. " & seconds & " sec."
        End If

    End Sub
    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Overwrites xml.txt with the page text, which Command3_Click reads on the next step.
        Dim sw As New System.IO.StreamWriter("xml.txt")
        Timer2.Enabled = False
        sw.Write(WebBrowser1.DocumentText)
        sw.Close()
        WebBrowser1.Stop() 'Turn off the spinning icon
    End Sub

    Private Sub EAlert_Click(sender As Object, e As EventArgs) Handles EAlert.Click
        Email.Show()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Keeps the email subject in step with the chosen gage.
        Email.TxtSubject.Text = ComboBox1.SelectedItem
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.DaltanorEngineering.example")

    End Sub

    Private Sub QuitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitToolStripMenuItem.Click

    End Sub

    Private Sub ViewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewToolStripMenuItem.Click
        If My.Computer.FileSystem.FileExists("inetgw.txt") Then
            ' Shell returns the process id of the editor that opens the log.
            textisrunning = Shell("notepad.exe inetgw.txt", AppWinStyle.NormalFocus)
        Else
            MsgBox("The log file inetgw.txt couldn't be found - try loading and searching a website first.", vbInformation)
        End If
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteToolStripMenuItem.Click
        If My.Computer.FileSystem.FileExists("inetgw.txt") Then
            System.IO.File.Delete("inetgw.txt")
            MsgBox("The log file has been deleted.")
        End If
    End Sub

    Private Sub ExitTheProgramToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitTheProgramToolStripMenuItem.Click
        Close()

    End Sub

    Private Sub TxtWarning_TextChanged(sender As Object, e As EventArgs) Handles TxtWarning.TextChanged
        If TxtWarning.Text <> "" Then
            ' This label text is also what Command3_Click's wait loop checks before it sends the
            ' alert.
            Email.Label5.Text = "Warning stage = " & TxtWarning.Text & " feet"
        Else
            Email.Label5.Text = "Set warning stage in main window"
        End If
    End Sub

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub Version10BetaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Version10BetaToolStripMenuItem.Click

    End Sub

    Private Sub ABOUTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ABOUTToolStripMenuItem.Click

    End Sub

    Private Sub ManualOperationToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ToolTip1_Popup(sender As Object, e As PopupEventArgs) Handles ToolTip1.Popup

    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://waterdata.usgs.gov/nwis/subscribe?form=email")

    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click

    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click

    End Sub

    Private Sub GroupBox3_Enter(sender As Object, e As EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://waterdata.usgs.gov/nwis/subscribe?form=email")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        ToolStripStatusLabel1.Text = " Your message has been sent."
    End Sub

    Private Sub ToolStripStatusLabel1_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel1.Click

    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub GroupBox4_Enter(sender As Object, e As EventArgs) Handles GroupBox4.Enter

    End Sub
End Class
