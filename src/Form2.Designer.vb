<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Depth2 = New System.Windows.Forms.ComboBox()
        Me.SIHours = New System.Windows.Forms.ComboBox()
        Me.SIMinutes = New System.Windows.Forms.ComboBox()
        Me.ABT2 = New System.Windows.Forms.ComboBox()
        Me.PG2 = New System.Windows.Forms.Label()
        Me.Stop2 = New System.Windows.Forms.Label()
        Me.BTL2B = New System.Windows.Forms.Label()
        Me.BTL2 = New System.Windows.Forms.Label()
        Me.RNT = New System.Windows.Forms.Label()
        Me.ABT2B = New System.Windows.Forms.Label()
        Me.TBT = New System.Windows.Forms.Label()
        Me.PG1S = New System.Windows.Forms.Label()
        Me.WarningMesageDive2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PreviousDiveButton = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Dive2O2ExpTextBox = New System.Windows.Forms.Label()
        Me.Dive2FO2TextBox = New System.Windows.Forms.ComboBox()
        Me.Dive2DepthUnit = New System.Windows.Forms.PictureBox()
        Me.O21S = New System.Windows.Forms.Label()
        Me.MaxDepthLabel = New System.Windows.Forms.Label()
        Me.MaxDepthPictureBox = New System.Windows.Forms.PictureBox()
        Me.ResetButton02 = New System.Windows.Forms.PictureBox()
        Me.MultiPictureBox = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'Depth2
        '
        Me.Depth2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Depth2.Items.Add("0")
        Me.Depth2.Items.Add("10")
        Me.Depth2.Items.Add("12")
        Me.Depth2.Items.Add("14")
        Me.Depth2.Items.Add("16")
        Me.Depth2.Items.Add("18")
        Me.Depth2.Items.Add("20")
        Me.Depth2.Items.Add("22")
        Me.Depth2.Items.Add("25")
        Me.Depth2.Items.Add("30")
        Me.Depth2.Items.Add("35")
        Me.Depth2.Items.Add("40")
        Me.Depth2.Items.Add("42")
        Me.Depth2.Location = New System.Drawing.Point(8, 88)
        Me.Depth2.Name = "Depth2"
        Me.Depth2.Size = New System.Drawing.Size(45, 20)
        Me.Depth2.TabIndex = 78
        '
        'SIHours
        '
        Me.SIHours.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SIHours.Items.Add("0")
        Me.SIHours.Items.Add("1")
        Me.SIHours.Items.Add("2")
        Me.SIHours.Items.Add("3")
        Me.SIHours.Items.Add("4")
        Me.SIHours.Items.Add("5")
        Me.SIHours.Items.Add("6")
        Me.SIHours.Items.Add("7")
        Me.SIHours.Items.Add("8")
        Me.SIHours.Items.Add("9")
        Me.SIHours.Items.Add("10")
        Me.SIHours.Items.Add("11")
        Me.SIHours.Items.Add("12")
        Me.SIHours.Items.Add("13")
        Me.SIHours.Items.Add("14")
        Me.SIHours.Items.Add("15")
        Me.SIHours.Items.Add("16")
        Me.SIHours.Items.Add("17")
        Me.SIHours.Items.Add("18")
        Me.SIHours.Items.Add("19")
        Me.SIHours.Items.Add("20")
        Me.SIHours.Items.Add("21")
        Me.SIHours.Items.Add("22")
        Me.SIHours.Items.Add("23")
        Me.SIHours.Items.Add("24")
        Me.SIHours.Location = New System.Drawing.Point(24, 6)
        Me.SIHours.Name = "SIHours"
        Me.SIHours.Size = New System.Drawing.Size(35, 20)
        Me.SIHours.TabIndex = 77
        '
        'SIMinutes
        '
        Me.SIMinutes.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SIMinutes.Items.Add("00")
        Me.SIMinutes.Items.Add("01")
        Me.SIMinutes.Items.Add("02")
        Me.SIMinutes.Items.Add("03")
        Me.SIMinutes.Items.Add("04")
        Me.SIMinutes.Items.Add("05")
        Me.SIMinutes.Items.Add("06")
        Me.SIMinutes.Items.Add("07")
        Me.SIMinutes.Items.Add("08")
        Me.SIMinutes.Items.Add("09")
        Me.SIMinutes.Items.Add("10")
        Me.SIMinutes.Items.Add("11")
        Me.SIMinutes.Items.Add("12")
        Me.SIMinutes.Items.Add("13")
        Me.SIMinutes.Items.Add("14")
        Me.SIMinutes.Items.Add("15")
        Me.SIMinutes.Items.Add("16")
        Me.SIMinutes.Items.Add("17")
        Me.SIMinutes.Items.Add("18")
        Me.SIMinutes.Items.Add("19")
        Me.SIMinutes.Items.Add("20")
        Me.SIMinutes.Items.Add("21")
        Me.SIMinutes.Items.Add("22")
        Me.SIMinutes.Items.Add("23")
        Me.SIMinutes.Items.Add("24")
        Me.SIMinutes.Items.Add("25")
        Me.SIMinutes.Items.Add("26")
        Me.SIMinutes.Items.Add("27")
        Me.SIMinutes.Items.Add("28")
        Me.SIMinutes.Items.Add("29")
        Me.SIMinutes.Items.Add("30")
        Me.SIMinutes.Items.Add("31")
        Me.SIMinutes.Items.Add("32")
        Me.SIMinutes.Items.Add("33")
        Me.SIMinutes.Items.Add("34")
        Me.SIMinutes.Items.Add("35")
        Me.SIMinutes.Items.Add("36")
        Me.SIMinutes.Items.Add("37")
        Me.SIMinutes.Items.Add("38")
        Me.SIMinutes.Items.Add("39")
        Me.SIMinutes.Items.Add("40")
        Me.SIMinutes.Items.Add("41")
        Me.SIMinutes.Items.Add("42")
        Me.SIMinutes.Items.Add("43")
        Me.SIMinutes.Items.Add("44")
        Me.SIMinutes.Items.Add("45")
        Me.SIMinutes.Items.Add("46")
        Me.SIMinutes.Items.Add("47")
        Me.SIMinutes.Items.Add("48")
        Me.SIMinutes.Items.Add("49")
        Me.SIMinutes.Items.Add("50")
        Me.SIMinutes.Items.Add("51")
        Me.SIMinutes.Items.Add("52")
        Me.SIMinutes.Items.Add("53")
        Me.SIMinutes.Items.Add("54")
        Me.SIMinutes.Items.Add("55")
        Me.SIMinutes.Items.Add("56")
        Me.SIMinutes.Items.Add("57")
        Me.SIMinutes.Items.Add("58")
        Me.SIMinutes.Items.Add("59")
        Me.SIMinutes.Location = New System.Drawing.Point(102, 6)
        Me.SIMinutes.Name = "SIMinutes"
        Me.SIMinutes.Size = New System.Drawing.Size(35, 20)
        Me.SIMinutes.TabIndex = 116
        '
        'ABT2
        '
        Me.ABT2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ABT2.Items.Add("0")
        Me.ABT2.Items.Add("1")
        Me.ABT2.Items.Add("2")
        Me.ABT2.Items.Add("3")
        Me.ABT2.Items.Add("4")
        Me.ABT2.Items.Add("5")
        Me.ABT2.Items.Add("6")
        Me.ABT2.Items.Add("7")
        Me.ABT2.Items.Add("8")
        Me.ABT2.Items.Add("9")
        Me.ABT2.Items.Add("10")
        Me.ABT2.Items.Add("11")
        Me.ABT2.Items.Add("12")
        Me.ABT2.Items.Add("13")
        Me.ABT2.Items.Add("14")
        Me.ABT2.Items.Add("15")
        Me.ABT2.Items.Add("16")
        Me.ABT2.Items.Add("17")
        Me.ABT2.Items.Add("18")
        Me.ABT2.Items.Add("19")
        Me.ABT2.Items.Add("20")
        Me.ABT2.Items.Add("21")
        Me.ABT2.Items.Add("22")
        Me.ABT2.Items.Add("23")
        Me.ABT2.Items.Add("24")
        Me.ABT2.Items.Add("25")
        Me.ABT2.Items.Add("26")
        Me.ABT2.Items.Add("27")
        Me.ABT2.Items.Add("28")
        Me.ABT2.Items.Add("29")
        Me.ABT2.Items.Add("30")
        Me.ABT2.Items.Add("31")
        Me.ABT2.Items.Add("32")
        Me.ABT2.Items.Add("33")
        Me.ABT2.Items.Add("34")
        Me.ABT2.Items.Add("35")
        Me.ABT2.Items.Add("36")
        Me.ABT2.Items.Add("37")
        Me.ABT2.Items.Add("38")
        Me.ABT2.Items.Add("39")
        Me.ABT2.Items.Add("40")
        Me.ABT2.Items.Add("41")
        Me.ABT2.Items.Add("42")
        Me.ABT2.Items.Add("43")
        Me.ABT2.Items.Add("44")
        Me.ABT2.Items.Add("45")
        Me.ABT2.Items.Add("46")
        Me.ABT2.Items.Add("47")
        Me.ABT2.Items.Add("48")
        Me.ABT2.Items.Add("49")
        Me.ABT2.Items.Add("50")
        Me.ABT2.Items.Add("51")
        Me.ABT2.Items.Add("52")
        Me.ABT2.Items.Add("53")
        Me.ABT2.Items.Add("54")
        Me.ABT2.Items.Add("55")
        Me.ABT2.Items.Add("56")
        Me.ABT2.Items.Add("57")
        Me.ABT2.Items.Add("58")
        Me.ABT2.Items.Add("59")
        Me.ABT2.Items.Add("60")
        Me.ABT2.Items.Add("61")
        Me.ABT2.Items.Add("62")
        Me.ABT2.Items.Add("63")
        Me.ABT2.Items.Add("64")
        Me.ABT2.Items.Add("65")
        Me.ABT2.Items.Add("66")
        Me.ABT2.Items.Add("67")
        Me.ABT2.Items.Add("68")
        Me.ABT2.Items.Add("69")
        Me.ABT2.Items.Add("70")
        Me.ABT2.Items.Add("71")
        Me.ABT2.Items.Add("72")
        Me.ABT2.Items.Add("73")
        Me.ABT2.Items.Add("74")
        Me.ABT2.Items.Add("75")
        Me.ABT2.Items.Add("76")
        Me.ABT2.Items.Add("77")
        Me.ABT2.Items.Add("78")
        Me.ABT2.Items.Add("79")
        Me.ABT2.Items.Add("80")
        Me.ABT2.Items.Add("81")
        Me.ABT2.Items.Add("82")
        Me.ABT2.Items.Add("83")
        Me.ABT2.Items.Add("84")
        Me.ABT2.Items.Add("85")
        Me.ABT2.Items.Add("86")
        Me.ABT2.Items.Add("87")
        Me.ABT2.Items.Add("88")
        Me.ABT2.Items.Add("89")
        Me.ABT2.Items.Add("90")
        Me.ABT2.Items.Add("91")
        Me.ABT2.Items.Add("92")
        Me.ABT2.Items.Add("93")
        Me.ABT2.Items.Add("94")
        Me.ABT2.Items.Add("95")
        Me.ABT2.Items.Add("96")
        Me.ABT2.Items.Add("97")
        Me.ABT2.Items.Add("98")
        Me.ABT2.Items.Add("99")
        Me.ABT2.Items.Add("100")
        Me.ABT2.Items.Add("101")
        Me.ABT2.Items.Add("102")
        Me.ABT2.Items.Add("103")
        Me.ABT2.Items.Add("104")
        Me.ABT2.Items.Add("105")
        Me.ABT2.Items.Add("106")
        Me.ABT2.Items.Add("107")
        Me.ABT2.Items.Add("108")
        Me.ABT2.Items.Add("109")
        Me.ABT2.Items.Add("110")
        Me.ABT2.Items.Add("111")
        Me.ABT2.Items.Add("112")
        Me.ABT2.Items.Add("113")
        Me.ABT2.Items.Add("114")
        Me.ABT2.Items.Add("115")
        Me.ABT2.Items.Add("116")
        Me.ABT2.Items.Add("117")
        Me.ABT2.Items.Add("118")
        Me.ABT2.Items.Add("119")
        Me.ABT2.Items.Add("120")
        Me.ABT2.Items.Add("121")
        Me.ABT2.Items.Add("122")
        Me.ABT2.Items.Add("123")
        Me.ABT2.Items.Add("124")
        Me.ABT2.Items.Add("125")
        Me.ABT2.Items.Add("126")
        Me.ABT2.Items.Add("127")
        Me.ABT2.Items.Add("128")
        Me.ABT2.Items.Add("129")
        Me.ABT2.Items.Add("130")
        Me.ABT2.Items.Add("131")
        Me.ABT2.Items.Add("132")
        Me.ABT2.Items.Add("133")
        Me.ABT2.Items.Add("134")
        Me.ABT2.Items.Add("135")
        Me.ABT2.Items.Add("136")
        Me.ABT2.Items.Add("137")
        Me.ABT2.Items.Add("138")
        Me.ABT2.Items.Add("139")
        Me.ABT2.Items.Add("140")
        Me.ABT2.Items.Add("141")
        Me.ABT2.Items.Add("142")
        Me.ABT2.Items.Add("143")
        Me.ABT2.Items.Add("144")
        Me.ABT2.Items.Add("145")
        Me.ABT2.Items.Add("146")
        Me.ABT2.Items.Add("147")
        Me.ABT2.Items.Add("148")
        Me.ABT2.Items.Add("149")
        Me.ABT2.Items.Add("150")
        Me.ABT2.Items.Add("151")
        Me.ABT2.Items.Add("152")
        Me.ABT2.Items.Add("153")
        Me.ABT2.Items.Add("154")
        Me.ABT2.Items.Add("155")
        Me.ABT2.Items.Add("156")
        Me.ABT2.Items.Add("157")
        Me.ABT2.Items.Add("158")
        Me.ABT2.Items.Add("159")
        Me.ABT2.Items.Add("160")
        Me.ABT2.Items.Add("161")
        Me.ABT2.Items.Add("162")
        Me.ABT2.Items.Add("163")
        Me.ABT2.Items.Add("164")
        Me.ABT2.Items.Add("165")
        Me.ABT2.Items.Add("166")
        Me.ABT2.Items.Add("167")
        Me.ABT2.Items.Add("168")
        Me.ABT2.Items.Add("169")
        Me.ABT2.Items.Add("170")
        Me.ABT2.Items.Add("171")
        Me.ABT2.Items.Add("172")
        Me.ABT2.Items.Add("173")
        Me.ABT2.Items.Add("174")
        Me.ABT2.Items.Add("175")
        Me.ABT2.Items.Add("176")
        Me.ABT2.Items.Add("177")
        Me.ABT2.Items.Add("178")
        Me.ABT2.Items.Add("179")
        Me.ABT2.Items.Add("180")
        Me.ABT2.Items.Add("181")
        Me.ABT2.Items.Add("182")
        Me.ABT2.Items.Add("183")
        Me.ABT2.Items.Add("184")
        Me.ABT2.Items.Add("185")
        Me.ABT2.Items.Add("186")
        Me.ABT2.Items.Add("187")
        Me.ABT2.Items.Add("188")
        Me.ABT2.Items.Add("189")
        Me.ABT2.Items.Add("190")
        Me.ABT2.Items.Add("191")
        Me.ABT2.Items.Add("192")
        Me.ABT2.Items.Add("193")
        Me.ABT2.Items.Add("194")
        Me.ABT2.Items.Add("195")
        Me.ABT2.Items.Add("196")
        Me.ABT2.Items.Add("197")
        Me.ABT2.Items.Add("198")
        Me.ABT2.Items.Add("199")
        Me.ABT2.Items.Add("200")
        Me.ABT2.Items.Add("201")
        Me.ABT2.Items.Add("202")
        Me.ABT2.Items.Add("203")
        Me.ABT2.Items.Add("204")
        Me.ABT2.Items.Add("205")
        Me.ABT2.Items.Add("206")
        Me.ABT2.Items.Add("207")
        Me.ABT2.Items.Add("208")
        Me.ABT2.Items.Add("209")
        Me.ABT2.Items.Add("210")
        Me.ABT2.Items.Add("211")
        Me.ABT2.Items.Add("212")
        Me.ABT2.Items.Add("213")
        Me.ABT2.Items.Add("214")
        Me.ABT2.Items.Add("215")
        Me.ABT2.Items.Add("216")
        Me.ABT2.Items.Add("217")
        Me.ABT2.Items.Add("218")
        Me.ABT2.Items.Add("219")
        Me.ABT2.Items.Add("220")
        Me.ABT2.Location = New System.Drawing.Point(87, 119)
        Me.ABT2.Name = "ABT2"
        Me.ABT2.Size = New System.Drawing.Size(45, 20)
        Me.ABT2.TabIndex = 156
        '
        'PG2
        '
        Me.PG2.BackColor = System.Drawing.Color.Lime
        Me.PG2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.PG2.ForeColor = System.Drawing.Color.Black
        Me.PG2.Location = New System.Drawing.Point(196, 32)
        Me.PG2.Name = "PG2"
        Me.PG2.Size = New System.Drawing.Size(15, 14)
        '
        'Stop2
        '
        Me.Stop2.BackColor = System.Drawing.Color.Silver
        Me.Stop2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Stop2.ForeColor = System.Drawing.Color.Green
        Me.Stop2.Location = New System.Drawing.Point(184, 77)
        Me.Stop2.Name = "Stop2"
        Me.Stop2.Size = New System.Drawing.Size(20, 12)
        Me.Stop2.Text = "0"
        '
        'BTL2B
        '
        Me.BTL2B.BackColor = System.Drawing.Color.Silver
        Me.BTL2B.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BTL2B.Location = New System.Drawing.Point(173, 146)
        Me.BTL2B.Name = "BTL2B"
        Me.BTL2B.Size = New System.Drawing.Size(25, 12)
        Me.BTL2B.Text = "0"
        '
        'BTL2
        '
        Me.BTL2.BackColor = System.Drawing.Color.Silver
        Me.BTL2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BTL2.ForeColor = System.Drawing.Color.Red
        Me.BTL2.Location = New System.Drawing.Point(173, 163)
        Me.BTL2.Name = "BTL2"
        Me.BTL2.Size = New System.Drawing.Size(25, 12)
        Me.BTL2.Text = "0"
        '
        'RNT
        '
        Me.RNT.BackColor = System.Drawing.Color.Silver
        Me.RNT.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.RNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RNT.Location = New System.Drawing.Point(211, 183)
        Me.RNT.Name = "RNT"
        Me.RNT.Size = New System.Drawing.Size(26, 10)
        Me.RNT.Text = "0"
        '
        'ABT2B
        '
        Me.ABT2B.BackColor = System.Drawing.Color.Silver
        Me.ABT2B.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.ABT2B.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ABT2B.Location = New System.Drawing.Point(211, 197)
        Me.ABT2B.Name = "ABT2B"
        Me.ABT2B.Size = New System.Drawing.Size(26, 10)
        Me.ABT2B.Text = "0"
        '
        'TBT
        '
        Me.TBT.BackColor = System.Drawing.Color.Silver
        Me.TBT.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.TBT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBT.Location = New System.Drawing.Point(211, 216)
        Me.TBT.Name = "TBT"
        Me.TBT.Size = New System.Drawing.Size(26, 10)
        Me.TBT.Text = "0"
        '
        'PG1S
        '
        Me.PG1S.BackColor = System.Drawing.Color.Lime
        Me.PG1S.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.PG1S.ForeColor = System.Drawing.Color.Black
        Me.PG1S.Location = New System.Drawing.Point(31, 32)
        Me.PG1S.Name = "PG1S"
        Me.PG1S.Size = New System.Drawing.Size(15, 14)
        '
        'WarningMesageDive2
        '
        Me.WarningMesageDive2.BackColor = System.Drawing.Color.Silver
        Me.WarningMesageDive2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.WarningMesageDive2.ForeColor = System.Drawing.Color.Red
        Me.WarningMesageDive2.Location = New System.Drawing.Point(5, 234)
        Me.WarningMesageDive2.Name = "WarningMesageDive2"
        Me.WarningMesageDive2.Size = New System.Drawing.Size(230, 30)
        Me.WarningMesageDive2.Text = "If You Plan to Do Another Dive Then Your Minnimum Surface Interval is 1 Hour"
        Me.WarningMesageDive2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.WarningMesageDive2.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Silver
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(240, 294)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PreviousDiveButton
        '
        Me.PreviousDiveButton.BackColor = System.Drawing.Color.Black
        Me.PreviousDiveButton.Image = CType(resources.GetObject("PreviousDiveButton.Image"), System.Drawing.Image)
        Me.PreviousDiveButton.Location = New System.Drawing.Point(4, 208)
        Me.PreviousDiveButton.Name = "PreviousDiveButton"
        Me.PreviousDiveButton.Size = New System.Drawing.Size(111, 18)
        Me.PreviousDiveButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(4, 271)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(232, 18)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Dive2O2ExpTextBox
        '
        Me.Dive2O2ExpTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Dive2O2ExpTextBox.Location = New System.Drawing.Point(128, 186)
        Me.Dive2O2ExpTextBox.Name = "Dive2O2ExpTextBox"
        Me.Dive2O2ExpTextBox.Size = New System.Drawing.Size(27, 12)
        Me.Dive2O2ExpTextBox.Text = "0"
        '
        'Dive2FO2TextBox
        '
        Me.Dive2FO2TextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Dive2FO2TextBox.Items.Add("Air")
        Me.Dive2FO2TextBox.Items.Add("30")
        Me.Dive2FO2TextBox.Items.Add("31")
        Me.Dive2FO2TextBox.Items.Add("32")
        Me.Dive2FO2TextBox.Items.Add("33")
        Me.Dive2FO2TextBox.Items.Add("34")
        Me.Dive2FO2TextBox.Items.Add("35")
        Me.Dive2FO2TextBox.Items.Add("36")
        Me.Dive2FO2TextBox.Items.Add("37")
        Me.Dive2FO2TextBox.Items.Add("38")
        Me.Dive2FO2TextBox.Items.Add("39")
        Me.Dive2FO2TextBox.Items.Add("40")
        Me.Dive2FO2TextBox.Location = New System.Drawing.Point(34, 179)
        Me.Dive2FO2TextBox.Name = "Dive2FO2TextBox"
        Me.Dive2FO2TextBox.Size = New System.Drawing.Size(35, 20)
        Me.Dive2FO2TextBox.TabIndex = 159
        '
        'Dive2DepthUnit
        '
        Me.Dive2DepthUnit.Image = CType(resources.GetObject("Dive2DepthUnit.Image"), System.Drawing.Image)
        Me.Dive2DepthUnit.Location = New System.Drawing.Point(57, 98)
        Me.Dive2DepthUnit.Name = "Dive2DepthUnit"
        Me.Dive2DepthUnit.Size = New System.Drawing.Size(9, 9)
        Me.Dive2DepthUnit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'O21S
        '
        Me.O21S.BackColor = System.Drawing.Color.Silver
        Me.O21S.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.O21S.ForeColor = System.Drawing.Color.Black
        Me.O21S.Location = New System.Drawing.Point(75, 32)
        Me.O21S.Name = "O21S"
        Me.O21S.Size = New System.Drawing.Size(25, 14)
        '
        'MaxDepthLabel
        '
        Me.MaxDepthLabel.BackColor = System.Drawing.Color.Yellow
        Me.MaxDepthLabel.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.MaxDepthLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MaxDepthLabel.Location = New System.Drawing.Point(112, 79)
        Me.MaxDepthLabel.Name = "MaxDepthLabel"
        Me.MaxDepthLabel.Size = New System.Drawing.Size(34, 10)
        Me.MaxDepthLabel.Text = "0"
        Me.MaxDepthLabel.Visible = False
        '
        'MaxDepthPictureBox
        '
        Me.MaxDepthPictureBox.Image = CType(resources.GetObject("MaxDepthPictureBox.Image"), System.Drawing.Image)
        Me.MaxDepthPictureBox.Location = New System.Drawing.Point(109, 76)
        Me.MaxDepthPictureBox.Name = "MaxDepthPictureBox"
        Me.MaxDepthPictureBox.Size = New System.Drawing.Size(40, 16)
        Me.MaxDepthPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MaxDepthPictureBox.Visible = False
        '
        'ResetButton02
        '
        Me.ResetButton02.BackColor = System.Drawing.Color.Black
        Me.ResetButton02.Image = CType(resources.GetObject("ResetButton02.Image"), System.Drawing.Image)
        Me.ResetButton02.Location = New System.Drawing.Point(203, 4)
        Me.ResetButton02.Name = "ResetButton02"
        Me.ResetButton02.Size = New System.Drawing.Size(33, 14)
        Me.ResetButton02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'MultiPictureBox
        '
        Me.MultiPictureBox.Image = CType(resources.GetObject("MultiPictureBox.Image"), System.Drawing.Image)
        Me.MultiPictureBox.Location = New System.Drawing.Point(90, 93)
        Me.MultiPictureBox.Name = "MultiPictureBox"
        Me.MultiPictureBox.Size = New System.Drawing.Size(82, 25)
        Me.MultiPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MultiPictureBox.Visible = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.MultiPictureBox)
        Me.Controls.Add(Me.ResetButton02)
        Me.Controls.Add(Me.MaxDepthLabel)
        Me.Controls.Add(Me.MaxDepthPictureBox)
        Me.Controls.Add(Me.O21S)
        Me.Controls.Add(Me.Dive2DepthUnit)
        Me.Controls.Add(Me.Dive2FO2TextBox)
        Me.Controls.Add(Me.Dive2O2ExpTextBox)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PreviousDiveButton)
        Me.Controls.Add(Me.WarningMesageDive2)
        Me.Controls.Add(Me.PG1S)
        Me.Controls.Add(Me.TBT)
        Me.Controls.Add(Me.ABT2B)
        Me.Controls.Add(Me.RNT)
        Me.Controls.Add(Me.BTL2)
        Me.Controls.Add(Me.BTL2B)
        Me.Controls.Add(Me.Stop2)
        Me.Controls.Add(Me.PG2)
        Me.Controls.Add(Me.ABT2)
        Me.Controls.Add(Me.Depth2)
        Me.Controls.Add(Me.SIMinutes)
        Me.Controls.Add(Me.SIHours)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.Text = "Diver's PGC"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Depth2 As System.Windows.Forms.ComboBox
    Friend WithEvents SIHours As System.Windows.Forms.ComboBox
    Friend WithEvents SIMinutes As System.Windows.Forms.ComboBox
    Friend WithEvents ABT2 As System.Windows.Forms.ComboBox
    Friend WithEvents PG2 As System.Windows.Forms.Label
    Friend WithEvents Stop2 As System.Windows.Forms.Label
    Friend WithEvents BTL2B As System.Windows.Forms.Label
    Friend WithEvents BTL2 As System.Windows.Forms.Label
    Friend WithEvents RNT As System.Windows.Forms.Label
    Friend WithEvents ABT2B As System.Windows.Forms.Label
    Friend WithEvents TBT As System.Windows.Forms.Label
    Friend WithEvents PG1S As System.Windows.Forms.Label
    Friend WithEvents WarningMesageDive2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PreviousDiveButton As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Dive2O2ExpTextBox As System.Windows.Forms.Label
    Friend WithEvents Dive2FO2TextBox As System.Windows.Forms.ComboBox
    Friend WithEvents Dive2DepthUnit As System.Windows.Forms.PictureBox
    Friend WithEvents O21S As System.Windows.Forms.Label
    Friend WithEvents MaxDepthLabel As System.Windows.Forms.Label
    Friend WithEvents MaxDepthPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ResetButton02 As System.Windows.Forms.PictureBox
    Friend WithEvents MultiPictureBox As System.Windows.Forms.PictureBox
End Class
