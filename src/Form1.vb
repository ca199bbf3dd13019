Imports Microsoft.Win32
Imports System.IO

Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The serial file is read by position: the first two lines are skipped, the third is the
        ' serial number and the fourth sets IsMetric.
        If File.Exists("VelvovexRDPSerial.txt") = True Then 'get the serial number for this copy of software
            Dim sr As New StreamReader("VelvovexRDPSerial.txt", True)
            With sr
                .ReadLine()
                .ReadLine()

                SerialNumber = sr.ReadLine
                IsMetric = sr.ReadLine
                .Close()
            End With
        End If

        ' The depth unit is applied before ReSetAll and CheckWhatsEnabeledForm1 run.
        If IsMetric = True Then
            MetricDepth()
        Else
            ImperialDepth()
        End If

        ' The picture buttons sit one pixel down and right while pressed, and go back when let go.
        NextDiveButtonUpPosition = NextDiveButton.Location
        NextDiveButtonDownPosition = NextDiveButton.Location + New Size(1, 1)
        PreviousDiveButtonUpPosition = Form2.PreviousDiveButton.Location
        PreviousDiveButtonDownPosition = Form2.PreviousDiveButton.Location + New Size(1, 1)
        BigButtonUpPosition = AboutButton.Location
        BigButtonDownPosition = AboutButton.Location + New Size(1, 1)
        NewDiveButtonUpPosition = ResetButton01.Location
        NewDiveButtonDownPosition = ResetButton01.Location + New Size(1, 1)
        ResetButtonUpPosition = Form2.ResetButton02.Location
        ResetButtonDownPosition = Form2.ResetButton02.Location + New Size(1, 1)

        ReSetAll() 'Start up resets all dive values to refresh form 1
        CheckWhatsEnabeledForm1()
        'Conditionas and On Error - Added 090805
        On Error GoTo skip
        Dim ControlPanelKey As RegistryKey
        ControlPanelKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("ControlPanel\Owner")


        ' Only every second byte is taken, one character per pair. Bytes 0 to 70 give the
        ' 36-character name, and bytes 566 to 638 give the 37-character e-mail.
        Dim ownerBytes As Byte() = CType(ControlPanelKey.GetValue("owner"), Byte())
        ControlPanelKey.Close()
        Dim i As Integer = 0
        For i = 0 To 71 Step 2
            DeviceOwnerName = DeviceOwnerName & Chr(ownerBytes(i))
        Next i
        OwnerLabel.Text = DeviceOwnerName
        If OwnerLabel.Text = "" Then OwnerLabel.Text = "Not Entered"
        UserName = OwnerLabel.Text


        For i = 566 To 638 Step 2
            DeviceOwnerEMail = DeviceOwnerEMail & Chr(ownerBytes(i))
        Next i
        EMLabel.Text = DeviceOwnerEMail
        If EMLabel.Text = "" Then EMLabel.Text = "Not Entered"
        EMail = EMLabel.Text

