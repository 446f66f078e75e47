''' <summary>
''' Starts the program through its own start (My.Application) on a thread of its own, in a
''' working folder of its own, and runs a test's steps once the main window is shown; then
''' the window is closed as a user closes it. Each message box is closed and its text kept.
''' </summary>
Friend Module Program

    Public ReadOnly Dyberry As String = "01429500," & ChrW(160) & "Dyberry Creek near Honesdale, PA" & ChrW(160)

    ''' <summary>The texts of the message boxes shown so far, in order.</summary>
    <ThreadStatic> Public Shown As List(Of String)

    ''' <summary>The main window, as the program's own code reaches it.</summary>
    Public ReadOnly Property Main As GageCheck.Inetfrm
        Get
            Return GageCheck.My.MyProject.Forms.Inetfrm
        End Get
    End Property

    ''' <summary>The e-mail window, as the program's own code reaches it.</summary>
    Public ReadOnly Property Mail As GageCheck.Email
        Get
            Return GageCheck.My.MyProject.Forms.Email
        End Get
    End Property

    ''' <summary>Writes the water-data stand-in's readings file: lines of site,parameter,time,value.</summary>
    Public Sub Readings(ParamArray lines As String())
        File.WriteAllLines(Environment.GetEnvironmentVariable("GAGE_READINGS"), lines)
    End Sub

    ''' <summary>The messages the mail server stand-in has received, oldest first.</summary>
    Public Function Messages() As String()
        Return Directory.GetFiles(Environment.GetEnvironmentVariable("GAGE_MAIL"), "*.txt").OrderBy(Function(f) f).Select(Function(f) File.ReadAllText(f)).ToArray()
    End Function

    Private Function NewFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "gagecheck-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>A new working folder whose inet.txt holds these lines.</summary>
    Public Function Settings(ParamArray lines As String()) As String
        Dim folder = NewFolder()
        File.WriteAllLines(Path.Combine(folder, "inet.txt"), lines)
        Return folder
    End Function

    ''' <summary>Runs the program in folder (a new one when none is given) and returns the folder.</summary>
    Public Function Run(steps As Action, Optional folder As String = Nothing) As String
        If folder Is Nothing Then folder = NewFolder()
        Dim failure As Exception = Nothing
        Dim ui As New Thread(
            Sub()
                Directory.SetCurrentDirectory(folder)
                Shown = New List(Of String)
                Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler closer.Tick, AddressOf CloseMessageBoxes
                closer.Start()
                Dim window = Main
                AddHandler window.Shown,
                    Sub()
                        Try
                            steps()
                        Catch ex As Exception
                            failure = ex
                        End Try
                        If Not window.IsDisposed Then window.Close()
                    End Sub
                GageCheck.My.MyProject.Application.Run(New String() {})
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        If Not ui.Join(TimeSpan.FromMinutes(5)) Then Throw New TimeoutException("The program did not close.")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
        Return folder
    End Function

    ''' <summary>Picks a gage and retrieves its data as a user does; False if no page came.</summary>
    Public Function Retrieve(gage As String) As Boolean
        Main.ComboBox1.SelectedItem = gage
        Main.Command2.PerformClick()
        Return WaitFor(Function() Not Main.Timer2.Enabled, 10)
    End Function

    ''' <summary>How many readings the log, inetgw.txt, holds.</summary>
    Public Function Logged() As Integer
        Return If(File.Exists("inetgw.txt"), File.ReadAllLines("inetgw.txt").Length, 0)
    End Function

    ''' <summary>Lets the program run until done() holds; False if seconds pass first.</summary>
    Public Function WaitFor(done As Func(Of Boolean), seconds As Double) As Boolean
        Dim giveUp = Date.Now.AddSeconds(seconds)
        Do Until done()
            If Date.Now > giveUp Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return True
    End Function

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Shown.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
            box.Close()
        Next
    End Sub
End Module
