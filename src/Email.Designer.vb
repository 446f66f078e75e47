<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Email
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Email))
        Me.TxtFrom = New System.Windows.Forms.TextBox()
        Me.TxtPsswd = New System.Windows.Forms.TextBox()
        Me.TxtTo = New System.Windows.Forms.TextBox()
        Me.TxtSubject = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TxtMessage = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TxtFrom
        '
        Me.TxtFrom.Location = New System.Drawing.Point(25, 42)
        Me.TxtFrom.Name = "TxtFrom"
        Me.TxtFrom.Size = New System.Drawing.Size(168, 20)
        Me.TxtFrom.TabIndex = 0
        Me.ToolTip2.SetToolTip(Me.TxtFrom, resources.GetString("TxtFrom.ToolTip"))
        '
        'TxtPsswd
        '
        Me.TxtPsswd.Location = New System.Drawing.Point(26, 97)
        Me.TxtPsswd.Name = "TxtPsswd"
        Me.TxtPsswd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPsswd.Size = New System.Drawing.Size(167, 20)
        Me.TxtPsswd.TabIndex = 1
        Me.ToolTip2.SetToolTip(Me.TxtPsswd, resources.GetString("TxtPsswd.ToolTip"))
        '
        'TxtTo
        '
        Me.TxtTo.Location = New System.Drawing.Point(26, 149)
        Me.TxtTo.Name = "TxtTo"
        Me.TxtTo.Size = New System.Drawing.Size(167, 20)
        Me.TxtTo.TabIndex = 2
        Me.ToolTip2.SetToolTip(Me.TxtTo, "Enter the email address where you want the alert sent.")
        '
        'TxtSubject
        '
        Me.TxtSubject.Location = New System.Drawing.Point(28, 199)
        Me.TxtSubject.Name = "TxtSubject"
        Me.TxtSubject.Size = New System.Drawing.Size(165, 20)
        Me.TxtSubject.TabIndex = 3
        Me.TxtSubject.Text = "This is a test"
        Me.ToolTip2.SetToolTip(Me.TxtSubject, "Enter the subject for the alert email.")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = """From"" Email Address"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(171, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Password (not saved on computer)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(23, 133)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = """To"" Email Address"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(27, 183)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Subject"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(28, 269)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(76, 29)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Test"
        Me.ToolTip2.SetToolTip(Me.Button1, "Send an email to the ""To"" address to test the connection.")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(122, 268)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(71, 30)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Done"
        Me.ToolTip2.SetToolTip(Me.Button2, "Return to the main form.")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TxtMessage
        '
        Me.TxtMessage.Location = New System.Drawing.Point(14, 304)
        Me.TxtMessage.Name = "TxtMessage"
        Me.TxtMessage.Size = New System.Drawing.Size(180, 20)
        Me.TxtMessage.TabIndex = 10
        Me.TxtMessage.Text = "This is only a test."
        Me.TxtMessage.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(31, 239)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(2, 15)
        Me.Label5.TabIndex = 11
        '
        'Email
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(230, 336)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtMessage)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtSubject)
        Me.Controls.Add(Me.TxtTo)
        Me.Controls.Add(Me.TxtPsswd)
        Me.Controls.Add(Me.TxtFrom)
        Me.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Name = "Email"
        Me.Text = "Setup Email Alert"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtFrom As System.Windows.Forms.TextBox
    Friend WithEvents TxtPsswd As System.Windows.Forms.TextBox
    Friend WithEvents TxtTo As System.Windows.Forms.TextBox
    Friend WithEvents TxtSubject As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents TxtMessage As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
