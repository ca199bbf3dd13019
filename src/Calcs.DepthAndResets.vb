' Computes the first dive's figures from the entered depth, and clears the shared dive globals
' along with the two forms' fields that show them. Do_Depth1 reads the depth from Form1 and passes
' it and the oxygen fraction to DoEAD through the shared DiveDepth and DiveFO2 fields. It then
' feeds the equivalent air depth back through DiveDepth to Do_StopLimits, which fills the Dive1
' bottom-time limits. Each reset routine clears one group of globals and their text boxes;
' ReSetNextDive copies values that ReSetSI and ReSetFO2 set, so it has to run after them.
' DoNextMaxDepth shows a maximum-depth figure on Form2 based on the first dive's depth.
Option Strict Off
Option Explicit On
Partial Module Calcs

    ''' <summary>
    ''' Hides the three Form2 controls first so they stay hidden when either guard below exits; they
    ''' are shown again only after a value has been chosen.
    ''' </summary>
    Public Sub DoNextMaxDepth()
        Form2.MaxDepthLabel.Visible = False
        Form2.MaxDepthPictureBox.Visible = False
        Form2.MultiPictureBox.Visible = False

        ' Nothing is shown while the first-dive depth box is disabled, or once a surface interval
        ' in minutes has been entered.
        If Form1.Depth1.Enabled = False Then Exit Sub

        If SerfaceTimeTotalMinutes <> 0 Then Exit Sub

        ' The thresholds rise and each later match overwrites the earlier one, so the last bracket
        ' passed wins: a metric depth of 22 sets 0, then 12, then 16, fails the test against 26,
        ' and ends at 16; an imperial 95 ends at 70. A negative depth matches none and leaves
        ' aDiveMaxDepth as it was.
        If IsMetric = True Then
            If Dive1Depth >= 0 Then aDiveMaxDepth = 0
            If Dive1Depth > 14 Then aDiveMaxDepth = 12
            If Dive1Depth > 20 Then aDiveMaxDepth = 16
            If Dive1Depth > 26 Then aDiveMaxDepth = 20
            If Dive1Depth > 32 Then aDiveMaxDepth = 24
            If Dive1Depth > 38 Then aDiveMaxDepth = 26
        Else
            If Dive1Depth >= 0 Then aDiveMaxDepth = 0
            If Dive1Depth > 45 Then aDiveMaxDepth = 40
            If Dive1Depth > 60 Then aDiveMaxDepth = 50
            If Dive1Depth > 75 Then aDiveMaxDepth = 60
            If Dive1Depth > 90 Then aDiveMaxDepth = 70
            If Dive1Depth > 110 Then aDiveMaxDepth = 80
        End If

        Form2.MaxDepthLabel.Text = "<= " & aDiveMaxDepth
        Form2.MaxDepthLabel.Visible = True
        Form2.MaxDepthPictureBox.Visible = True
        Form2.MultiPictureBox.Visible = True
    End Sub

