<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Inetfrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Inetfrm))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtTimeCount = New System.Windows.Forms.TextBox()
        Me.Command5 = New System.Windows.Forms.Button()
        Me.LbLTimeSet = New System.Windows.Forms.Label()
        Me.HScroll1 = New System.Windows.Forms.HScrollBar()
        Me.TxtURL = New System.Windows.Forms.TextBox()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HScroll2 = New System.Windows.Forms.HScrollBar()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LblTimeDate = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.TextBox()
        Me.Text6 = New System.Windows.Forms.TextBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EAlert = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TxtWarning = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TextLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ABOUTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Version10BetaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TermsAndConditionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FreeToDownloadUnrestrictedUseNoGuaranteesOrWarrantyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitTheProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Command2
        '
        Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.Location = New System.Drawing.Point(6, 19)
        Me.Command2.Name = "Command2"
        Me.Command2.Size = New System.Drawing.Size(121, 22)
        Me.Command2.TabIndex = 1
        Me.Command2.Text = "Retrieve Gage Data"
        Me.ToolTip1.SetToolTip(Me.Command2, "Click to manually retrieve XML data from the USGS stream gage listed above")
        Me.Command2.UseVisualStyleBackColor = True
        '
        'Command3
        '
        Me.Command3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command3.Location = New System.Drawing.Point(6, 49)
        Me.Command3.Name = "Command3"
        Me.Command3.Size = New System.Drawing.Size(121, 22)
        Me.Command3.TabIndex = 2
        Me.Command3.Text = "Get Stage/Discharge"
        Me.ToolTip1.SetToolTip(Me.Command3, "Click to have the program search the XML data for the flow stage and discharge," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "which are displayed below in the ""Results"" area." & _
        "")
        Me.Command3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtTimeCount)
        Me.GroupBox1.Controls.Add(Me.Command5)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(185, 151)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(205, 77)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Timer/Automatic Use"
        '
        'TxtTimeCount
        '
        Me.TxtTimeCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTimeCount.Location = New System.Drawing.Point(89, 21)
        Me.TxtTimeCount.Name = "TxtTimeCount"
        Me.TxtTimeCount.Size = New System.Drawing.Size(97, 20)
        Me.TxtTimeCount.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TxtTimeCount, "For display only.")
        '
        'Command5
        '
        Me.Command5.AllowDrop = True
        Me.Command5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command5.Location = New System.Drawing.Point(6, 21)
        Me.Command5.Name = "Command5"
        Me.Command5.Size = New System.Drawing.Size(70, 22)
        Me.Command5.TabIndex = 0
        Me.Command5.Text = "On/Off"
        Me.ToolTip1.SetToolTip(Me.Command5, resources.GetString("Command5.ToolTip"))
        Me.Command5.UseVisualStyleBackColor = True
        '
        'LbLTimeSet
        '
        Me.LbLTimeSet.AutoSize = True
        Me.LbLTimeSet.Location = New System.Drawing.Point(280, 203)
        Me.LbLTimeSet.Name = "LbLTimeSet"
        Me.LbLTimeSet.Size = New System.Drawing.Size(0, 13)
        Me.LbLTimeSet.TabIndex = 3
        '
        'HScroll1
        '
        Me.HScroll1.Enabled = False
        Me.HScroll1.LargeChange = 1
        Me.HScroll1.Location = New System.Drawing.Point(197, 200)
        Me.HScroll1.Maximum = 3600
        Me.HScroll1.Minimum = 15
        Me.HScroll1.Name = "HScroll1"
        Me.HScroll1.Size = New System.Drawing.Size(70, 20)
        Me.HScroll1.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.HScroll1, resources.GetString("HScroll1.ToolTip"))
        Me.HScroll1.Value = 60
        '
        'TxtURL
        '
        Me.TxtURL.Location = New System.Drawing.Point(473, 231)
        Me.TxtURL.Name = "TxtURL"
        Me.TxtURL.Size = New System.Drawing.Size(107, 20)
        Me.TxtURL.TabIndex = 5
        '
        'Text4
        '
        Me.Text4.Location = New System.Drawing.Point(473, 175)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(107, 20)
        Me.Text4.TabIndex = 6
        Me.Text4.Text = "wml2:value"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(470, 215)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "URL of Remote Computer"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(470, 153)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Search String"
        '
        'HScroll2
        '
        Me.HScroll2.Location = New System.Drawing.Point(464, 278)
        Me.HScroll2.Maximum = 120
        Me.HScroll2.Minimum = 5
        Me.HScroll2.Name = "HScroll2"
        Me.HScroll2.Size = New System.Drawing.Size(77, 17)
        Me.HScroll2.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.HScroll2, "Set a time limit for the information to load from the Internet - in case the URL " & _
                "is bad or the website is down.")
        Me.HScroll2.Value = 40
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(470, 309)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Label9"
        '
        'LblTimeDate
        '
        Me.LblTimeDate.AutoSize = True
        Me.LblTimeDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeDate.Location = New System.Drawing.Point(109, 22)
        Me.LblTimeDate.Name = "LblTimeDate"
        Me.LblTimeDate.Size = New System.Drawing.Size(10, 13)
        Me.LblTimeDate.TabIndex = 13
        Me.LblTimeDate.Tag = ""
        Me.LblTimeDate.Text = " "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(46, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Stage (ft)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(186, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Discharge (cfs)"
        '
        'Text5
        '
        Me.Text5.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(102, 42)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(69, 20)
        Me.Text5.TabIndex = 16
        '
        'Text6
        '
        Me.Text6.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(270, 42)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(81, 20)
        Me.Text6.TabIndex = 17
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(9, 261)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(379, 70)
        Me.WebBrowser1.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.WebBrowser1, "After a valid USGS Gage is selected and the ""Get HTML"" button is clicked (or the T" & _
                "imer is turned on), Gage data is displayed here in XML format (editing is not en" & _
                "abled).")
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(255, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 21
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Green
        Me.Label6.Location = New System.Drawing.Point(15, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(354, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Source of Stage and Discharge data: U.S. Geological Survey"
        '
        'EAlert
        '
        Me.EAlert.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EAlert.Location = New System.Drawing.Point(200, 18)
        Me.EAlert.Name = "EAlert"
        Me.EAlert.Size = New System.Drawing.Size(162, 22)
        Me.EAlert.TabIndex = 23
        Me.EAlert.Text = "Set-up Email Alert"
        Me.ToolTip1.SetToolTip(Me.EAlert, resources.GetString("EAlert.ToolTip"))
        Me.EAlert.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(362, 13)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Select Pennsylvania Stream Gage or other USGS gage number"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {
            "USGS Stream Gages for Pennsylvania,",
            "Delaware River Main Stem",
            "01426500," & ChrW(160) & "WEST BRANCH DELAWARE RIVER AT HALE EDDY NY" & ChrW(160),
            "01427207," & ChrW(160) & "DELAWARE RIVER AT LORDVILLE NY" & ChrW(160),
            "01427510," & ChrW(160) & "DELAWARE RIVER AT CALLICOON NY" & ChrW(160),
            "01434000," & ChrW(160) & "DELAWARE RIVER AT PORT JERVIS NY" & ChrW(160),
            "01438500," & ChrW(160) & "Delaware River at Montague NJ" & ChrW(160),
            "01446500," & ChrW(160) & "Delaware River at Belvidere NJ" & ChrW(160),
            "01446775," & ChrW(160) & "Bushkill Creek ab Rt 33 bridge at Tatamy, PA" & ChrW(160),
            "01446776," & ChrW(160) & "Bushkill Creek bl SR2017 bridge at Tatamy, PA" & ChrW(160),
            "01463500," & ChrW(160) & "Delaware River at Trenton NJ" & ChrW(160) & "(Pennsylvania side)",
            "Lackawaxen River Basin",
            "01428750," & ChrW(160) & "West Branch Lackawaxen River near Aldenville, PA" & ChrW(160),
            "01429000," & ChrW(160) & "West Branch Lackawaxen River at Prompton, PA" & ChrW(160),
            "01429500," & ChrW(160) & "Dyberry Creek near Honesdale, PA" & ChrW(160),
            "01430000," & ChrW(160) & "Lackawaxen River near Honesdale, PA" & ChrW(160),
            "01431500," & ChrW(160) & "Lackawaxen River at Hawley, PA" & ChrW(160),
            "01432110," & ChrW(160) & "Lackawaxen River at Rowland, PA" & ChrW(160),
            "Bush Kill Basin",
            "01439500," & ChrW(160) & "Bush Kill at Shoemakers, PA" & ChrW(160),
            "01439590," & ChrW(160) & "Little Bush Kill at Edgemere, PA" & ChrW(160),
            "Brodhead Creek Basin",
            "01440400," & ChrW(160) & "Brodhead Creek near Analomink, PA" & ChrW(160),
            "01440485," & ChrW(160) & "Swiftwater Creek at Swiftwater, PA" & ChrW(160),
            "01441495," & ChrW(160) & "Pocono Creek ab Wigwam Run near Stroudsburg, PA" & ChrW(160),
            "01442500," & ChrW(160) & "Brodhead Creek at Minisink Hills, PA" & ChrW(160),
            "Lehigh River Basin",
            "01447500," & ChrW(160) & "Lehigh River at Stoddartsville, PA" & ChrW(160),
            "01447680," & ChrW(160) & "Tunkhannock Creek near Long Pond, PA" & ChrW(160),
            "01447720," & ChrW(160) & "Tobyhanna Creek near Blakeslee, PA" & ChrW(160),
            "01447800," & ChrW(160) & "Lehigh R bl Francis E Walter Res nr White Haven PA" & ChrW(160),
            "01449000," & ChrW(160) & "Lehigh River at Lehighton, PA" & ChrW(160),
            "01449360," & ChrW(160) & "Pohopoco Creek at Kresgeville, PA" & ChrW(160),
            "01449800," & ChrW(160) & "Pohopoco Cr bl Beltzville Dam nr Parryville, PA" & ChrW(160),
            "01450500," & ChrW(160) & "Aquashicola Creek at Palmerton, PA" & ChrW(160),
            "01451000," & ChrW(160) & "Lehigh River at Walnutport, PA" & ChrW(160),
            "01451500," & ChrW(160) & "Little Lehigh Creek near Allentown, PA" & ChrW(160),
            "01451650," & ChrW(160) & "Little Lehigh Creek at Tenth St. Br. at Allentown" & ChrW(160),
            "01451800," & ChrW(160) & "Jordan Creek near Schnecksville, PA" & ChrW(160),
            "01452000," & ChrW(160) & "Jordan Creek at Allentown, PA" & ChrW(160),
            "01452500," & ChrW(160) & "Monocacy Creek at Bethlehem, PA" & ChrW(160),
            "01453000," & ChrW(160) & "Lehigh River at Bethlehem, PA" & ChrW(160),
            "01454700," & ChrW(160) & "Lehigh River at Glendon, PA" & ChrW(160),
            "Tohickon Creek Basin",
            "01459500," & ChrW(160) & "Tohickon Creek near Pipersville, PA" & ChrW(160),
            "Neshaminy Creek Basin",
            "01464645," & ChrW(160) & "NB Neshaminy Cr bl Lake Galena nr New Britain, PA" & ChrW(160),
            "01464720," & ChrW(160) & "NB Neshaminy Creek at Chalfont, PA" & ChrW(160),
            "01464750," & ChrW(160) & "Neshaminy Creek near Rushland, PA" & ChrW(160),
            "01464907," & ChrW(160) & "Little Neshaminy C at Valley Road nr Neshaminy PA" & ChrW(160),
            "01465200," & ChrW(160) & "Neshaminy Creek near Penns Park, PA" & ChrW(160),
            "01465500," & ChrW(160) & "Neshaminy Creek near Langhorne, PA" & ChrW(160) & "(Brownsville Rd.)",
            "Poquessing Creek Basin",
            "01465798," & ChrW(160) & "Poquessing Creek at Grant Ave. at Philadelphia, PA" & ChrW(160),
            "Pennypack Creek Basin",
            "01467031," & ChrW(160) & "Pennypack Creek at Horsham, PA" & ChrW(160),
            "01467036," & ChrW(160) & "Pennypack Creek trib at Hatboro, PA" & ChrW(160),
            "01467039," & ChrW(160) & "Pennypack Creek near Willow Grove, PA" & ChrW(160),
            "014670413," & ChrW(160) & "Pennypack Creek at Bethayres, PA" & ChrW(160),
            "01467042," & ChrW(160) & "Pennypack Creek at Pine Road, at Philadelphia, PA" & ChrW(160),
            "01467048," & ChrW(160) & "Pennypack Cr at Lower Rhawn St Bdg, Phila., PA" & ChrW(160),
            "Frankford Creek Basin",
            "01467086," & ChrW(160) & "Tacony Creek ab Adams Avenue, Philadelphia, PA" & ChrW(160),
            "01467087," & ChrW(160) & "Frankford Creek at Castor Ave, Philadelphia, PA" & ChrW(160),
            "Schuylkill River Basin",
            "01467688," & ChrW(160) & "WB Schuylkill River ab Pine Knot Disch at Duncott" & ChrW(160),
            "01467691," & ChrW(160) & "Oak Hill Disch 200 m bl Borehole at Duncott" & ChrW(160),
            "01467752," & ChrW(160) & "WB Schuylkill River ab West Cr near Pottsville, PA" & ChrW(160),
            "01467861," & ChrW(160) & "West Cr West Branch Schuylkill near Pottsville, PA" & ChrW(160),
            "01468500," & ChrW(160) & "Schuylkill River at Landingville, PA" & ChrW(160),
            "01469500," & ChrW(160) & "Little Schuylkill River at Tamaqua, PA" & ChrW(160),
            "01470500," & ChrW(160) & "Schuylkill River at Berne, PA" & ChrW(160),
            "01470755," & ChrW(160) & "Maiden Creek near Virginville, PA" & ChrW(160),
            "01470779," & ChrW(160) & "Tulpehocken Creek near Bernville, PA" & ChrW(160),
            "01470960," & ChrW(160) & "Tulpehocken Cr at Blue Marsh Damsite near Reading" & ChrW(160),
            "01471000," & ChrW(160) & "Tulpehocken Creek near Reading, PA" & ChrW(160),
            "01471510," & ChrW(160) & "Schuylkill River at Reading, PA" & ChrW(160),
            "01471875," & ChrW(160) & "Manatawny Creek near Spangsville, PA" & ChrW(160),
            "01472000," & ChrW(160) & "Schuylkill River at Pottstown, PA" & ChrW(160),
            "01472104," & ChrW(160) & "Schuylkill River at Vincent Dam at Linfield, PA" & ChrW(160),
            "01472157," & ChrW(160) & "French Creek near Phoenixville, PA" & ChrW(160),
            "01472198," & ChrW(160) & "Perkiomen Creek at East Greenville, PA" & ChrW(160),
            "01472199," & ChrW(160) & "West Branch Perkiomen Creek at Hillegass, PA" & ChrW(160),
            "01472620," & ChrW(160) & "East Branch Perkiomen Creek near Dublin, PA" & ChrW(160),
            "01472810," & ChrW(160) & "East Branch Perkiomen Creek near Schwenksville, PA" & ChrW(160),
            "01473000," & ChrW(160) & "Perkiomen Creek at Graterford, PA" & ChrW(160),
            "01473169," & ChrW(160) & "Valley Creek at PA Turnpike Br near Valley Forge" & ChrW(160),
            "014731969," & ChrW(160) & "E Un Trib Trout Ck US confluence nr Valley Forge" & ChrW(160),
            "014731995," & ChrW(160) & "Trout Ck btwn Gulph & Richards Rds nr Valley Forge" & ChrW(160),
            "01473205," & ChrW(160) & "Trout Ck US Rt 23 near Valley Forge,PA" & ChrW(160),
            "01473500," & ChrW(160) & "Schuylkill River at Norristown, PA" & ChrW(160),
            "01473900," & ChrW(160) & "Wissahickon Creek at Fort Washington, PA" & ChrW(160),
            "01474000," & ChrW(160) & "Wissahickon Creek at Mouth, Philadelphia, PA" & ChrW(160),
            "01474500," & ChrW(160) & "Schuylkill River at Philadelphia, PA" & ChrW(160),
            "Darby Creek Basin",
            "01475530," & ChrW(160) & "Cobbs Cr at U.S. Hghwy No. 1 at Philadelphia, PA" & ChrW(160),
            "014755456," & ChrW(160) & "Naylor Creek at Upper Darby, PA" & ChrW(160),
            "01475548," & ChrW(160) & "Cobbs Creek at Mt. Moriah Cemetery, Philadelphia" & ChrW(160),
            "Crum Creek Basin",
            "01475850," & ChrW(160) & "Crum Creek near Newtown Square, PA" & ChrW(160),
            "Ridley Creek Basin",
            "01476480," & ChrW(160) & "Ridley Creek at Media, PA" & ChrW(160),
            "Chester Creek Basin",
            "01477000," & ChrW(160) & "Chester Creek near Chester, PA" & ChrW(160),
            "Christina River Basin",
            "01478120," & ChrW(160) & "East Branch White Clay Creek at Avondale, PA" & ChrW(160),
            "01478245," & ChrW(160) & "White Clay Creek near Strickersville, PA" & ChrW(160),
            "01478650," & ChrW(160) & "WHITE CLAY CREEK AT NEWARK, DE" & ChrW(160),
            "01479820," & ChrW(160) & "Red Clay Creek near Kennett Square, PA" & ChrW(160),
            "01480015," & ChrW(160) & "RED CLAY CREEK NEAR STANTON, DE" & ChrW(160) & "(" & ChrW(160) & "no slope adj)",
            "01480300," & ChrW(160) & "West Branch Brandywine Creek near Honey Brook, PA" & ChrW(160),
            "01480400," & ChrW(160) & "Birch Run near Wagontown, PA" & ChrW(160),
            "01480500," & ChrW(160) & "West Branch Brandywine Creek at Coatesville, PA" & ChrW(160),
            "01480617," & ChrW(160) & "West Branch Brandywine Creek at Modena, PA" & ChrW(160),
            "01480638," & ChrW(160) & "Broad Run at Northbrook, PA" & ChrW(160),
            "01480675," & ChrW(160) & "Marsh Creek near Glenmoore, PA" & ChrW(160),
            "01480685," & ChrW(160) & "Marsh Creek near Downingtown, PA" & ChrW(160),
            "01480700," & ChrW(160) & "East Branch Brandywine Creek near Downingtown, PA" & ChrW(160),
            "01480870," & ChrW(160) & "East Branch Brandywine Creek below Downingtown, PA" & ChrW(160),
            "01481000," & ChrW(160) & "Brandywine Creek at Chadds Ford, PA" & ChrW(160),
            "01481500," & ChrW(160) & "BRANDYWINE CREEK AT WILMINGTON, DE" & ChrW(160),
            "Big Elk Creek Basin",
            "01494850," & ChrW(160) & "East Branch Big Elk Creek at Forestville, PA" & ChrW(160),
            "Susquehanna River Main Stem",
            "01515000," & ChrW(160) & "SUSQUEHANNA RIVER NEAR WAVERLY NY" & ChrW(160),
            "01531500," & ChrW(160) & "Susquehanna River at Towanda, PA" & ChrW(160),
            "01533400," & ChrW(160) & "Susquehanna River at Meshoppen, PA" & ChrW(160),
            "01536500," & ChrW(160) & "Susquehanna River at Wilkes-Barre, PA" & ChrW(160),
            "01538700," & ChrW(160) & "Susquehanna River at Bloomsburg, PA" & ChrW(160),
            "01540500," & ChrW(160) & "Susquehanna River at Danville, PA" & ChrW(160),
            "01553990," & ChrW(160) & "Susquehanna River above Dam at Sunbury, PA" & ChrW(160),
            "01554000," & ChrW(160) & "Susquehanna River at Sunbury, PA" & ChrW(160),
            "01570500," & ChrW(160) & "Susquehanna River at Harrisburg, PA" & ChrW(160),
            "01576000," & ChrW(160) & "Susquehanna River at Marietta, PA" & ChrW(160),
            "01578310," & ChrW(160) & "SUSQUEHANNA RIVER AT CONOWINGO, MD" & ChrW(160),
            "Chemung River Basin",
            "01516350," & ChrW(160) & "Tioga River near Mansfield, PA" & ChrW(160),
            "01516500," & ChrW(160) & "Corey Creek near Mainesburg, PA" & ChrW(160),
            "01518000," & ChrW(160) & "Tioga River at Tioga, PA" & ChrW(160),
            "01518420," & ChrW(160) & "Crooked Cr bl Catlin Hollow at Middlebury Center" & ChrW(160),
            "01518700," & ChrW(160) & "Tioga River at Tioga Junction, PA" & ChrW(160),
            "01518862," & ChrW(160) & "Cowanesque River at Westfield, PA" & ChrW(160),
            "01519200," & ChrW(160) & "Cowanesque River at Elkland, PA" & ChrW(160),
            "01520000," & ChrW(160) & "Cowanesque River near Lawrenceville, PA" & ChrW(160),
            "Owego-Wappasening Basin",
            "01513550," & ChrW(160) & "Choconut Creek near Choconut, PA" & ChrW(160),
            "01514850," & ChrW(160) & "Wappansening Creek near Windham Center, PA" & ChrW(160),
            "Towanda Creek Basin",
            "01531908," & ChrW(160) & "Towanda Creek near Franklindale, PA" & ChrW(160),
            "01532000," & ChrW(160) & "Towanda Creek near Monroeton, PA" & ChrW(160),
            "Tunkhannock Creek Basin",
            "01534000," & ChrW(160) & "Tunkhannock Creek near Tunkhannock, PA" & ChrW(160),
            "Lackawanna River Basin",
            "01534300," & ChrW(160) & "Lackawanna River near Forest City, PA" & ChrW(160),
            "01534500," & ChrW(160) & "Lackawanna River at Archbald, PA" & ChrW(160),
            "01534860," & ChrW(160) & "Lackawanna R bl Leggetts Creek at Scranton, PA" & ChrW(160),
            "01536000," & ChrW(160) & "Lackawanna River at Old Forge, PA" & ChrW(160),
            "Wapwallopen Creek Basin",
            "01538000," & ChrW(160) & "Wapwallopen Creek near Wapwallopen, PA" & ChrW(160),
            "Fishing Creek Basin",
            "01539000," & ChrW(160) & "Fishing Creek near Bloomsburg, PA" & ChrW(160),
            "01539700," & ChrW(160) & "Little Fishing Creek near Bloomsburg, PA" & ChrW(160),
            "01540000," & ChrW(160) & "Fishing Creek at Bloomsburg, PA." & ChrW(160),
            "West Branch Susquehanna River Basin",
            "01541000," & ChrW(160) & "West Branch Susquehanna River at Bower, PA" & ChrW(160),
            "01541200," & ChrW(160) & "WB Susquehanna River near Curwensville, PA" & ChrW(160),
            "01541303," & ChrW(160) & "West Branch Susquehanna River at Hyde, PA" & ChrW(160),
            "01541500," & ChrW(160) & "Clearfield Creek at Dimeling, PA" & ChrW(160),
            "01542500," & ChrW(160) & "WB Susquehanna River at Karthaus, PA" & ChrW(160),
            "01542810," & ChrW(160) & "Waldy Run near Emporium, PA" & ChrW(160),
            "01543000," & ChrW(160) & "Driftwood Br Sinnemahoning Cr at Sterling Run, PA" & ChrW(160),
            "01543500," & ChrW(160) & "Sinnemahoning Creek at Sinnemahoning, PA" & ChrW(160),
            "01543693," & ChrW(160) & "East Fork Sinnemahoning at Wharton Township, PA" & ChrW(160),
            "01543700," & ChrW(160) & "First Fork Sinnemahoning Creek at Wharton, PA" & ChrW(160),
            "01544000," & ChrW(160) & "First Fork Sinnemahoning Cr near Sinnemahoning, PA" & ChrW(160),
            "01544500," & ChrW(160) & "Kettle Creek at Cross Fork, PA" & ChrW(160),
            "01545000," & ChrW(160) & "Kettle Creek near Westport, PA" & ChrW(160),
            "01545500," & ChrW(160) & "West Branch Susquehanna River at Renovo, PA" & ChrW(160),
            "01545600," & ChrW(160) & "Young Womans Creek near Renovo, PA" & ChrW(160),
            "01545800," & ChrW(160) & "WB Susquehanna River at Lock Haven, PA" & ChrW(160),
            "01546400," & ChrW(160) & "Spring Creek at Houserville, PA" & ChrW(160),
            "01546500," & ChrW(160) & "Spring Creek near Axemann, PA" & ChrW(160),
            "01547100," & ChrW(160) & "Spring Creek at Milesburg, PA" & ChrW(160),
            "01547200," & ChrW(160) & "Bald Eagle Creek bl Spring Creek at Milesburg, PA" & ChrW(160),
            "01547500," & ChrW(160) & "Bald Eagle Creek at Blanchard, PA" & ChrW(160),
            "01547700," & ChrW(160) & "Marsh Creek at Blanchard, PA" & ChrW(160),
            "01547950," & ChrW(160) & "Beech Creek at Monument, PA" & ChrW(160),
            "01548005," & ChrW(160) & "Bald Eagle Creek near Beech Creek Station, PA" & ChrW(160),
            "01548303," & ChrW(160) & "Straight Run, Site 1, at Marsh Creek, PA" & ChrW(160),
            "01548500," & ChrW(160) & "Pine Creek at Cedar Run, PA" & ChrW(160),
            "01549500," & ChrW(160) & "Blockhouse Creek near English Center, PA" & ChrW(160),
            "01549700," & ChrW(160) & "Pine Creek bl L Pine Creek near Waterville, PA" & ChrW(160),
            "01549760," & ChrW(160) & "WB Susquehanna River at Jersey Shore, PA" & ChrW(160),
            "01550000," & ChrW(160) & "Lycoming Creek near Trout Run, PA" & ChrW(160),
            "01550500," & ChrW(160) & "Lycoming Creek near Williamsport, PA" & ChrW(160),
            "01551500," & ChrW(160) & "WB Susquehanna River at Williamsport, PA" & ChrW(160),
            "01552000," & ChrW(160) & "Loyalsock Creek at Loyalsockville, PA" & ChrW(160),
            "01552500," & ChrW(160) & "Muncy Creek near Sonestown, PA" & ChrW(160),
            "01553005," & ChrW(160) & "Muncy Creek near Muncy, PA" & ChrW(160),
            "01553240," & ChrW(160) & "W Br Susquehanna River at West Milton, PA" & ChrW(160),
            "01553500," & ChrW(160) & "West Branch Susquehanna River at Lewisburg, PA" & ChrW(160),
            "01553700," & ChrW(160) & "Chillisquaque Creek at Washingtonville, PA" & ChrW(160),
            "01553850," & ChrW(160) & "Chillisquaque Creek near Potts Grove, PA" & ChrW(160),
            "Penns Creek Basin",
            "01555000," & ChrW(160) & "Penns Creek at Penns Creek, PA" & ChrW(160),
            "East Mahantango Creek Basin",
            "01555500," & ChrW(160) & "East Mahantango Creek near Dalmatia, PA" & ChrW(160),
            "Juniata River Basin",
            "01556000," & ChrW(160) & "Frankstown Br Juniata River at Williamsburg, PA" & ChrW(160),
            "01557500," & ChrW(160) & "Bald Eagle Creek at Tyrone, PA" & ChrW(160),
            "01558000," & ChrW(160) & "Little Juniata River at Spruce Creek, PA" & ChrW(160),
            "01559000," & ChrW(160) & "Juniata River at Huntingdon, PA" & ChrW(160),
            "01559790," & ChrW(160) & "Raystown Branch Juniata River at Wolfsburg, PA" & ChrW(160),
            "01560000," & ChrW(160) & "Dunning Creek at Belden, PA" & ChrW(160),
            "01562000," & ChrW(160) & "Raystown Branch Juniata River at Saxton, PA" & ChrW(160),
            "01563200," & ChrW(160) & "Rays Br Juniata R bl Rays Dam nr Huntingdon, PA" & ChrW(160),
            "01563500," & ChrW(160) & "Juniata River at Mapleton Depot, PA" & ChrW(160),
            "01564500," & ChrW(160) & "Aughwick Creek near Three Springs, PA" & ChrW(160),
            "01564512," & ChrW(160) & "Aughwick Creek near Shirleysburg, PA" & ChrW(160),
            "01564895," & ChrW(160) & "Juniata River at Lewistown, PA" & ChrW(160),
            "01565000," & ChrW(160) & "Kishacoquillas Creek at Reedsville, PA" & ChrW(160),
            "01566000," & ChrW(160) & "Tuscarora Creek near Port Royal, PA" & ChrW(160),
            "01567000," & ChrW(160) & "Juniata River at Newport, PA" & ChrW(160),
            "Sherman Creek Basin",
            "01567500," & ChrW(160) & "Bixler Run near Loysville, PA" & ChrW(160),
            "01568000," & ChrW(160) & "Sherman Creek at Shermans Dale, PA" & ChrW(160),
            "Conodoguinet Creek Basin",
            "01570000," & ChrW(160) & "Conodoguinet Creek near Hogestown, PA" & ChrW(160),
            "Paxton Creek Basin",
            "01571005," & ChrW(160) & "Paxton Creek near Glenwood, PA" & ChrW(160),
            "Yellow Breeches Creek Basin",
            "01571184," & ChrW(160) & "Mountain Creek near Pine Grove Furnace, PA" & ChrW(160),
            "01571500," & ChrW(160) & "Yellow Breeches Creek near Camp Hill, PA" & ChrW(160),
            "Swatara Creek Basin",
            "01572025," & ChrW(160) & "Swatara Creek near Pine Grove, PA" & ChrW(160),
            "01572190," & ChrW(160) & "Swatara Creek near Inwood, PA" & ChrW(160),
            "01573000," & ChrW(160) & "Swatara Creek at Harper Tavern, PA" & ChrW(160),
            "01573160," & ChrW(160) & "Quittapahilla Creek near Bellegrove, PA" & ChrW(160),
            "01573560," & ChrW(160) & "Swatara Creek near Hershey, PA" & ChrW(160),
            "01573600," & ChrW(160) & "Swatara Creek at Middletown, PA" & ChrW(160),
            "West Conewago Creek Basin",
            "01573825," & ChrW(160) & "West Conewago Creek at East Berlin, PA" & ChrW(160),
            "01573849," & ChrW(160) & "Bermudian Creek at Oxford Road nr Heidlersburg, PA" & ChrW(160),
            "01574000," & ChrW(160) & "West Conewago Creek near Manchester, PA" & ChrW(160),
            "Codorus Creek Basin",
            "01574500," & ChrW(160) & "Codorus Creek at Spring Grove, PA" & ChrW(160),
            "01575500," & ChrW(160) & "Codorus Creek near York, PA" & ChrW(160),
            "01575585," & ChrW(160) & "Codorus Creek at Pleasureville, PA" & ChrW(160),
            "Conestoga River Basin",
            "01576500," & ChrW(160) & "Conestoga River at Lancaster, PA" & ChrW(160),
            "01576516," & ChrW(160) & "Big Spring Run ab Trib near Willow Street, PA" & ChrW(160),
            "015765185," & ChrW(160) & "Unnamed Trib to Big Spring Run nr Willow Street PA" & ChrW(160),
            "015765195," & ChrW(160) & "Big Spring Run near Mylin Corners, PA" & ChrW(160),
            "01576754," & ChrW(160) & "Conestoga River at Conestoga, PA" & ChrW(160),
            "Pequea Creek Basin",
            "01576767," & ChrW(160) & "Pequea Creek near Ronks, PA" & ChrW(160),
            "01576787," & ChrW(160) & "Pequea Creek at Martic Forge, PA" & ChrW(160),
            "Octoraro Creek Basin",
            "01578475," & ChrW(160) & "Octoraro Creek near Richardsmere, MD" & ChrW(160),
            "Potomac River Basin",
            "01601000," & ChrW(160) & "Wills Creek below Hyndman, PA" & ChrW(160),
            "01601500," & ChrW(160) & "WILLS CREEK NEAR CUMBERLAND, MD" & ChrW(160),
            "Tonoloway Creek Basin",
            "01613050," & ChrW(160) & "Tonoloway Creek near Needmore, PA" & ChrW(160),
            "01613095," & ChrW(160) & "TONOLOWAY CREEK NEAR HANCOCK, MD" & ChrW(160),
            "Allegheny River Main Stem",
            "03007800," & ChrW(160) & "Allegheny River at Port Allegany, PA" & ChrW(160),
            "03010500," & ChrW(160) & "Allegheny River at Eldred, PA" & ChrW(160) & ChrW(160) & "[Stage 2]" & ChrW(160),
            "03012550," & ChrW(160) & "Allegheny River at Kinzua Dam, PA" & ChrW(160),
            "03015310," & ChrW(160) & "Allegheny River bl Conewango Creek at Warren, PA" & ChrW(160),
            "03016000," & ChrW(160) & "Allegheny River at West Hickory, PA" & ChrW(160),
            "03025500," & ChrW(160) & "Allegheny River at Franklin, PA" & ChrW(160),
            "03031500," & ChrW(160) & "Allegheny River at Parker, PA" & ChrW(160),
            "03033000," & ChrW(160) & "Allegheny River near Rimer, PA" & ChrW(160),
            "03033001," & ChrW(160) & "Allegheny River (lower pool) near Rimer, PA" & ChrW(160),
            "03036150," & ChrW(160) & "Allegheny River at Lock & Dam 8 nr Templeton, PA" & ChrW(160),
            "03036151," & ChrW(160) & "Allegheny R at L&D 8 (lower pool) nr Templeton, PA" & ChrW(160),
            "03036500," & ChrW(160) & "Allegheny River at Kittanning, PA" & ChrW(160),
            "03036501," & ChrW(160) & "Allegheny River (lower pool) at Kittanning, PA" & ChrW(160),
            "03039035," & ChrW(160) & "Allegheny River at Lock & Dam 6 at Clinton, PA" & ChrW(160),
            "03039036," & ChrW(160) & "Allegheny River below Lock & Dam 6 at Clinton, PA" & ChrW(160),
            "03039040," & ChrW(160) & "Allegheny River at Lock & Dam 5 near Freeport, PA" & ChrW(160),
            "03039041," & ChrW(160) & "Allegheny River bl Lock & Dam 5 near Freeport, PA" & ChrW(160),
            "03049500," & ChrW(160) & "Allegheny River at Natrona, PA" & ChrW(160),
            "03049501," & ChrW(160) & "Allegheny River (lower pool) at Natrona, PA" & ChrW(160),
            "03049640," & ChrW(160) & "Allegheny R at CW Bill Young L&D at Acmetonia, PA" & ChrW(160),
            "03049641," & ChrW(160) & "Allegheny R at CW Bill Young (lower) Acmetonia, PA" & ChrW(160),
            "03049680," & ChrW(160) & "Allegheny R at Lock & Dam 2 at Aspinwall, PA" & ChrW(160),
            "03049681," & ChrW(160) & "Allegheny R at L&D 2 (lower pool) at Aspinwall, PA" & ChrW(160),
            "Ohio River Main Stem",
            "03085730," & ChrW(160) & "Ohio River at Emsworth Dam Upper Pool @ Emsworth" & ChrW(160),
            "03085734," & ChrW(160) & "Ohio River at Emsworth Dam Lower Pool @ Emsworth" & ChrW(160),
            "03086000," & ChrW(160) & "Ohio River at Sewickley, PA" & ChrW(160),
            "03086001," & ChrW(160) & "Ohio River (lower pool) at Sewickley, PA" & ChrW(160),
            "03108490," & ChrW(160) & "Ohio R ab Montgomery Dam & Locks at Ohioview, PA" & ChrW(160),
            "03108500," & ChrW(160) & "Ohio River at Montgomery Lock & Dam, Lower Pool" & ChrW(160),
            "Ohio River Basin",
            "03111200," & ChrW(160) & "Dunkle Run near Claysville, PA" & ChrW(160),
            "03111675," & ChrW(160) & "Job Creek at Delphene, PA" & ChrW(160),
            "Oswayo Creek Basin",
            "03010655," & ChrW(160) & "Oswayo Creek at Shinglehouse, PA" & ChrW(160),
            "Tunungwant Creek Basin",
            "03010955," & ChrW(160) & "Tunungwant Creek near South Bradford, PA" & ChrW(160),
            "Kinzua Creek Basin",
            "03011800," & ChrW(160) & "Kinzua Creek near Guffey, PA" & ChrW(160),
            "Conewango Creek Basin",
            "03015000," & ChrW(160) & "Conewango Creek at Russell, PA" & ChrW(160),
            "Brokenstraw Creek Basin",
            "03015500," & ChrW(160) & "Brokenstraw Creek at Youngsville, PA" & ChrW(160),
            "Tionesta Creek Basin",
            "03017500," & ChrW(160) & "Tionesta Creek at Lynch, PA" & ChrW(160),
            "03020000," & ChrW(160) & "Tionesta Creek at Tionesta Creek Dam, PA" & ChrW(160),
            "Oil Creek Basin",
            "03020500," & ChrW(160) & "Oil Creek at Rouseville, PA" & ChrW(160),
            "French Creek Basin",
            "03021350," & ChrW(160) & "French Creek near Wattsburg, PA" & ChrW(160),
            "03021520," & ChrW(160) & "French Creek near Union City, PA" & ChrW(160),
            "03022540," & ChrW(160) & "Woodcock Creek at Blooming Valley, PA" & ChrW(160),
            "03022554," & ChrW(160) & "Woodcock Creek at Woodcock Creek Dam, PA" & ChrW(160),
            "03023100," & ChrW(160) & "French Creek at Meadville, PA" & ChrW(160),
            "03024000," & ChrW(160) & "French Creek at Utica, PA" & ChrW(160),
            "Clarion River Basin",
            "03026480," & ChrW(160) & "East Branch Clarion River near Clermont, PA" & ChrW(160),
            "03026500," & ChrW(160) & "Sevenmile Run near Rasselas, PA" & ChrW(160),
            "03027200," & ChrW(160) & "Weir 6 at East Branch Clarion River Dam, PA" & ChrW(160),
            "03027400," & ChrW(160) & "Weir 1 at East Branch Clarion River Dam, PA" & ChrW(160),
            "03027500," & ChrW(160) & "EB Clarion River at EB Clarion River Dam, PA" & ChrW(160) & "[Stage 2]",
            "03028000," & ChrW(160) & "West Branch Clarion River at Wilcox, PA" & ChrW(160),
            "03028500," & ChrW(160) & "Clarion River at Johnsonburg, PA" & ChrW(160),
            "03029000," & ChrW(160) & "Clarion River at Ridgway, PA" & ChrW(160),
            "03029500," & ChrW(160) & "Clarion River at Cooksburg, PA" & ChrW(160),
            "03030500," & ChrW(160) & "Clarion River near Piney, PA" & ChrW(160) & ChrW(160) & "[Mid-Stream]" & ChrW(160),
            "Redbank Creek Basin",
            "03031624," & ChrW(160) & "Sandy Lick Creek at Dubois, PA" & ChrW(160),
            "03032500," & ChrW(160) & "Redbank Creek at St. Charles, PA" & ChrW(160),
            "Mahoning Creek Basin",
            "03034000," & ChrW(160) & "Mahoning Creek at Punxsutawney, PA" & ChrW(160),
            "03034500," & ChrW(160) & "Little Mahoning Creek at McCormick, PA" & ChrW(160),
            "03036000," & ChrW(160) & "Mahoning Creek at Mahoning Creek Dam, PA" & ChrW(160),
            "Crooked Creek Basin",
            "03038000," & ChrW(160) & "Crooked Creek at Idaho, PA" & ChrW(160),
            "03039000," & ChrW(160) & "Crooked Creek at Crooked Creek Dam near Ford City" & ChrW(160),
            "Kiskiminetas River Basin",
            "03040000," & ChrW(160) & "Stonycreek River at Ferndale, PA" & ChrW(160),
            "03041000," & ChrW(160) & "Little Conemaugh River at East Conemaugh, PA" & ChrW(160),
            "03041029," & ChrW(160) & "Conemaugh River at Minersville, PA" & ChrW(160),
            "03041500," & ChrW(160) & "Conemaugh River at Seward, PA" & ChrW(160),
            "03042000," & ChrW(160) & "Blacklick Creek at Josephine, PA" & ChrW(160),
            "03042280," & ChrW(160) & "Yellow Creek near Homer City, PA" & ChrW(160),
            "03042500," & ChrW(160) & "Two Lick Creek at Graceton, PA" & ChrW(160),
            "03043810," & ChrW(160) & "Conemaugh River below Conemaugh Dam, PA" & ChrW(160),
            "03044000," & ChrW(160) & "Conemaugh River at Tunnelton, PA" & ChrW(160),
            "03044810," & ChrW(160) & "Linn Run at Linn Run State Park near Rector, PA" & ChrW(160),
            "03045000," & ChrW(160) & "Loyalhanna Creek at Kingston, PA" & ChrW(160),
            "03045010," & ChrW(160) & "Loyalhanna Creek at Latrobe, PA" & ChrW(160),
            "03047000," & ChrW(160) & "Loyalhanna Creek at Loyalhanna Dam, PA" & ChrW(160),
            "03048500," & ChrW(160) & "Kiskiminetas River at Vandergrift, PA" & ChrW(160) & ChrW(160) & "[Stage 2]",
            "Buffalo Creek Basin",
            "03049000," & ChrW(160) & "Buffalo Creek near Freeport, PA" & ChrW(160),
            "Pine Creek Basin",
            "03049800," & ChrW(160) & "Little Pine Creek near Etna, PA" & ChrW(160),
            "03049807," & ChrW(160) & "Pine Creek at Grant Avenue at Etna, PA" & ChrW(160),
            "Girtys Run Basin",
            "03049819," & ChrW(160) & "Girtys Run above Grant Avenue at Millvale, PA" & ChrW(160),
            "Monongahela River Main Stem",
            "03062998," & ChrW(160) & "Monongahela R L&D8 (Upper Pool) @ Point Marion, PA" & ChrW(160),
            "03063000," & ChrW(160) & "Monongahela R L&D8 (Lower Pool) @ Point Marion, PA" & ChrW(160),
            "03072655," & ChrW(160) & "Monongahela River near Masontown, PA" & ChrW(160),
            "03072656," & ChrW(160) & "Monongahela River (lower pool) near Masontown, PA" & ChrW(160),
            "03073750," & ChrW(160) & "Monongahela R at Maxwell L&D Upper Pool @ Maxwell" & ChrW(160),
            "03073751," & ChrW(160) & "Monongahela R @ Maxwell L&D (lower pool) @ Maxwell" & ChrW(160),
            "03074998," & ChrW(160) & "Monongahela R at L&D4 Upper Pool at Charleroi, PA" & ChrW(160),
            "03075000," & ChrW(160) & "Monongahela River at Charleroi, PA" & ChrW(160),
            "03075070," & ChrW(160) & "Monongahela River at Elizabeth, PA" & ChrW(160),
            "03075071," & ChrW(160) & "Monongahela River below Lock & Dam 3 at Elizabeth" & ChrW(160),
            "03085000," & ChrW(160) & "Monongahela River at Braddock, PA" & ChrW(160),
            "03085002," & ChrW(160) & "Monongahela R at L&D2 Lower Pool at Braddock, PA" & ChrW(160),
            "03085152," & ChrW(160) & "Monongahela R at Point State Park at Pittsburgh" & ChrW(160),
            "394337079544201," & ChrW(160) & "MONONGAHELA RIVER AT POINT MARION, PA" & ChrW(160),
            "Monongahela River Basin",
            "03072000," & ChrW(160) & "Dunkard Creek at Shannopin, PA" & ChrW(160),
            "03073000," & ChrW(160) & "South Fork Tenmile Creek at Jefferson, PA" & ChrW(160),
            "03074500," & ChrW(160) & "Redstone Creek at Waltersburg, PA" & ChrW(160),
            "03074850," & ChrW(160) & "Pike Run at Granville, PA" & ChrW(160),
            "03084698," & ChrW(160) & "Turtle Creek at Wilmerding, PA" & ChrW(160),
            "03084800," & ChrW(160) & "Thompson Run at Turtle Creek, PA" & ChrW(160),
            "Cheat River Basin",
            "03071600," & ChrW(160) & "CHEAT RIVER AT LAKE LYNN, PA" & ChrW(160),
            "03071605," & ChrW(160) & "Cheat River at Davidson, PA" & ChrW(160),
            "03071690," & ChrW(160) & "Cheat River at Nilan, PA" & ChrW(160),
            "Youghiogheny River Basin",
            "03077500," & ChrW(160) & "Youghiogheny River at Youghiogheny River Dam, PA" & ChrW(160),
            "03079000," & ChrW(160) & "Casselman River at Markleton, PA" & ChrW(160),
            "03080000," & ChrW(160) & "Laurel Hill Creek at Ursina, PA" & ChrW(160),
            "03081000," & ChrW(160) & "Youghiogheny River below Confluence, PA" & ChrW(160),
            "03081500," & ChrW(160) & "Youghiogheny River at Ohiopyle, PA" & ChrW(160),
            "03081800," & ChrW(160) & "Bear Run at Kauffman, PA" & ChrW(160),
            "03082500," & ChrW(160) & "Youghiogheny River at Connellsville, PA" & ChrW(160),
            "03083500," & ChrW(160) & "Youghiogheny River at Sutersville, PA" & ChrW(160),
            "Saw Mill Run Basin",
            "03085213," & ChrW(160) & "Sawmill Run at Duquesne Heights nr Pittsburgh, PA" & ChrW(160),
            "Chartiers Creek Basin",
            "03085250," & ChrW(160) & "Chartiers Creek at Canonsburg, PA" & ChrW(160),
            "03085500," & ChrW(160) & "Chartiers Creek at Carnegie, PA" & ChrW(160),
            "Beaver River Basin",
            "03101500," & ChrW(160) & "Shenango River at Pymatuning Dam, PA" & ChrW(160),
            "03102500," & ChrW(160) & "Little Shenango River at Greenville, PA" & ChrW(160),
            "03102850," & ChrW(160) & "Shenango River near Transfer, PA" & ChrW(160),
            "03103500," & ChrW(160) & "Shenango River at Sharpsville, PA" & ChrW(160),
            "03105500," & ChrW(160) & "Beaver River at Wampum, PA" & ChrW(160),
            "03106000," & ChrW(160) & "Connoquenessing Creek near Zelienople, PA" & ChrW(160),
            "03106300," & ChrW(160) & "Muddy Creek near Portersville, PA" & ChrW(160),
            "03106500," & ChrW(160) & "Slippery Rock Creek at Wurtemburg, PA" & ChrW(160),
            "03107500," & ChrW(160) & "Beaver River at Beaver Falls, PA" & ChrW(160),
            "Raccoon Creek Basin",
            "03107698," & ChrW(160) & "Traverse Creek near Kendall, PA" & ChrW(160),
            "03108000," & ChrW(160) & "Raccoon Creek at Moffatts Mill, PA" & ChrW(160),
            "Lake Erie Basin",
            "04213075," & ChrW(160) & "Brandy Run near Girard, PA" & ChrW(160),
            "04213152," & ChrW(160) & "Walnut Creek Upstream Pool, near Erie, PA" & ChrW(160),
            "Susquehanna River Basin",
            "01577500," & ChrW(160) & "Muddy Creek at Castle Fin, PA" & ChrW(160),
            "Conewago Creek Basin",
            "01573695," & ChrW(160) & "Conewago Creek near Bellaire, PA" & ChrW(160),
            "01573710," & ChrW(160) & "Conewago Creek near Falmouth, PA" & ChrW(160),
            "Sugar Creek Basin",
            "01531250," & ChrW(160) & "NB Sugar Creek Trib near Columbia Cross Roads, PA" & ChrW(160),
            "01531325," & ChrW(160) & "Sugar Creek at West Burlington, PA" & ChrW(160)})
        Me.ComboBox1.Location = New System.Drawing.Point(10, 56)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(379, 21)
        Me.ComboBox1.TabIndex = 26
        Me.ComboBox1.Text = "USGS Stream Gages for Pennsylvania,"
        Me.ToolTip1.SetToolTip(Me.ComboBox1, resources.GetString("ComboBox1.ToolTip"))
        '
        'TxtWarning
        '
        Me.TxtWarning.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TxtWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtWarning.Location = New System.Drawing.Point(111, 19)
        Me.TxtWarning.Name = "TxtWarning"
        Me.TxtWarning.Size = New System.Drawing.Size(69, 20)
        Me.TxtWarning.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.TxtWarning, resources.GetString("TxtWarning.ToolTip"))
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Warning Stage (ft)"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 238)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(152, 13)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Internet Window (Display Only)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(38, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 13)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Time/Date"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel1.Location = New System.Drawing.Point(6, 478)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(152, 13)
        Me.LinkLabel1.TabIndex = 33
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.DaltanorEngineering.example"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextLogToolStripMenuItem, Me.ABOUTToolStripMenuItem, Me.QuitToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(404, 24)
        Me.MenuStrip1.TabIndex = 34
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TextLogToolStripMenuItem
        '
        Me.TextLogToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.TextLogToolStripMenuItem.Name = "TextLogToolStripMenuItem"
        Me.TextLogToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.TextLogToolStripMenuItem.Text = "LOG FILE"
        Me.TextLogToolStripMenuItem.ToolTipText = "View or Delete the log file of all gage readings."
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'ABOUTToolStripMenuItem
        '
        Me.ABOUTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1, Me.TermsAndConditionsToolStripMenuItem})
        Me.ABOUTToolStripMenuItem.Name = "ABOUTToolStripMenuItem"
        Me.ABOUTToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.ABOUTToolStripMenuItem.Text = "ABOUT"
        Me.ABOUTToolStripMenuItem.ToolTipText = "Information about Flood Gage Reader"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Version10BetaToolStripMenuItem})
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(191, 22)
        Me.AboutToolStripMenuItem1.Text = "Source"
        '
        'Version10BetaToolStripMenuItem
        '
        Me.Version10BetaToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Version10BetaToolStripMenuItem.Name = "Version10BetaToolStripMenuItem"
        Me.Version10BetaToolStripMenuItem.Size = New System.Drawing.Size(474, 22)
        Me.Version10BetaToolStripMenuItem.Text = "Flood Gage Reader Version 1.0 (Beta) is courtesy of DaltanorEngineering.example"
        '
        'TermsAndConditionsToolStripMenuItem
        '
        Me.TermsAndConditionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FreeToDownloadUnrestrictedUseNoGuaranteesOrWarrantyToolStripMenuItem})
        Me.TermsAndConditionsToolStripMenuItem.Name = "TermsAndConditionsToolStripMenuItem"
        Me.TermsAndConditionsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.TermsAndConditionsToolStripMenuItem.Text = "Terms and Conditions"
        '
        'FreeToDownloadUnrestrictedUseNoGuaranteesOrWarrantyToolStripMenuItem
        '
        Me.FreeToDownloadUnrestrictedUseNoGuaranteesOrWarrantyToolStripMenuItem.Name = "FreeToDownloadUnrestrictedUseNoGuaranteesOrWarrantyToolStripMenuItem"
        Me.FreeToDownloadUnrestrictedUseNoGuaranteesOrWarrantyToolStripMenuItem.Size = New System.Drawing.Size(400, 22)
        Me.FreeToDownloadUnrestrictedUseNoGuaranteesOrWarrantyToolStripMenuItem.Text = "Free to download, unrestricted use, no guarantees or warranty"
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitTheProgramToolStripMenuItem})
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        Me.QuitToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.QuitToolStripMenuItem.Text = "QUIT"
        Me.QuitToolStripMenuItem.ToolTipText = "Quit the program. Settings are automatically saved when the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "program is exited."
        '
        'ExitTheProgramToolStripMenuItem
        '
        Me.ExitTheProgramToolStripMenuItem.Name = "ExitTheProgramToolStripMenuItem"
        Me.ExitTheProgramToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ExitTheProgramToolStripMenuItem.Text = "Exit the Program"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LinkLabel3)
        Me.GroupBox2.Controls.Add(Me.LblTimeDate)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Text5)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Text6)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(9, 346)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(379, 120)
        Me.GroupBox2.TabIndex = 35
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Results"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(37, 93)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(263, 13)
        Me.LinkLabel3.TabIndex = 40
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "http://waterdata.usgs.gov/nwis/subscribe?form=email"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Command3)
        Me.GroupBox3.Controls.Add(Me.Command2)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(9, 151)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(139, 77)
        Me.GroupBox3.TabIndex = 36
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Manual/Single Use"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(468, 346)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(148, 17)
        Me.CheckBox1.TabIndex = 37
        Me.CheckBox1.Text = "Exceeded Warning Stage"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(156, 184)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 13)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "OR"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.TxtWarning)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.EAlert)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(9, 90)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(380, 51)
        Me.GroupBox4.TabIndex = 39
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Optional Settings"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(300, 478)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 22)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "Quit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 509)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(404, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 41
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'Inetfrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(404, 531)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LbLTimeSet)
        Me.Controls.Add(Me.HScroll1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.HScroll2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.TxtURL)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Inetfrm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Flood Gage Reader (1.0 Beta)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Command2 As System.Windows.Forms.Button
    Friend WithEvents Command3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HScroll1 As System.Windows.Forms.HScrollBar
    Friend WithEvents TxtTimeCount As System.Windows.Forms.TextBox
    Friend WithEvents Command5 As System.Windows.Forms.Button
    Friend WithEvents LbLTimeSet As System.Windows.Forms.Label
    Friend WithEvents TxtURL As System.Windows.Forms.TextBox
    Friend WithEvents Text4 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HScroll2 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LblTimeDate As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.TextBox
    Friend WithEvents Text6 As System.Windows.Forms.TextBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents EAlert As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtWarning As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TextLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitTheProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ABOUTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Version10BetaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TermsAndConditionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreeToDownloadUnrestrictedUseNoGuaranteesOrWarrantyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel

End Class
