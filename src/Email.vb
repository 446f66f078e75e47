Imports System.Net.Mail
Imports System

Public Class Email

    Dim message As Net.Mail.MailMessage
    ''' <summary>
    ''' One SmtpClient lives as long as the form, so each Send click sets its host, port, SSL,
    ''' credentials and timeout again before sending.
    ''' </summary>
    Dim smtp As New Net.Mail.SmtpClient()

    ''' <summary>
    ''' Holds one character of the From address during the scan in Button1_Click, while finish
    ''' collects the domain found after the '@'.
    ''' </summary>
    Private Property isnumber As String

    Private Property finish As String

    Dim WhatTime As String
    Dim WhatLevel As String


    ''' <summary>
    ''' Builds and sends the warning email: it checks the three required boxes, works out the SMTP
    ''' server from the sender's domain, writes the body from the main window's time and warning
    ''' level, and sends over SSL.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim l As Integer

        If TxtFrom.Text = "" Or TxtPsswd.Text = "" Or TxtTo.Text = "" Then
            MsgBox("You need to fill out the 'From' address, 'Password' and the 'To' address")
        Else
            Me.UseWaitCursor = True


            For l = 1 To Len(TxtFrom.Text)
                isnumber = Mid(TxtFrom.Text, l, 1)
                If Asc(isnumber) = Asc("@") Then finish = Mid(TxtFrom.Text, l + 1, 100)
            Next

            ' Uppercased so the provider checks below match whatever case was typed.
            finish = UCase(finish)

            ' Some domains are swapped for a different server domain. For example, HOTMAIL.COM
            ' gives the host "smtp.LIVE.COM".
            If finish = "HOTMAIL.COM" Then finish = "LIVE.COM"

            If finish = "EMBARKMAIL.COM" Then finish = "CENTURYLINK.NET"

            If finish = "YAHOO.COM" Then finish = "MAIL.YAHOO.COM"

            If finish = "NETZERO.NET" Then finish = "NETZERO.COM"

            smtp.Host = "smtp." & finish
            smtp.Port = 587

            ' These two providers use port 465; all others use 587.
            If finish = "VERIZON.NET" Or finish = "NETZERO.COM" Then smtp.Port = 465


            ' The main window's time label is used when it has text.
            If Not Inetfrm.LblTimeDate.Text = "" Then
                WhatTime = Inetfrm.LblTimeDate.Text
            Else
                ' The date is turned into text using the current culture's format.
                WhatTime = DateTime.Now
            End If

            If Not Inetfrm.TxtWarning.Text = "" Then
                WhatLevel = Inetfrm.TxtWarning.Text
            Else
                WhatLevel = "(Not Set)"
            End If

            ' An unchecked box on the main window marks the message as a test.
            If Inetfrm.CheckBox1.Checked = False Then
                ' With level "12" at time T, the body reads "**THIS IS A TEST**. The warning level
                ' of 12 feet was reached on T".
                TxtMessage.Text = "**THIS IS A TEST**. The warning level of " + WhatLevel + " feet was reached on " + WhatTime
            Else
                TxtMessage.Text = "The warning level of " + WhatLevel + " feet was reached on " + WhatTime
            End If

            Try
                ' The MailMessage constructor throws FormatException for a badly formed From or To
                ' address, so the handler resets the cursor and returns before anything is sent.
                message = New Net.Mail.MailMessage(TxtFrom.Text, TxtTo.Text, TxtSubject.Text, TxtMessage.Text)
            Catch k As FormatException
                Me.UseWaitCursor = False
                MessageBox.Show(k.Message, "Email Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            smtp.EnableSsl = True

            ' The From address is also used as the login user name.
            smtp.Credentials = New System.Net.NetworkCredential(TxtFrom.Text, TxtPsswd.Text)     '(user, password)
            ' 15000 ms is 15 seconds.
            smtp.Timeout = 15000

            Try
                smtp.Send(message)
                ' WhatTime is reused to stamp the success message in the main window's status bar.
                WhatTime = DateTime.Now
                Inetfrm.ToolStripStatusLabel1.Text = WhatTime & " Your message has been sent."
                Me.UseWaitCursor = False

            Catch k As Net.Mail.SmtpException
                Me.UseWaitCursor = False
                ' Only the name of the SMTP status code is shown, not the full exception text.
                MessageBox.Show(k.StatusCode.ToString(), "Email Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

        End If


    End Sub

    ''' <summary>
    ''' The label shows the main window's warning stage, or a prompt to set it when that box is
    ''' empty.
    ''' </summary>
    Private Sub Email_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Replaces the designer's default subject with the main window's selection.
        TxtSubject.Text = Inetfrm.ComboBox1.Text

        If Not Inetfrm.TxtWarning.Text = "" Then
            Label5.Text = "Warning stage = " + Inetfrm.TxtWarning.Text + " feet"
        Else
            Label5.Text = "Set warning stage in main window"
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Hides the form rather than closing it, so the entered values remain.
        Me.Visible = False
    End Sub

    Private Sub TxtSubject_TextChanged(sender As Object, e As EventArgs) Handles TxtSubject.TextChanged

    End Sub

    Private Sub TxtFrom_TextChanged(sender As Object, e As EventArgs) Handles TxtFrom.TextChanged

    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs)

    End Sub
End Class