#Region "resets"
    ''' <summary>
    ''' Order matters here: ReSetNextDive copies the surface-interval group, its colour and the
    ''' first dive's O2 exposure text, so ReSetSI and ReSetFO2 must run before it for those copies
    ''' to come out blank, Lime and 0.
    ''' </summary>
    Public Sub ReSetAll()
        ReSetForm1()
        ReSetFO2()
        ReSetSI()
        ReSetNextFO2()
        ReSetNextDive()
    End Sub
    Public Sub ReSetFO2()
        Dive1EAD = 0
        Dive1O2pp = 0
        Dive1O2Exp = 0
        Form1.Dive1O2ExpTextBox.Text = CStr(Dive1O2Exp)
        ' A fraction of 0.21 is shown as the word Air rather than as the number.
        Dive1FO2 = 0.21
        Form1.Dive1FO2TextBox.Text = "Air"
    End Sub
    Public Sub ReSetForm1()
        Dive1Depth = 0
        Form1.Depth1.Text = CStr(Dive1Depth)
        Dive1ABT = 0
        Form1.ABT1.Text = CStr(Dive1ABT)
        Dive1NoStopLimit = 0
        Form1.BTLimitNoStop1.Text = CStr(Dive1NoStopLimit)
        Dive1WithStopLimit = 0
        Form1.BTLimitWithStop1.Text = CStr(Dive1WithStopLimit)
        Dive1Stop = 0
        Form1.Stop1.Text = CStr(Dive1Stop)
        Form1.Stop1.ForeColor = Color.Green
        Dive1PG = ""
        Form1.PG1.Text = Dive1PG
        Form1.PG1.BackColor = Color.Lime
    End Sub
    Public Sub ReSetSI()
        SerfaceTimeHours = 0
        Form2.SIHours.Text = CStr(SerfaceTimeHours)
        SerfaceTimeMinutes = 0
        ' Minutes are shown with two digits, while hours use the plain number.
        Form2.SIMinutes.Text = "00"
        SerfaceTimeTotalMinutes = 0
        Dive2StartPG = ""
        Form2.PG1S.Text = Dive2StartPG
        Form2.PG1S.BackColor = Color.Lime
    End Sub
    Public Sub ReSetNextFO2()
        Dive2FO2 = 0.21
        Form2.Dive2FO2TextBox.Text = "Air"
        Dive2EAD = 0
        Dive2O2pp = 0
        Dive2O2Exp = 0
        Form2.Dive2O2ExpTextBox.Text = CStr(Dive1O2Exp)
    End Sub
    Public Sub ReSetNextDive()
        Dive2Depth = 0
        Form2.Depth2.Text = CStr(Dive2Depth)
        Dive2ABT = 0
        Form2.ABT2.Text = CStr(Dive2ABT)
        Dive2Stop = 0
        Form2.Stop2.Text = CStr(Dive2Stop)
        Form2.Stop2.ForeColor = Color.Green
        ' The second dive starts from the group reached after the surface interval, taking both
        ' the letter and its colour from the PG1S box.
        Dive2PG = Dive2StartPG
        Form2.PG2.Text = Dive2PG
        Form2.PG2.BackColor = Form2.PG1S.BackColor
        ' Both O2 exposure boxes on Form2 take whatever text Form1 currently shows, so the first
        ' dive's exposure must be set before this runs.
        Form2.O21S.Text = Form1.Dive1O2ExpTextBox.Text
        Form2.Dive2O2ExpTextBox.Text = Form2.O21S.Text
        Dive2BTLB = 0
        Form2.BTL2B.Text = CStr(Dive2BTLB)
        Dive2BTL = 0
        Form2.BTL2.Text = CStr(Dive2BTL)
        Dive2RNT = 0
        Form2.RNT.Text = CStr(Dive2RNT)
        Dive2TBT = 0
        Form2.TBT.Text = CStr(Dive2TBT)
        Form2.ABT2B.Text = CStr(Dive2ABT)
        Form2.WarningMesageDive2.Visible = False
    End Sub
#End Region
#Region " Next O2 , New Depth, Start Numbers"
    ''' <summary>
    ''' Clears the surface interval first and the second dive once the exposure is cleared, so they
    ''' cannot keep figures from an earlier first-dive depth.
    ''' </summary>
    Public Sub Do_Depth1()
        ' Clearing the surface interval first also blanks Dive2StartPG and the PG1S colour, which
        ' ReSetNextDive copies further down.
        ReSetSI()
        ' CType on text that is not a number throws, so the box must hold a valid number before
        ' this runs.
        Dive1Depth = CType(Form1.Depth1.Text, Single)
        ' DoEAD takes its inputs from the shared DiveFO2 and DiveDepth, and its results are read
        ' back from DiveEAD and DiveO2pp.
        DiveFO2 = Dive1FO2
        DiveDepth = Dive1Depth
        DoEAD()
        Dive1EAD = DiveEAD
        Dive1O2pp = DiveO2pp
        ' Reusing DiveDepth as the input to Do_StopLimits makes the stop limits follow the
        ' equivalent air depth instead of the actual depth.
        DiveDepth = Dive1EAD
        Do_StopLimits()
        Dive1ABT = 0
        Form1.ABT1.Text = CStr(Dive1ABT)
        Dive1O2Exp = 0
        Form1.Dive1O2ExpTextBox.Text = CStr(Dive1O2Exp)
        Form1.Dive1O2ExpTextBox.BackColor = Form1.BackColor
        ' Runs after the O2 exposure box has been set to 0, so the second dive's exposure boxes
        ' show 0 as well.
        ReSetNextDive()
        Dive1Stop = 0
        Form1.Stop1.Text = CStr(Dive1Stop)
        Form1.Stop1.ForeColor = Color.Green
        Dive1PG = ""
        Form1.PG1.Text = Dive1PG
        Form1.PG1.BackColor = Color.Lime
        ' Do_StopLimits writes nothing past its deepest bracket, and in that case these show the
        ' limits left from the previous depth.
        Form1.BTLimitNoStop1.Text = CStr(Dive1NoStopLimit)
        Form1.BTLimitWithStop1.Text = CStr(Dive1WithStopLimit)
        Dive1Warning = 0
        Form1.WarningMesageDive1.Visible = False
        CheckWhatsEnabeledForm1()
    End Sub
    ''' <summary>
    ''' Sets both Dive1 bottom-time limits from the first bracket whose upper bound is not below
    ''' DiveDepth: metric 19 falls in the 20 bracket and gives 38 and 45, and imperial 55 falls in
    ''' the 60 bracket and gives 47 and 55. Past 25 m or 90 ft the no-stop limit is 0 while the
    ''' with-stop limit stays positive.
    ''' </summary>
    Public Sub Do_StopLimits()
        If IsMetric = True Then
            ' Zero gets the same limits as the shallowest bracket, and a negative value also lands
            ' in that bracket.
            If DiveDepth = 0 Then
                Dive1NoStopLimit = 145
                Dive1WithStopLimit = 219
            ElseIf DiveDepth <= 10 Then '30 ft
                Dive1NoStopLimit = 145
                Dive1WithStopLimit = 219
            ElseIf DiveDepth <= 12 Then '35 ft
                Dive1NoStopLimit = 108
                Dive1WithStopLimit = 147
            ElseIf DiveDepth <= 14 Then '40 ft
                Dive1NoStopLimit = 77
                Dive1WithStopLimit = 98
            ElseIf DiveDepth <= 16 Then '50 ft
                Dive1NoStopLimit = 60
                Dive1WithStopLimit = 72
            ElseIf DiveDepth <= 18 Then '60 ft
                Dive1NoStopLimit = 48
                Dive1WithStopLimit = 56
            ElseIf DiveDepth <= 20 Then '70 ft
                Dive1NoStopLimit = 38
                Dive1WithStopLimit = 45
            ElseIf DiveDepth <= 22 Then '80 ft
                Dive1NoStopLimit = 30
                Dive1WithStopLimit = 37
            ElseIf DiveDepth <= 25 Then '90 ft
                Dive1NoStopLimit = 23
                Dive1WithStopLimit = 29
            ElseIf DiveDepth <= 30 Then '100 ft
                Dive1NoStopLimit = 0
                Dive1WithStopLimit = 20
            ElseIf DiveDepth <= 35 Then '115 ft
                Dive1NoStopLimit = 0
                Dive1WithStopLimit = 14
            ElseIf DiveDepth <= 40 Then '130 ft
                Dive1NoStopLimit = 0
                Dive1WithStopLimit = 9
            ElseIf DiveDepth <= 42 Then '140 ft
                Dive1NoStopLimit = 0
                Dive1WithStopLimit = 8
            Else
                ' Deeper than 42 the sub returns without writing, so both limits keep whatever
                ' they held before.
                Exit Sub
            End If
        Else
            If DiveDepth = 0 Then
                Dive1NoStopLimit = 139
                Dive1WithStopLimit = 205
            ElseIf DiveDepth <= 35 Then
                Dive1NoStopLimit = 139
                Dive1WithStopLimit = 205
            ElseIf DiveDepth <= 40 Then
                Dive1NoStopLimit = 104
                Dive1WithStopLimit = 140
            ElseIf DiveDepth <= 50 Then
                Dive1NoStopLimit = 63
                Dive1WithStopLimit = 80
            ElseIf DiveDepth <= 60 Then
                Dive1NoStopLimit = 47
                Dive1WithStopLimit = 55
            ElseIf DiveDepth <= 70 Then
                Dive1NoStopLimit = 33
                Dive1WithStopLimit = 40
            ElseIf DiveDepth <= 80 Then
                Dive1NoStopLimit = 25
                Dive1WithStopLimit = 30
            ElseIf DiveDepth <= 90 Then
                Dive1NoStopLimit = 21
                Dive1WithStopLimit = 25
            ElseIf DiveDepth <= 100 Then
                Dive1NoStopLimit = 0
                Dive1WithStopLimit = 20
            ElseIf DiveDepth <= 110 Then
                Dive1NoStopLimit = 0
                Dive1WithStopLimit = 16
            ElseIf DiveDepth <= 120 Then
                Dive1NoStopLimit = 0
                Dive1WithStopLimit = 13
            ElseIf DiveDepth <= 130 Then
                Dive1NoStopLimit = 0
                Dive1WithStopLimit = 10
            ElseIf DiveDepth <= 140 Then
                Dive1NoStopLimit = 0
                Dive1WithStopLimit = 8
            Else
                ' Deeper than 140 likewise leaves both limits unchanged.
                Exit Sub
            End If
        End If


    End Sub
#End Region
End Module