skip:
        ' These checks repeat here because an error before the label assignments lands here with
        ' the labels still unset.
        If OwnerLabel.Text = "" Then OwnerLabel.Text = "Not Entered"
        If EMLabel.Text = "" Then EMLabel.Text = "Not Entered"
        UserNameAndEmail = UserName & " " & EMail
        ReDim TheCharacterIs(UserNameAndEmail.Length), CharacterNumberIs(UserNameAndEmail.Length), NewCharacterNumberIs(UserNameAndEmail.Length), NewCharacterIs(UserNameAndEmail.Length)
        GenerateSerial()
        ' Registration needs both a matching serial and both owner fields. Otherwise Registered
        ' keeps whatever value it already had.
        If GeneratedSerialNumber = SerialNumber Then
            Registered = True
        End If
        If OwnerLabel.Text = "Not Entered" Or EMLabel.Text = "Not Entered" Then
            Registered = False
        End If

        ' Form2 is created and shown, then Form1 is brought back on top.
        Form2.Show()
        Me.BringToFront()

    End Sub

    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Form2.Close()
        Form2.Hide()
    End Sub

    Private Sub Depth1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Depth1.SelectedIndexChanged
        ' Handlers act only when the control has focus, so Text changes made by code elsewhere do
        ' not rerun the calculations.
        If Depth1.Focused = True Then

            Do_Depth1()

            DoNextMaxDepth()
        End If
    End Sub

    ''' <summary>
    ''' Choosing a prior pressure group clears dive 1 and every following dive, then locks depth
    ''' entry.
    ''' </summary>
    Private Sub PG1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PG1.SelectedIndexChanged
        If PG1.Focused = True Then

            ReSetSI()
            ReSetNextFO2()
            ReSetNextDive()
            'End of rest 10/20/11
            PG1.BackColor = Color.White
            Dive1PG = PG1.Text
            Dive1Depth = 0
            Depth1.Text = CStr(Dive1Depth)
            Dive1ABT = 0
            ABT1.Text = CStr(Dive1ABT)
            Dive1NoStopLimit = 0
            Dive1WithStopLimit = 0
            Stop1.ForeColor = Color.Green
            Dive1Stop = 0
            Stop1.Text = CStr(Dive1Stop)
            BTLimitNoStop1.Text = CStr(Dive1NoStopLimit)
            BTLimitWithStop1.Text = CStr(Dive1WithStopLimit)
            WarningMesageDive1.Visible = False
            Dive1O2Exp = If(Dive1O2ExpTextBox.Text = "+", 101, CSng(Dive1O2ExpTextBox.Text)) '"+" is over 100, as in DoO2Exposure
            Dive1FO2 = 0.21
            Dive1FO2TextBox.Text = "?" 'This will set the FO2 if the user selects and O2 Exp But Cancels or Does Not Select a FO2
            Dive1O2ExpTextBox.BackColor = Color.White
            Depth1.Enabled = False
            ConvertPG()
            CheckWhatsEnabeledForm1()
        End If

    End Sub

    Private Sub ABT1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ABT1.SelectedIndexChanged
        If ABT1.Focused = True Then
            ' The O2 exposure box is cleared to 0 here, before the new dive result is written back
            ' to it.
            Dive1O2ExpTextBox.Text = "0"
            Dive1ABT = CSng(ABT1.Text)
            WarningMesageDive1.Visible = False
            Dive1Warning = 0
            PG1.BackColor = BackColor
            Stop1.ForeColor = Color.Green
            ' CalcDivePG and DoO2Exposure work on the shared Dive* values, so dive 1 inputs are
            ' copied in first and the results copied out after.
            DiveDepth = Dive1EAD
            DiveBT = Dive1ABT
            CalcDivePG()
            Dive1PG = DivePG
            Dive1Stop = DiveStop
            Dive1Warning = DiveWarning
            DiveO2pp = Dive1O2pp
            DoO2Exposure()
            Dive1O2Exp = DiveO2Exp
            ' Above 100 the box shows "+". Otherwise it shows the whole part plus one, so both
            ' 37.4 and 37.0 become 38.
            If Dive1O2Exp > 100 Then
                Dive1O2ExpTextBox.BackColor = Color.Red
                Dive1O2ExpTextBox.Text = "+"
            Else
                Dive1O2ExpTextBox.BackColor = BackColor
                Dive1O2ExpTextBox.Text = CStr(Fix(Dive1O2Exp) + 1) 'This add one to the O2 exposure after the dive but be fore surface interval, this is for use when the user selects the next fo2, it populates the box with the winning O2 exposure, this saves the user from entering an O2 exposure if they know it is high, saving them time
            End If

            Form2.O21S.Text = Dive1O2ExpTextBox.Text 'This sets the O2 exposure for the next dive
            Dive2StartO2Exp = Fix(Dive1O2Exp) + 1 'This sets the O2 exposure for the next dive, as the box shows it

            ' Warnings above 2 turn the group red. An empty group with no such warning turns it
            ' lime.
            If Dive1Warning > 2 Then 'SIWarning was 2
                PG1.BackColor = Color.Red
            Else
                If Dive1PG = "" Then
                    PG1.BackColor = Color.Lime
                Else
                    PG1.BackColor = BackColor
                End If
            End If 'page 09/02/03 Just used No Dive Rule as primary RGBM Limit, Tested Extensively With Buc-Tickers and the Calculation is Correct
            ' A stop longer than 3 minutes turns red. Any other stop above 0 turns black.
            If Dive1Stop > 0 Then
                Stop1.ForeColor = Color.Black
            End If

            If Dive1Stop > 3 Then
                Stop1.ForeColor = Color.Red 'Sets red color for second stop
            End If

            Stop1.Text = CStr(Dive1Stop) 'Displays Dive1 Stop time
            PG1.Text = Dive1PG 'Display PG For Dive1

            ' A warning of 0 leaves the message hidden. Values 1 to 4 each choose their own text.
            If Dive1Warning > 0 Then WarningMesageDive1.Visible = True 'Look to bottom of Form1 DoSSI 1 for the definition of DiveWarning

            If Dive1Warning = 1 Then WarningMesageDive1.Text = "If You Plan to Do More Than 2 Dives Then Your Minnimum Surface Interval is 1 Hour"
            If Dive1Warning = 2 Then WarningMesageDive1.Text = "If You Plan to Do More Than 2 Dives Then Your Minnimum Surface Interval is 3 Hours"
            If Dive1Warning = 3 Then WarningMesageDive1.Text = "Dont Dive For 6 Hours"
            If Dive1Warning = 4 Then WarningMesageDive1.Text = "Dont Dive For 24 Hours"

            ConvertPG()
            CheckWhatsEnabeledForm1()
        End If

    End Sub

    ''' <summary>
    ''' The button image moves on MouseDown and moves back on MouseUp to look pressed. The action
    ''' runs only on MouseUp.
    ''' </summary>
    Private Sub NextDiveButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NextDiveButton.MouseDown
        NextDiveButton.Location = NextDiveButtonDownPosition

    End Sub

    Private Sub NextDiveButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NextDiveButton.MouseUp
        NextDiveButton.Location = NextDiveButtonUpPosition


        Form2.Show()
        Form2.BringToFront()
        Hide()
        DoNextMaxDepth()


        'Changed this form previus required two steps to get to the Form2 now one 7/31/11
        'The user refuses to read the help file so I am changing the software to make it easier for them
    End Sub

    Private Sub ResetButton01_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ResetButton01.MouseDown
        ResetButton01.Location = NewDiveButtonDownPosition

    End Sub

    Private Sub ResetButton01_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ResetButton01.MouseUp
        ResetButton01.Location = NewDiveButtonUpPosition
        ' The FO2 box gets focus both before and after ReSetAll.
        Dive1FO2TextBox.Focus()
        ReSetAll()
        Dive1FO2TextBox.Focus()
        CheckWhatsEnabeledForm1()
    End Sub

    Private Sub AboutButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AboutButton.MouseDown
        AboutButton.Location = BigButtonDownPosition
    End Sub

    Private Sub AboutButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AboutButton.MouseUp
        AboutButton.Location = BigButtonUpPosition

        FormAbout.UserNameLabel.Text = UserName
        FormAbout.EMLabel.Text = EMail
        FormAbout.SNLabel.Text = SerialNumber
        FormAbout.Show()
    End Sub

    Private Sub Dive1FO2TextBox_SelectedIndexChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dive1FO2TextBox.SelectedIndexChanged
        If Dive1FO2TextBox.Focused = True Then
            'Converts the FO2 and divides by 100 to turn the IBox value into a percent ie so it can be calculated
            'It takes the ? input from the box and set it to Air 
            'Also sets it for form2 and sets the Dive2FO2 value
            If Dive1FO2TextBox.Text = "Air" Or Dive1FO2TextBox.Text = "?" Then
                Dive1FO2 = 21
                Form2.Dive2FO2TextBox.Text = "Air"
                Dive2FO2 = 21
            Else
                Dive1FO2 = CSng(Dive1FO2TextBox.Text)
                Form2.Dive2FO2TextBox.Text = Dive1FO2TextBox.Text
                Dive2FO2 = CSng(Dive1FO2TextBox.Text)
            End If
            ' The percent becomes a fraction, so 32 gives 0.32.
            Dive1FO2 = Dive1FO2 / 100
            Dive2FO2 = Dive2FO2 / 100
            CheckWhatsEnabeledForm1()
        End If
    End Sub

    ''' <summary>
    ''' Entering a prior O2 exposure clears dive 1 and the following dives in the same way as
    ''' choosing a prior pressure group.
    ''' </summary>
    Private Sub Dive1O2ExpTextBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dive1O2ExpTextBox.SelectedIndexChanged
        If Dive1O2ExpTextBox.Focused = True Then
            ReSetSI()
            ReSetNextFO2()
            ReSetNextDive()
            'End of rest 10/20/11
            PG1.BackColor = Color.White
            Dive1PG = PG1.Text
            Dive1Depth = 0
            Depth1.Text = CStr(Dive1Depth)
            Dive1ABT = 0
            ABT1.Text = CStr(Dive1ABT)
            Dive1NoStopLimit = 0
            Dive1WithStopLimit = 0
            Stop1.ForeColor = Color.Green
            Dive1Stop = 0
            Stop1.Text = CStr(Dive1Stop)
            BTLimitNoStop1.Text = CStr(Dive1NoStopLimit)
            BTLimitWithStop1.Text = CStr(Dive1WithStopLimit)
            WarningMesageDive1.Visible = False
            Dive1O2Exp = If(Dive1O2ExpTextBox.Text = "+", 101, CSng(Dive1O2ExpTextBox.Text)) '"+" is over 100, as in DoO2Exposure
            Dive1FO2 = 0.21
            Dive1FO2TextBox.Text = "?" 'This will set the FO2 if the user selects and O2 Exp But Cancels or Does Not Select a FO2
            Dive1O2ExpTextBox.BackColor = Color.White
            Depth1.Enabled = False
            ConvertPG()
            CheckWhatsEnabeledForm1()
        End If
    End Sub

End Class
