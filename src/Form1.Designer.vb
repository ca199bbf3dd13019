<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Depth1 = New System.Windows.Forms.ComboBox
        Me.ABT1 = New System.Windows.Forms.ComboBox
        Me.Stop1 = New System.Windows.Forms.Label
        Me.BTLimitNoStop1 = New System.Windows.Forms.Label
        Me.BTLimitWithStop1 = New System.Windows.Forms.Label
        Me.PG1 = New System.Windows.Forms.ComboBox
        Me.WarningMesageDive1 = New System.Windows.Forms.Label
        Me.OwnerLabel = New System.Windows.Forms.Label
        Me.EMLabel = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.NextDiveButton = New System.Windows.Forms.PictureBox
        Me.AboutButton = New System.Windows.Forms.PictureBox
        Me.Dive1FO2TextBox = New System.Windows.Forms.ComboBox
        Me.Dive1O2ExpTextBox = New System.Windows.Forms.ComboBox
        Me.Dive1DepthUnit = New System.Windows.Forms.PictureBox
        Me.ResetButton01 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'Depth1
        '
        Me.Depth1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Depth1.Items.Add("0")
        Me.Depth1.Items.Add("10")
        Me.Depth1.Items.Add("12")
        Me.Depth1.Items.Add("14")
        Me.Depth1.Items.Add("16")
        Me.Depth1.Items.Add("18")
        Me.Depth1.Items.Add("20")
        Me.Depth1.Items.Add("22")
        Me.Depth1.Items.Add("25")
        Me.Depth1.Items.Add("30")
        Me.Depth1.Items.Add("35")
        Me.Depth1.Items.Add("40")
        Me.Depth1.Items.Add("42")
        Me.Depth1.Location = New System.Drawing.Point(8, 88)
        Me.Depth1.Name = "Depth1"
        Me.Depth1.Size = New System.Drawing.Size(45, 20)
        Me.Depth1.TabIndex = 33
        '
        'ABT1
        '
        Me.ABT1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ABT1.Items.Add("0")
        Me.ABT1.Items.Add("1")
        Me.ABT1.Items.Add("2")
        Me.ABT1.Items.Add("3")
        Me.ABT1.Items.Add("4")
        Me.ABT1.Items.Add("5")
        Me.ABT1.Items.Add("6")
        Me.ABT1.Items.Add("7")
        Me.ABT1.Items.Add("8")
        Me.ABT1.Items.Add("9")
        Me.ABT1.Items.Add("10")
        Me.ABT1.Items.Add("11")
        Me.ABT1.Items.Add("12")
        Me.ABT1.Items.Add("13")
        Me.ABT1.Items.Add("14")
        Me.ABT1.Items.Add("15")
        Me.ABT1.Items.Add("16")
        Me.ABT1.Items.Add("17")
        Me.ABT1.Items.Add("18")
        Me.ABT1.Items.Add("19")
        Me.ABT1.Items.Add("20")
        Me.ABT1.Items.Add("21")
        Me.ABT1.Items.Add("22")
        Me.ABT1.Items.Add("23")
        Me.ABT1.Items.Add("24")
        Me.ABT1.Items.Add("25")
        Me.ABT1.Items.Add("26")
        Me.ABT1.Items.Add("27")
        Me.ABT1.Items.Add("28")
        Me.ABT1.Items.Add("29")
        Me.ABT1.Items.Add("30")
        Me.ABT1.Items.Add("31")
        Me.ABT1.Items.Add("32")
        Me.ABT1.Items.Add("33")
        Me.ABT1.Items.Add("34")
        Me.ABT1.Items.Add("35")
        Me.ABT1.Items.Add("36")
        Me.ABT1.Items.Add("37")
        Me.ABT1.Items.Add("38")
        Me.ABT1.Items.Add("39")
        Me.ABT1.Items.Add("40")
        Me.ABT1.Items.Add("41")
        Me.ABT1.Items.Add("42")
        Me.ABT1.Items.Add("43")
        Me.ABT1.Items.Add("44")
        Me.ABT1.Items.Add("45")
        Me.ABT1.Items.Add("46")
        Me.ABT1.Items.Add("47")
        Me.ABT1.Items.Add("48")
        Me.ABT1.Items.Add("49")
        Me.ABT1.Items.Add("50")
        Me.ABT1.Items.Add("51")
        Me.ABT1.Items.Add("52")
        Me.ABT1.Items.Add("53")
        Me.ABT1.Items.Add("54")
        Me.ABT1.Items.Add("55")
        Me.ABT1.Items.Add("56")
        Me.ABT1.Items.Add("57")
        Me.ABT1.Items.Add("58")
        Me.ABT1.Items.Add("59")
        Me.ABT1.Items.Add("60")
        Me.ABT1.Items.Add("61")
        Me.ABT1.Items.Add("62")
        Me.ABT1.Items.Add("63")
        Me.ABT1.Items.Add("64")
        Me.ABT1.Items.Add("65")
        Me.ABT1.Items.Add("66")
        Me.ABT1.Items.Add("67")
        Me.ABT1.Items.Add("68")
        Me.ABT1.Items.Add("69")
        Me.ABT1.Items.Add("70")
        Me.ABT1.Items.Add("71")
        Me.ABT1.Items.Add("72")
        Me.ABT1.Items.Add("73")
        Me.ABT1.Items.Add("74")
        Me.ABT1.Items.Add("75")
        Me.ABT1.Items.Add("76")
        Me.ABT1.Items.Add("77")
        Me.ABT1.Items.Add("78")
        Me.ABT1.Items.Add("79")
        Me.ABT1.Items.Add("80")
        Me.ABT1.Items.Add("81")
        Me.ABT1.Items.Add("82")
        Me.ABT1.Items.Add("83")
        Me.ABT1.Items.Add("84")
        Me.ABT1.Items.Add("85")
        Me.ABT1.Items.Add("86")
        Me.ABT1.Items.Add("87")
        Me.ABT1.Items.Add("88")
        Me.ABT1.Items.Add("89")
        Me.ABT1.Items.Add("90")
        Me.ABT1.Items.Add("91")
        Me.ABT1.Items.Add("92")
        Me.ABT1.Items.Add("93")
        Me.ABT1.Items.Add("94")
        Me.ABT1.Items.Add("95")
        Me.ABT1.Items.Add("96")
        Me.ABT1.Items.Add("97")
        Me.ABT1.Items.Add("98")
        Me.ABT1.Items.Add("99")
        Me.ABT1.Items.Add("100")
        Me.ABT1.Items.Add("101")
        Me.ABT1.Items.Add("102")
        Me.ABT1.Items.Add("103")
        Me.ABT1.Items.Add("104")
        Me.ABT1.Items.Add("105")
        Me.ABT1.Items.Add("106")
        Me.ABT1.Items.Add("107")
        Me.ABT1.Items.Add("108")
        Me.ABT1.Items.Add("109")
        Me.ABT1.Items.Add("110")
        Me.ABT1.Items.Add("111")
        Me.ABT1.Items.Add("112")
        Me.ABT1.Items.Add("113")
        Me.ABT1.Items.Add("114")
        Me.ABT1.Items.Add("115")
        Me.ABT1.Items.Add("116")
        Me.ABT1.Items.Add("117")
        Me.ABT1.Items.Add("118")
        Me.ABT1.Items.Add("119")
        Me.ABT1.Items.Add("120")
        Me.ABT1.Items.Add("121")
        Me.ABT1.Items.Add("122")
        Me.ABT1.Items.Add("123")
        Me.ABT1.Items.Add("124")
        Me.ABT1.Items.Add("125")
        Me.ABT1.Items.Add("126")
        Me.ABT1.Items.Add("127")
        Me.ABT1.Items.Add("128")
        Me.ABT1.Items.Add("129")
        Me.ABT1.Items.Add("130")
        Me.ABT1.Items.Add("131")
        Me.ABT1.Items.Add("132")
        Me.ABT1.Items.Add("133")
        Me.ABT1.Items.Add("134")
        Me.ABT1.Items.Add("135")
        Me.ABT1.Items.Add("136")
        Me.ABT1.Items.Add("137")
        Me.ABT1.Items.Add("138")
        Me.ABT1.Items.Add("139")
        Me.ABT1.Items.Add("140")
        Me.ABT1.Items.Add("141")
        Me.ABT1.Items.Add("142")
        Me.ABT1.Items.Add("143")
        Me.ABT1.Items.Add("144")
        Me.ABT1.Items.Add("145")
        Me.ABT1.Items.Add("146")
        Me.ABT1.Items.Add("147")
        Me.ABT1.Items.Add("148")
        Me.ABT1.Items.Add("149")
        Me.ABT1.Items.Add("150")
        Me.ABT1.Items.Add("151")
        Me.ABT1.Items.Add("152")
        Me.ABT1.Items.Add("153")
        Me.ABT1.Items.Add("154")
        Me.ABT1.Items.Add("155")
        Me.ABT1.Items.Add("156")
        Me.ABT1.Items.Add("157")
        Me.ABT1.Items.Add("158")
        Me.ABT1.Items.Add("159")
        Me.ABT1.Items.Add("160")
        Me.ABT1.Items.Add("161")
        Me.ABT1.Items.Add("162")
        Me.ABT1.Items.Add("163")
        Me.ABT1.Items.Add("164")
        Me.ABT1.Items.Add("165")
        Me.ABT1.Items.Add("166")
        Me.ABT1.Items.Add("167")
        Me.ABT1.Items.Add("168")
        Me.ABT1.Items.Add("169")
        Me.ABT1.Items.Add("170")
        Me.ABT1.Items.Add("171")
        Me.ABT1.Items.Add("172")
        Me.ABT1.Items.Add("173")
        Me.ABT1.Items.Add("174")
        Me.ABT1.Items.Add("175")
        Me.ABT1.Items.Add("176")
        Me.ABT1.Items.Add("177")
        Me.ABT1.Items.Add("178")
        Me.ABT1.Items.Add("179")
        Me.ABT1.Items.Add("180")
        Me.ABT1.Items.Add("181")
        Me.ABT1.Items.Add("182")
        Me.ABT1.Items.Add("183")
        Me.ABT1.Items.Add("184")
        Me.ABT1.Items.Add("185")
        Me.ABT1.Items.Add("186")
        Me.ABT1.Items.Add("187")
        Me.ABT1.Items.Add("188")
        Me.ABT1.Items.Add("189")
        Me.ABT1.Items.Add("190")
        Me.ABT1.Items.Add("191")
        Me.ABT1.Items.Add("192")
        Me.ABT1.Items.Add("193")
        Me.ABT1.Items.Add("194")
        Me.ABT1.Items.Add("195")
        Me.ABT1.Items.Add("196")
        Me.ABT1.Items.Add("197")
        Me.ABT1.Items.Add("198")
        Me.ABT1.Items.Add("199")
        Me.ABT1.Items.Add("200")
        Me.ABT1.Items.Add("201")
        Me.ABT1.Items.Add("202")
        Me.ABT1.Items.Add("203")
        Me.ABT1.Items.Add("204")
        Me.ABT1.Items.Add("205")
        Me.ABT1.Items.Add("206")
        Me.ABT1.Items.Add("207")
        Me.ABT1.Items.Add("208")
        Me.ABT1.Items.Add("209")
        Me.ABT1.Items.Add("210")
        Me.ABT1.Items.Add("211")
        Me.ABT1.Items.Add("212")
        Me.ABT1.Items.Add("213")
        Me.ABT1.Items.Add("214")
        Me.ABT1.Items.Add("215")
        Me.ABT1.Items.Add("216")
        Me.ABT1.Items.Add("217")
        Me.ABT1.Items.Add("218")
        Me.ABT1.Items.Add("219")
        Me.ABT1.Items.Add("220")
        Me.ABT1.Location = New System.Drawing.Point(87, 119)
        Me.ABT1.Name = "ABT1"
        Me.ABT1.Size = New System.Drawing.Size(45, 20)
        Me.ABT1.TabIndex = 117
        '
        'Stop1
        '
        Me.Stop1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Stop1.ForeColor = System.Drawing.Color.Green
        Me.Stop1.Location = New System.Drawing.Point(184, 77)
        Me.Stop1.Name = "Stop1"
        Me.Stop1.Size = New System.Drawing.Size(20, 12)
        Me.Stop1.Text = "0"
        '
        'BTLimitNoStop1
        '
        Me.BTLimitNoStop1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BTLimitNoStop1.Location = New System.Drawing.Point(173, 146)
        Me.BTLimitNoStop1.Name = "BTLimitNoStop1"
        Me.BTLimitNoStop1.Size = New System.Drawing.Size(25, 12)
        Me.BTLimitNoStop1.Text = "0"
        '
        'BTLimitWithStop1
        '
        Me.BTLimitWithStop1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BTLimitWithStop1.ForeColor = System.Drawing.Color.Red
        Me.BTLimitWithStop1.Location = New System.Drawing.Point(173, 163)
        Me.BTLimitWithStop1.Name = "BTLimitWithStop1"
        Me.BTLimitWithStop1.Size = New System.Drawing.Size(25, 12)
        Me.BTLimitWithStop1.Text = "0"
        '
        'PG1
        '
        Me.PG1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.PG1.Items.Add("")
        Me.PG1.Items.Add("A")
        Me.PG1.Items.Add("B")
        Me.PG1.Items.Add("C")
        Me.PG1.Items.Add("D")
        Me.PG1.Items.Add("E")
        Me.PG1.Items.Add("F")
        Me.PG1.Items.Add("G")
        Me.PG1.Items.Add("H")
        Me.PG1.Items.Add("I")
        Me.PG1.Items.Add("J")
        Me.PG1.Items.Add("K")
        Me.PG1.Items.Add("L")
        Me.PG1.Items.Add("M")
        Me.PG1.Items.Add("N")
        Me.PG1.Items.Add("O")
        Me.PG1.Items.Add("P")
        Me.PG1.Items.Add("Q")
        Me.PG1.Items.Add("R")
        Me.PG1.Items.Add("S")
        Me.PG1.Items.Add("T")
        Me.PG1.Items.Add("U")
        Me.PG1.Items.Add("V")
        Me.PG1.Items.Add("W")
        Me.PG1.Items.Add("X")
        Me.PG1.Items.Add("Y")
        Me.PG1.Items.Add("Z")
        Me.PG1.Location = New System.Drawing.Point(195, 26)
        Me.PG1.Name = "PG1"
        Me.PG1.Size = New System.Drawing.Size(30, 20)
        Me.PG1.TabIndex = 177
        '
        'WarningMesageDive1
        '
        Me.WarningMesageDive1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.WarningMesageDive1.ForeColor = System.Drawing.Color.Red
        Me.WarningMesageDive1.Location = New System.Drawing.Point(6, 233)
        Me.WarningMesageDive1.Name = "WarningMesageDive1"
        Me.WarningMesageDive1.Size = New System.Drawing.Size(228, 29)
        Me.WarningMesageDive1.Text = "If You Plan to Do More Than 2 Dives Then Your Minnimum Surface Interval is 1 Hour"
        Me.WarningMesageDive1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.WarningMesageDive1.Visible = False
        '
        'OwnerLabel
        '
        Me.OwnerLabel.BackColor = System.Drawing.Color.Silver
        Me.OwnerLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.OwnerLabel.Location = New System.Drawing.Point(6, 14)
        Me.OwnerLabel.Name = "OwnerLabel"
        Me.OwnerLabel.Size = New System.Drawing.Size(155, 11)
        Me.OwnerLabel.Text = "Not Entered"
        '
        'EMLabel
        '
        Me.EMLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.EMLabel.Location = New System.Drawing.Point(6, 27)
        Me.EMLabel.Name = "EMLabel"
        Me.EMLabel.Size = New System.Drawing.Size(155, 13)
        Me.EMLabel.Text = "Not Entered"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(240, 294)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'NextDiveButton
        '
        Me.NextDiveButton.BackColor = System.Drawing.Color.Black
        Me.NextDiveButton.Image = CType(resources.GetObject("NextDiveButton.Image"), System.Drawing.Image)
        Me.NextDiveButton.Location = New System.Drawing.Point(4, 208)
        Me.NextDiveButton.Name = "NextDiveButton"
        Me.NextDiveButton.Size = New System.Drawing.Size(111, 18)
        Me.NextDiveButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'AboutButton
        '
        Me.AboutButton.BackColor = System.Drawing.Color.Black
        Me.AboutButton.Image = CType(resources.GetObject("AboutButton.Image"), System.Drawing.Image)
        Me.AboutButton.Location = New System.Drawing.Point(4, 271)
        Me.AboutButton.Name = "AboutButton"
        Me.AboutButton.Size = New System.Drawing.Size(232, 18)
        Me.AboutButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Dive1FO2TextBox
        '
        Me.Dive1FO2TextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Dive1FO2TextBox.Items.Add("Air")
        Me.Dive1FO2TextBox.Items.Add("30")
        Me.Dive1FO2TextBox.Items.Add("31")
        Me.Dive1FO2TextBox.Items.Add("32")
        Me.Dive1FO2TextBox.Items.Add("33")
        Me.Dive1FO2TextBox.Items.Add("34")
        Me.Dive1FO2TextBox.Items.Add("35")
        Me.Dive1FO2TextBox.Items.Add("36")
        Me.Dive1FO2TextBox.Items.Add("37")
        Me.Dive1FO2TextBox.Items.Add("38")
        Me.Dive1FO2TextBox.Items.Add("39")
        Me.Dive1FO2TextBox.Items.Add("40")
        Me.Dive1FO2TextBox.Items.Add("?")
        Me.Dive1FO2TextBox.Location = New System.Drawing.Point(34, 179)
        Me.Dive1FO2TextBox.Name = "Dive1FO2TextBox"
        Me.Dive1FO2TextBox.Size = New System.Drawing.Size(35, 20)
        Me.Dive1FO2TextBox.TabIndex = 184
        '
        'Dive1O2ExpTextBox
        '
        Me.Dive1O2ExpTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Dive1O2ExpTextBox.Items.Add("0")
        Me.Dive1O2ExpTextBox.Items.Add("1")
        Me.Dive1O2ExpTextBox.Items.Add("2")
        Me.Dive1O2ExpTextBox.Items.Add("3")
        Me.Dive1O2ExpTextBox.Items.Add("4")
        Me.Dive1O2ExpTextBox.Items.Add("5")
        Me.Dive1O2ExpTextBox.Items.Add("6")
        Me.Dive1O2ExpTextBox.Items.Add("7")
        Me.Dive1O2ExpTextBox.Items.Add("8")
        Me.Dive1O2ExpTextBox.Items.Add("9")
        Me.Dive1O2ExpTextBox.Items.Add("10")
        Me.Dive1O2ExpTextBox.Items.Add("11")
        Me.Dive1O2ExpTextBox.Items.Add("12")
        Me.Dive1O2ExpTextBox.Items.Add("13")
        Me.Dive1O2ExpTextBox.Items.Add("14")
        Me.Dive1O2ExpTextBox.Items.Add("15")
        Me.Dive1O2ExpTextBox.Items.Add("16")
        Me.Dive1O2ExpTextBox.Items.Add("17")
        Me.Dive1O2ExpTextBox.Items.Add("18")
        Me.Dive1O2ExpTextBox.Items.Add("19")
        Me.Dive1O2ExpTextBox.Items.Add("20")
        Me.Dive1O2ExpTextBox.Items.Add("21")
        Me.Dive1O2ExpTextBox.Items.Add("22")
        Me.Dive1O2ExpTextBox.Items.Add("23")
        Me.Dive1O2ExpTextBox.Items.Add("24")
        Me.Dive1O2ExpTextBox.Items.Add("25")
        Me.Dive1O2ExpTextBox.Items.Add("26")
        Me.Dive1O2ExpTextBox.Items.Add("27")
        Me.Dive1O2ExpTextBox.Items.Add("28")
        Me.Dive1O2ExpTextBox.Items.Add("29")
        Me.Dive1O2ExpTextBox.Items.Add("30")
        Me.Dive1O2ExpTextBox.Items.Add("31")
        Me.Dive1O2ExpTextBox.Items.Add("32")
        Me.Dive1O2ExpTextBox.Items.Add("33")
        Me.Dive1O2ExpTextBox.Items.Add("34")
        Me.Dive1O2ExpTextBox.Items.Add("35")
        Me.Dive1O2ExpTextBox.Items.Add("36")
        Me.Dive1O2ExpTextBox.Items.Add("37")
        Me.Dive1O2ExpTextBox.Items.Add("38")
        Me.Dive1O2ExpTextBox.Items.Add("39")
        Me.Dive1O2ExpTextBox.Items.Add("40")
        Me.Dive1O2ExpTextBox.Items.Add("41")
        Me.Dive1O2ExpTextBox.Items.Add("42")
        Me.Dive1O2ExpTextBox.Items.Add("43")
        Me.Dive1O2ExpTextBox.Items.Add("44")
        Me.Dive1O2ExpTextBox.Items.Add("45")
        Me.Dive1O2ExpTextBox.Items.Add("46")
        Me.Dive1O2ExpTextBox.Items.Add("47")
        Me.Dive1O2ExpTextBox.Items.Add("48")
        Me.Dive1O2ExpTextBox.Items.Add("49")
        Me.Dive1O2ExpTextBox.Items.Add("50")
        Me.Dive1O2ExpTextBox.Items.Add("51")
        Me.Dive1O2ExpTextBox.Items.Add("52")
        Me.Dive1O2ExpTextBox.Items.Add("53")
        Me.Dive1O2ExpTextBox.Items.Add("54")
        Me.Dive1O2ExpTextBox.Items.Add("55")
        Me.Dive1O2ExpTextBox.Items.Add("56")
        Me.Dive1O2ExpTextBox.Items.Add("57")
        Me.Dive1O2ExpTextBox.Items.Add("58")
        Me.Dive1O2ExpTextBox.Items.Add("59")
        Me.Dive1O2ExpTextBox.Items.Add("60")
        Me.Dive1O2ExpTextBox.Items.Add("61")
        Me.Dive1O2ExpTextBox.Items.Add("62")
        Me.Dive1O2ExpTextBox.Items.Add("63")
        Me.Dive1O2ExpTextBox.Items.Add("64")
        Me.Dive1O2ExpTextBox.Items.Add("65")
        Me.Dive1O2ExpTextBox.Items.Add("66")
        Me.Dive1O2ExpTextBox.Items.Add("67")
        Me.Dive1O2ExpTextBox.Items.Add("68")
        Me.Dive1O2ExpTextBox.Items.Add("69")
        Me.Dive1O2ExpTextBox.Items.Add("70")
        Me.Dive1O2ExpTextBox.Items.Add("71")
        Me.Dive1O2ExpTextBox.Items.Add("72")
        Me.Dive1O2ExpTextBox.Items.Add("73")
        Me.Dive1O2ExpTextBox.Items.Add("74")
        Me.Dive1O2ExpTextBox.Items.Add("75")
        Me.Dive1O2ExpTextBox.Items.Add("76")
        Me.Dive1O2ExpTextBox.Items.Add("77")
        Me.Dive1O2ExpTextBox.Items.Add("78")
        Me.Dive1O2ExpTextBox.Items.Add("79")
        Me.Dive1O2ExpTextBox.Items.Add("80")
        Me.Dive1O2ExpTextBox.Items.Add("81")
        Me.Dive1O2ExpTextBox.Items.Add("82")
        Me.Dive1O2ExpTextBox.Items.Add("83")
        Me.Dive1O2ExpTextBox.Items.Add("84")
        Me.Dive1O2ExpTextBox.Items.Add("85")
        Me.Dive1O2ExpTextBox.Items.Add("86")
        Me.Dive1O2ExpTextBox.Items.Add("87")
        Me.Dive1O2ExpTextBox.Items.Add("88")
        Me.Dive1O2ExpTextBox.Items.Add("89")
        Me.Dive1O2ExpTextBox.Items.Add("90")
        Me.Dive1O2ExpTextBox.Items.Add("91")
        Me.Dive1O2ExpTextBox.Items.Add("92")
        Me.Dive1O2ExpTextBox.Items.Add("93")
        Me.Dive1O2ExpTextBox.Items.Add("94")
        Me.Dive1O2ExpTextBox.Items.Add("95")
        Me.Dive1O2ExpTextBox.Items.Add("96")
        Me.Dive1O2ExpTextBox.Items.Add("97")
        Me.Dive1O2ExpTextBox.Items.Add("98")
        Me.Dive1O2ExpTextBox.Items.Add("99")
        Me.Dive1O2ExpTextBox.Items.Add("100")
        Me.Dive1O2ExpTextBox.Items.Add("+")
        Me.Dive1O2ExpTextBox.Location = New System.Drawing.Point(128, 179)
        Me.Dive1O2ExpTextBox.Name = "Dive1O2ExpTextBox"
        Me.Dive1O2ExpTextBox.Size = New System.Drawing.Size(35, 20)
        Me.Dive1O2ExpTextBox.TabIndex = 194
        '
        'Dive1DepthUnit
        '
        Me.Dive1DepthUnit.Image = CType(resources.GetObject("Dive1DepthUnit.Image"), System.Drawing.Image)
        Me.Dive1DepthUnit.Location = New System.Drawing.Point(57, 98)
        Me.Dive1DepthUnit.Name = "Dive1DepthUnit"
        Me.Dive1DepthUnit.Size = New System.Drawing.Size(9, 9)
        Me.Dive1DepthUnit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'ResetButton01
        '
        Me.ResetButton01.BackColor = System.Drawing.Color.Black
        Me.ResetButton01.Image = CType(resources.GetObject("ResetButton01.Image"), System.Drawing.Image)
        Me.ResetButton01.Location = New System.Drawing.Point(203, 4)
        Me.ResetButton01.Name = "ResetButton01"
        Me.ResetButton01.Size = New System.Drawing.Size(33, 14)
        Me.ResetButton01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.ResetButton01)
        Me.Controls.Add(Me.Dive1DepthUnit)
        Me.Controls.Add(Me.Dive1O2ExpTextBox)
        Me.Controls.Add(Me.Dive1FO2TextBox)
        Me.Controls.Add(Me.NextDiveButton)
        Me.Controls.Add(Me.AboutButton)
        Me.Controls.Add(Me.EMLabel)
        Me.Controls.Add(Me.WarningMesageDive1)
        Me.Controls.Add(Me.PG1)
        Me.Controls.Add(Me.BTLimitNoStop1)
        Me.Controls.Add(Me.BTLimitWithStop1)
        Me.Controls.Add(Me.Stop1)
        Me.Controls.Add(Me.ABT1)
        Me.Controls.Add(Me.Depth1)
        Me.Controls.Add(Me.OwnerLabel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Dive PGC"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Depth1 As System.Windows.Forms.ComboBox
    Friend WithEvents ABT1 As System.Windows.Forms.ComboBox
    Friend WithEvents Stop1 As System.Windows.Forms.Label
    Friend WithEvents BTLimitNoStop1 As System.Windows.Forms.Label
    Friend WithEvents BTLimitWithStop1 As System.Windows.Forms.Label
    Friend WithEvents PG1 As System.Windows.Forms.ComboBox
    Friend WithEvents WarningMesageDive1 As System.Windows.Forms.Label
    Friend WithEvents OwnerLabel As System.Windows.Forms.Label
    Friend WithEvents EMLabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents NextDiveButton As System.Windows.Forms.PictureBox
    Friend WithEvents AboutButton As System.Windows.Forms.PictureBox
    Friend WithEvents Dive1FO2TextBox As System.Windows.Forms.ComboBox
    Friend WithEvents Dive1O2ExpTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents Dive1DepthUnit As System.Windows.Forms.PictureBox
    Friend WithEvents ResetButton01 As System.Windows.Forms.PictureBox

End Class
