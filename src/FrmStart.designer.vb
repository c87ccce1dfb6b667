<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmStart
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
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.txtLat = New System.Windows.Forms.TextBox()
        Me.txtLong = New System.Windows.Forms.TextBox()
        Me.btnMapit = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtStatus = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTime = New System.Windows.Forms.TextBox()
        Me.btnLook = New System.Windows.Forms.Button()
        Me.txtComPort = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtQuality = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtSatellites = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtHDOP = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtAltitude = New System.Windows.Forms.TextBox()
        Me.txtAltUOM = New System.Windows.Forms.TextBox()
        Me.txtAltFt = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtLongAve = New System.Windows.Forms.TextBox()
        Me.txtLatAve = New System.Windows.Forms.TextBox()
        Me.txtAltFtAve = New System.Windows.Forms.TextBox()
        Me.txtLatSamp = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btnPoint1 = New System.Windows.Forms.Button()
        Me.txtAlt1 = New System.Windows.Forms.TextBox()
        Me.txtLong1 = New System.Windows.Forms.TextBox()
        Me.txtLat1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.btnPoint2 = New System.Windows.Forms.Button()
        Me.txtAlt2 = New System.Windows.Forms.TextBox()
        Me.txtLong2 = New System.Windows.Forms.TextBox()
        Me.txtLat2 = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btnPoint3 = New System.Windows.Forms.Button()
        Me.txtAlt3 = New System.Windows.Forms.TextBox()
        Me.txtLong3 = New System.Windows.Forms.TextBox()
        Me.txtLat3 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.btnPoint4 = New System.Windows.Forms.Button()
        Me.txtAlt4 = New System.Windows.Forms.TextBox()
        Me.txtLong4 = New System.Windows.Forms.TextBox()
        Me.txtLat4 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtRiseTop = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtBearingTop = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtDistTop = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtRiseBot = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtBearingBot = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtDistBot = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.txtRiseLeft = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtBearingLeft = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtDistLeft = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.txtRiseRight = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtBearingRight = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtDistRight = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.saveFD = New System.Windows.Forms.SaveFileDialog()
        Me.txtLonSamp = New System.Windows.Forms.TextBox()
        Me.txtAltSamp = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 4800
        Me.SerialPort1.PortName = "COM5"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'btnUpdate
        '
        Me.btnUpdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Location = New System.Drawing.Point(474, 145)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(110, 23)
        Me.btnUpdate.TabIndex = 0
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'txtLat
        '
        Me.txtLat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLat.Location = New System.Drawing.Point(81, 88)
        Me.txtLat.Name = "txtLat"
        Me.txtLat.Size = New System.Drawing.Size(87, 21)
        Me.txtLat.TabIndex = 1
        '
        'txtLong
        '
        Me.txtLong.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLong.Location = New System.Drawing.Point(81, 114)
        Me.txtLong.Name = "txtLong"
        Me.txtLong.Size = New System.Drawing.Size(85, 21)
        Me.txtLong.TabIndex = 2
        '
        'btnMapit
        '
        Me.btnMapit.Enabled = False
        Me.btnMapit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMapit.Location = New System.Drawing.Point(474, 174)
        Me.btnMapit.Name = "btnMapit"
        Me.btnMapit.Size = New System.Drawing.Size(110, 23)
        Me.btnMapit.TabIndex = 3
        Me.btnMapit.Text = "Map Location"
        Me.btnMapit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 91)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 15)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Latitude"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 117)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Longitude"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Status"
        '
        'txtStatus
        '
        Me.txtStatus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.Location = New System.Drawing.Point(81, 36)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(168, 21)
        Me.txtStatus.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 15)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Time UTC"
        '
        'txtTime
        '
        Me.txtTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTime.Location = New System.Drawing.Point(81, 62)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(123, 21)
        Me.txtTime.TabIndex = 8
        '
        'btnLook
        '
        Me.btnLook.Enabled = False
        Me.btnLook.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLook.Location = New System.Drawing.Point(576, 85)
        Me.btnLook.Name = "btnLook"
        Me.btnLook.Size = New System.Drawing.Size(108, 23)
        Me.btnLook.TabIndex = 10
        Me.btnLook.Text = "Look for COM Port"
        Me.btnLook.UseVisualStyleBackColor = True
        '
        'txtComPort
        '
        Me.txtComPort.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComPort.Location = New System.Drawing.Point(539, 33)
        Me.txtComPort.Name = "txtComPort"
        Me.txtComPort.Size = New System.Drawing.Size(23, 21)
        Me.txtComPort.TabIndex = 11
        Me.txtComPort.Text = "9"
        Me.txtComPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(471, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 15)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Quality"
        '
        'txtQuality
        '
        Me.txtQuality.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuality.Location = New System.Drawing.Point(531, 64)
        Me.txtQuality.Name = "txtQuality"
        Me.txtQuality.Size = New System.Drawing.Size(39, 21)
        Me.txtQuality.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(576, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(123, 15)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "0-N/A 1-GPS 2-WAAS"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(471, 94)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 15)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Satellites"
        '
        'txtSatellites
        '
        Me.txtSatellites.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSatellites.Location = New System.Drawing.Point(531, 91)
        Me.txtSatellites.Name = "txtSatellites"
        Me.txtSatellites.Size = New System.Drawing.Size(39, 21)
        Me.txtSatellites.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(471, 121)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 15)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "HDOP"
        '
        'txtHDOP
        '
        Me.txtHDOP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHDOP.Location = New System.Drawing.Point(531, 118)
        Me.txtHDOP.Name = "txtHDOP"
        Me.txtHDOP.Size = New System.Drawing.Size(39, 21)
        Me.txtHDOP.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(11, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 15)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Altitude"
        '
        'txtAltitude
        '
        Me.txtAltitude.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAltitude.Location = New System.Drawing.Point(81, 141)
        Me.txtAltitude.Name = "txtAltitude"
        Me.txtAltitude.Size = New System.Drawing.Size(56, 21)
        Me.txtAltitude.TabIndex = 19
        '
        'txtAltUOM
        '
        Me.txtAltUOM.Location = New System.Drawing.Point(143, 141)
        Me.txtAltUOM.Name = "txtAltUOM"
        Me.txtAltUOM.Size = New System.Drawing.Size(23, 20)
        Me.txtAltUOM.TabIndex = 21
        '
        'txtAltFt
        '
        Me.txtAltFt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAltFt.Location = New System.Drawing.Point(81, 168)
        Me.txtAltFt.Name = "txtAltFt"
        Me.txtAltFt.Size = New System.Drawing.Size(62, 21)
        Me.txtAltFt.TabIndex = 22
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(162, 171)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 15)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Feet"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(474, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 15)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Com Port"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(241, 65)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 15)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Averaged"
        '
        'txtLongAve
        '
        Me.txtLongAve.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLongAve.Location = New System.Drawing.Point(210, 114)
        Me.txtLongAve.Name = "txtLongAve"
        Me.txtLongAve.Size = New System.Drawing.Size(123, 21)
        Me.txtLongAve.TabIndex = 27
        '
        'txtLatAve
        '
        Me.txtLatAve.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLatAve.Location = New System.Drawing.Point(210, 88)
        Me.txtLatAve.Name = "txtLatAve"
        Me.txtLatAve.Size = New System.Drawing.Size(123, 21)
        Me.txtLatAve.TabIndex = 26
        '
        'txtAltFtAve
        '
        Me.txtAltFtAve.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAltFtAve.Location = New System.Drawing.Point(210, 167)
        Me.txtAltFtAve.Name = "txtAltFtAve"
        Me.txtAltFtAve.Size = New System.Drawing.Size(69, 21)
        Me.txtAltFtAve.TabIndex = 29
        '
        'txtLatSamp
        '
        Me.txtLatSamp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLatSamp.Location = New System.Drawing.Point(345, 88)
        Me.txtLatSamp.Name = "txtLatSamp"
        Me.txtLatSamp.Size = New System.Drawing.Size(52, 21)
        Me.txtLatSamp.TabIndex = 30
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(347, 65)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 15)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "# of Samps"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.btnPoint1)
        Me.Panel1.Controls.Add(Me.txtAlt1)
        Me.Panel1.Controls.Add(Me.txtLong1)
        Me.Panel1.Controls.Add(Me.txtLat1)
        Me.Panel1.Location = New System.Drawing.Point(79, 382)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 100)
        Me.Panel1.TabIndex = 32
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.TextBox5)
        Me.Panel7.Controls.Add(Me.Label28)
        Me.Panel7.Controls.Add(Me.TextBox6)
        Me.Panel7.Controls.Add(Me.Label29)
        Me.Panel7.Location = New System.Drawing.Point(2, 102)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(117, 100)
        Me.Panel7.TabIndex = 44
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(8, 72)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 3
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(8, 56)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(79, 13)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Direction 1 to 2"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(8, 29)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 1
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(5, 12)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(91, 13)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Distance 1 to 2(ft)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(131, 19)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(37, 13)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "SW(1)"
        '
        'btnPoint1
        '
        Me.btnPoint1.Location = New System.Drawing.Point(109, 65)
        Me.btnPoint1.Name = "btnPoint1"
        Me.btnPoint1.Size = New System.Drawing.Size(75, 23)
        Me.btnPoint1.TabIndex = 26
        Me.btnPoint1.Text = "Save 1"
        Me.btnPoint1.UseVisualStyleBackColor = True
        '
        'txtAlt1
        '
        Me.txtAlt1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlt1.Location = New System.Drawing.Point(6, 65)
        Me.txtAlt1.Name = "txtAlt1"
        Me.txtAlt1.Size = New System.Drawing.Size(56, 21)
        Me.txtAlt1.TabIndex = 25
        '
        'txtLong1
        '
        Me.txtLong1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLong1.Location = New System.Drawing.Point(6, 38)
        Me.txtLong1.Name = "txtLong1"
        Me.txtLong1.Size = New System.Drawing.Size(81, 21)
        Me.txtLong1.TabIndex = 23
        '
        'txtLat1
        '
        Me.txtLat1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLat1.Location = New System.Drawing.Point(6, 12)
        Me.txtLat1.Name = "txtLat1"
        Me.txtLat1.Size = New System.Drawing.Size(81, 21)
        Me.txtLat1.TabIndex = 22
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 276)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 15)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Altitude Ft"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 249)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 15)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "Longitude"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(7, 223)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(51, 15)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "Latitude"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(10, 448)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 15)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "Altitude Ft"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(10, 421)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(62, 15)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "Longitude"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(11, 395)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(51, 15)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Latitude"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.btnPoint2)
        Me.Panel2.Controls.Add(Me.txtAlt2)
        Me.Panel2.Controls.Add(Me.txtLong2)
        Me.Panel2.Controls.Add(Me.txtLat2)
        Me.Panel2.Location = New System.Drawing.Point(397, 382)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 100)
        Me.Panel2.TabIndex = 39
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(131, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(33, 13)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "SE(2)"
        '
        'btnPoint2
        '
        Me.btnPoint2.Location = New System.Drawing.Point(109, 65)
        Me.btnPoint2.Name = "btnPoint2"
        Me.btnPoint2.Size = New System.Drawing.Size(75, 23)
        Me.btnPoint2.TabIndex = 26
        Me.btnPoint2.Text = "Save 2"
        Me.btnPoint2.UseVisualStyleBackColor = True
        '
        'txtAlt2
        '
        Me.txtAlt2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlt2.Location = New System.Drawing.Point(6, 65)
        Me.txtAlt2.Name = "txtAlt2"
        Me.txtAlt2.Size = New System.Drawing.Size(56, 21)
        Me.txtAlt2.TabIndex = 25
        '
        'txtLong2
        '
        Me.txtLong2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLong2.Location = New System.Drawing.Point(6, 38)
        Me.txtLong2.Name = "txtLong2"
        Me.txtLong2.Size = New System.Drawing.Size(81, 21)
        Me.txtLong2.TabIndex = 23
        '
        'txtLat2
        '
        Me.txtLat2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLat2.Location = New System.Drawing.Point(6, 12)
        Me.txtLat2.Name = "txtLat2"
        Me.txtLat2.Size = New System.Drawing.Size(81, 21)
        Me.txtLat2.TabIndex = 22
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.btnPoint3)
        Me.Panel3.Controls.Add(Me.txtAlt3)
        Me.Panel3.Controls.Add(Me.txtLong3)
        Me.Panel3.Controls.Add(Me.txtLat3)
        Me.Panel3.Location = New System.Drawing.Point(81, 208)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 100)
        Me.Panel3.TabIndex = 40
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(131, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 13)
        Me.Label22.TabIndex = 27
        Me.Label22.Text = "NW(3)"
        '
        'btnPoint3
        '
        Me.btnPoint3.Location = New System.Drawing.Point(109, 65)
        Me.btnPoint3.Name = "btnPoint3"
        Me.btnPoint3.Size = New System.Drawing.Size(75, 23)
        Me.btnPoint3.TabIndex = 26
        Me.btnPoint3.Text = "Save 3"
        Me.btnPoint3.UseVisualStyleBackColor = True
        '
        'txtAlt3
        '
        Me.txtAlt3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlt3.Location = New System.Drawing.Point(6, 65)
        Me.txtAlt3.Name = "txtAlt3"
        Me.txtAlt3.Size = New System.Drawing.Size(56, 21)
        Me.txtAlt3.TabIndex = 25
        '
        'txtLong3
        '
        Me.txtLong3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLong3.Location = New System.Drawing.Point(6, 38)
        Me.txtLong3.Name = "txtLong3"
        Me.txtLong3.Size = New System.Drawing.Size(81, 21)
        Me.txtLong3.TabIndex = 23
        '
        'txtLat3
        '
        Me.txtLat3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLat3.Location = New System.Drawing.Point(6, 12)
        Me.txtLat3.Name = "txtLat3"
        Me.txtLat3.Size = New System.Drawing.Size(81, 21)
        Me.txtLat3.TabIndex = 22
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel4.Controls.Add(Me.Label23)
        Me.Panel4.Controls.Add(Me.btnPoint4)
        Me.Panel4.Controls.Add(Me.txtAlt4)
        Me.Panel4.Controls.Add(Me.txtLong4)
        Me.Panel4.Controls.Add(Me.txtLat4)
        Me.Panel4.Location = New System.Drawing.Point(397, 208)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(200, 100)
        Me.Panel4.TabIndex = 41
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(131, 19)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(34, 13)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "NE(4)"
        '
        'btnPoint4
        '
        Me.btnPoint4.Location = New System.Drawing.Point(109, 65)
        Me.btnPoint4.Name = "btnPoint4"
        Me.btnPoint4.Size = New System.Drawing.Size(75, 23)
        Me.btnPoint4.TabIndex = 26
        Me.btnPoint4.Text = "Save 4"
        Me.btnPoint4.UseVisualStyleBackColor = True
        '
        'txtAlt4
        '
        Me.txtAlt4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlt4.Location = New System.Drawing.Point(6, 65)
        Me.txtAlt4.Name = "txtAlt4"
        Me.txtAlt4.Size = New System.Drawing.Size(56, 21)
        Me.txtAlt4.TabIndex = 25
        '
        'txtLong4
        '
        Me.txtLong4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLong4.Location = New System.Drawing.Point(6, 38)
        Me.txtLong4.Name = "txtLong4"
        Me.txtLong4.Size = New System.Drawing.Size(81, 21)
        Me.txtLong4.TabIndex = 23
        '
        'txtLat4
        '
        Me.txtLat4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLat4.Location = New System.Drawing.Point(6, 12)
        Me.txtLat4.Name = "txtLat4"
        Me.txtLat4.Size = New System.Drawing.Size(81, 21)
        Me.txtLat4.TabIndex = 22
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.txtRiseTop)
        Me.Panel5.Controls.Add(Me.Label34)
        Me.Panel5.Controls.Add(Me.txtBearingTop)
        Me.Panel5.Controls.Add(Me.Label25)
        Me.Panel5.Controls.Add(Me.txtDistTop)
        Me.Panel5.Controls.Add(Me.Label24)
        Me.Panel5.Location = New System.Drawing.Point(280, 208)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(117, 100)
        Me.Panel5.TabIndex = 42
        '
        'txtRiseTop
        '
        Me.txtRiseTop.Location = New System.Drawing.Point(70, 77)
        Me.txtRiseTop.Name = "txtRiseTop"
        Me.txtRiseTop.Size = New System.Drawing.Size(37, 20)
        Me.txtRiseTop.TabIndex = 5
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(8, 80)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(52, 13)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "Rise Feet"
        '
        'txtBearingTop
        '
        Me.txtBearingTop.Location = New System.Drawing.Point(7, 54)
        Me.txtBearingTop.Name = "txtBearingTop"
        Me.txtBearingTop.Size = New System.Drawing.Size(100, 20)
        Me.txtBearingTop.TabIndex = 3
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(7, 38)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(73, 13)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "Bearing 3 to 4"
        '
        'txtDistTop
        '
        Me.txtDistTop.Location = New System.Drawing.Point(8, 15)
        Me.txtDistTop.Name = "txtDistTop"
        Me.txtDistTop.Size = New System.Drawing.Size(100, 20)
        Me.txtDistTop.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(91, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Distance 3 to 4(ft)"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.txtRiseBot)
        Me.Panel6.Controls.Add(Me.Label37)
        Me.Panel6.Controls.Add(Me.txtBearingBot)
        Me.Panel6.Controls.Add(Me.Label26)
        Me.Panel6.Controls.Add(Me.txtDistBot)
        Me.Panel6.Controls.Add(Me.Label27)
        Me.Panel6.Location = New System.Drawing.Point(280, 385)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(117, 97)
        Me.Panel6.TabIndex = 43
        '
        'txtRiseBot
        '
        Me.txtRiseBot.Location = New System.Drawing.Point(76, 77)
        Me.txtRiseBot.Name = "txtRiseBot"
        Me.txtRiseBot.Size = New System.Drawing.Size(31, 20)
        Me.txtRiseBot.TabIndex = 7
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(8, 81)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(52, 13)
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "Rise Feet"
        '
        'txtBearingBot
        '
        Me.txtBearingBot.Location = New System.Drawing.Point(8, 54)
        Me.txtBearingBot.Name = "txtBearingBot"
        Me.txtBearingBot.Size = New System.Drawing.Size(100, 20)
        Me.txtBearingBot.TabIndex = 3
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(8, 38)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(73, 13)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "Bearing 1 to 2"
        '
        'txtDistBot
        '
        Me.txtDistBot.Location = New System.Drawing.Point(8, 16)
        Me.txtDistBot.Name = "txtDistBot"
        Me.txtDistBot.Size = New System.Drawing.Size(100, 20)
        Me.txtDistBot.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(91, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Distance 1 to 2(ft)"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.txtRiseLeft)
        Me.Panel8.Controls.Add(Me.Label35)
        Me.Panel8.Controls.Add(Me.txtBearingLeft)
        Me.Panel8.Controls.Add(Me.Label30)
        Me.Panel8.Controls.Add(Me.txtDistLeft)
        Me.Panel8.Controls.Add(Me.Label31)
        Me.Panel8.Location = New System.Drawing.Point(79, 310)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(201, 78)
        Me.Panel8.TabIndex = 44
        '
        'txtRiseLeft
        '
        Me.txtRiseLeft.Location = New System.Drawing.Point(98, 56)
        Me.txtRiseLeft.Name = "txtRiseLeft"
        Me.txtRiseLeft.Size = New System.Drawing.Size(31, 20)
        Me.txtRiseLeft.TabIndex = 7
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(5, 56)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(52, 13)
        Me.Label35.TabIndex = 6
        Me.Label35.Text = "Rise Feet"
        '
        'txtBearingLeft
        '
        Me.txtBearingLeft.Location = New System.Drawing.Point(98, 31)
        Me.txtBearingLeft.Name = "txtBearingLeft"
        Me.txtBearingLeft.Size = New System.Drawing.Size(100, 20)
        Me.txtBearingLeft.TabIndex = 3
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(5, 34)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(73, 13)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "Bearing 1 to 3"
        '
        'txtDistLeft
        '
        Me.txtDistLeft.Location = New System.Drawing.Point(98, 8)
        Me.txtDistLeft.Name = "txtDistLeft"
        Me.txtDistLeft.Size = New System.Drawing.Size(100, 20)
        Me.txtDistLeft.TabIndex = 1
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(5, 12)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(91, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Distance 1 to 3(ft)"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.txtRiseRight)
        Me.Panel9.Controls.Add(Me.Label36)
        Me.Panel9.Controls.Add(Me.txtBearingRight)
        Me.Panel9.Controls.Add(Me.Label32)
        Me.Panel9.Controls.Add(Me.txtDistRight)
        Me.Panel9.Controls.Add(Me.Label33)
        Me.Panel9.Location = New System.Drawing.Point(397, 310)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(201, 78)
        Me.Panel9.TabIndex = 45
        '
        'txtRiseRight
        '
        Me.txtRiseRight.Location = New System.Drawing.Point(101, 56)
        Me.txtRiseRight.Name = "txtRiseRight"
        Me.txtRiseRight.Size = New System.Drawing.Size(31, 20)
        Me.txtRiseRight.TabIndex = 7
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(11, 56)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(52, 13)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "Rise Feet"
        '
        'txtBearingRight
        '
        Me.txtBearingRight.Location = New System.Drawing.Point(98, 31)
        Me.txtBearingRight.Name = "txtBearingRight"
        Me.txtBearingRight.Size = New System.Drawing.Size(100, 20)
        Me.txtBearingRight.TabIndex = 3
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(8, 31)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(73, 13)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "Bearing 2 to 4"
        '
        'txtDistRight
        '
        Me.txtDistRight.Location = New System.Drawing.Point(99, 8)
        Me.txtDistRight.Name = "txtDistRight"
        Me.txtDistRight.Size = New System.Drawing.Size(100, 20)
        Me.txtDistRight.TabIndex = 1
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(7, 11)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(91, 13)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Distance 2 to 4(ft)"
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(301, 339)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 46
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(719, 24)
        Me.MenuStrip1.TabIndex = 47
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'txtLonSamp
        '
        Me.txtLonSamp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLonSamp.Location = New System.Drawing.Point(345, 121)
        Me.txtLonSamp.Name = "txtLonSamp"
        Me.txtLonSamp.Size = New System.Drawing.Size(52, 21)
        Me.txtLonSamp.TabIndex = 48
        '
        'txtAltSamp
        '
        Me.txtAltSamp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAltSamp.Location = New System.Drawing.Point(345, 168)
        Me.txtAltSamp.Name = "txtAltSamp"
        Me.txtAltSamp.Size = New System.Drawing.Size(52, 21)
        Me.txtAltSamp.TabIndex = 49
        '
        'FrmStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(719, 503)
        Me.Controls.Add(Me.txtAltSamp)
        Me.Controls.Add(Me.txtLonSamp)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtLatSamp)
        Me.Controls.Add(Me.txtAltFtAve)
        Me.Controls.Add(Me.txtLongAve)
        Me.Controls.Add(Me.txtLatAve)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtAltFt)
        Me.Controls.Add(Me.txtAltUOM)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtAltitude)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtHDOP)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtSatellites)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtQuality)
        Me.Controls.Add(Me.txtComPort)
        Me.Controls.Add(Me.btnLook)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnMapit)
        Me.Controls.Add(Me.txtLong)
        Me.Controls.Add(Me.txtLat)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FrmStart"
        Me.Text = "GPS Startup"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents txtLat As System.Windows.Forms.TextBox
    Friend WithEvents txtLong As System.Windows.Forms.TextBox
    Friend WithEvents btnMapit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtStatus As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents btnLook As System.Windows.Forms.Button
    Friend WithEvents txtComPort As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtQuality As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtSatellites As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtHDOP As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtAltitude As System.Windows.Forms.TextBox
    Friend WithEvents txtAltUOM As System.Windows.Forms.TextBox
    Friend WithEvents txtAltFt As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtLongAve As System.Windows.Forms.TextBox
    Friend WithEvents txtLatAve As System.Windows.Forms.TextBox
    Friend WithEvents txtAltFtAve As System.Windows.Forms.TextBox
    Friend WithEvents txtLatSamp As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btnPoint1 As System.Windows.Forms.Button
    Friend WithEvents txtAlt1 As System.Windows.Forms.TextBox
    Friend WithEvents txtLong1 As System.Windows.Forms.TextBox
    Friend WithEvents txtLat1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents btnPoint2 As System.Windows.Forms.Button
    Friend WithEvents txtAlt2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLong2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLat2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents btnPoint3 As System.Windows.Forms.Button
    Friend WithEvents txtAlt3 As System.Windows.Forms.TextBox
    Friend WithEvents txtLong3 As System.Windows.Forms.TextBox
    Friend WithEvents txtLat3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btnPoint4 As System.Windows.Forms.Button
    Friend WithEvents txtAlt4 As System.Windows.Forms.TextBox
    Friend WithEvents txtLong4 As System.Windows.Forms.TextBox
    Friend WithEvents txtLat4 As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtBearingTop As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtDistTop As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents txtBearingBot As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtDistBot As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents txtBearingLeft As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtDistLeft As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents txtBearingRight As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtDistRight As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents txtRiseTop As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtRiseLeft As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtRiseRight As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtRiseBot As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents saveFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txtLonSamp As System.Windows.Forms.TextBox
    Friend WithEvents txtAltSamp As System.Windows.Forms.TextBox
End Class
