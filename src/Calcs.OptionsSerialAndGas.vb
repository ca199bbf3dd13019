' Holds shared routines that enable or disable controls on Form1 and Form2, build a serial string
' from UserNameAndEmail, and compute dive gas figures. Every routine works on module-level
' variables instead of parameters, so callers must set inputs such as DiveDepth, DiveFO2, DiveBT
' or Dive2O2pp first. DoEAD finishes by calling DoO2pp. DoDive2O2Exposure copies Dive2O2pp into
' DiveO2pp before running DoO2Exposure, which sorts that value into a table of per-minute rates.
' DoMaxO2ppTime uses the same table in reverse, solving for the minutes that would bring exposure
' to 100.
Partial Module Calcs

#Region "--- On Screen Options ---"
    Sub CheckWhatsEnabeledForm1()
        ' Choosing a depth enables ABT1 and locks the FO2 box, so the gas mix can't be changed
        ' once a depth is picked; going back to index 0 reverses both.
        If Form1.Depth1.SelectedIndex > 0 Then
            Form1.ABT1.Enabled = True
            Form1.Dive1FO2TextBox.Enabled = False
        Else
            Form1.ABT1.Enabled = False
            Form1.Dive1FO2TextBox.Enabled = True
        End If
        ' A "?" in the FO2 box keeps Depth1 disabled until a mix has been entered.
        If Form1.Dive1FO2TextBox.Text <> "?" Then Form1.Depth1.Enabled = True Else Form1.Depth1.Enabled = False
        ' Exposure over 100 disables the button whatever PG1 holds; this test must come before the
        ' PG1 check.
        If Dive1O2Exp > 100 Then
            Form1.NextDiveButton.Enabled = False
            Form1.NextDiveButton.Image = My.Resources.NextDiveGray
        Else
            If Form1.PG1.SelectedIndex > 0 Then
                ' When PG1 is set but Registered is False, neither branch runs, so the button
                ' keeps its previous enabled state and image.
                If Registered = True Then
                    Form1.NextDiveButton.Enabled = True
                    Form1.NextDiveButton.Image = My.Resources.NextDiveBlue
                End If
            Else
                Form1.NextDiveButton.Enabled = False
                Form1.NextDiveButton.Image = My.Resources.NextDiveGray
            End If
        End If
    End Sub

    Sub CheckWhatsEnabeledForm2()
        ' With PG1S empty, Depth2 is reset to index 0 before the check below, so ABT2 ends up
        ' disabled and the FO2 box enabled in that case.
        If Form2.PG1S.Text = "" Then
            Form2.Depth2.SelectedIndex = 0
            Form2.Depth2.Enabled = False
        Else
            Form2.Depth2.Enabled = True
        End If
        If Form2.Depth2.SelectedIndex > 0 Then
            Form2.ABT2.Enabled = True
            Form2.Dive2FO2TextBox.Enabled = False
        Else
            Form2.ABT2.Enabled = False
            Form2.Dive2FO2TextBox.Enabled = True
        End If
    End Sub
#End Region

#Region "--- Serial Number ---"
    Sub GenerateSerial()
        ' The arrays TheCharacterIs, CharacterNumberIs, NewCharacterNumberIs and NewCharacterIs
        ' must have at least NameLength slots. An empty input skips the loop and leaves the serial
        ' as "".
        NameLength = UserNameAndEmail.Length
        GeneratedSerialNumber = ""

        For MyCount = 0 To NameLength - 1

            TheCharacterIs(MyCount) = UserNameAndEmail.Chars(MyCount).ToString.ToUpper


            CharacterNumberIs(MyCount) = 0
            NewCharacterNumberIs(MyCount) = 0
            DevideBy = 0

            ' Any character other than A–Z, including a space, digit, "@" or ".", keeps the value
            ' 0.
            If TheCharacterIs(MyCount) = " " Then CharacterNumberIs(MyCount) = 0
            If TheCharacterIs(MyCount) = "A" Then CharacterNumberIs(MyCount) = 1
            If TheCharacterIs(MyCount) = "B" Then CharacterNumberIs(MyCount) = 2
            If TheCharacterIs(MyCount) = "C" Then CharacterNumberIs(MyCount) = 3
            If TheCharacterIs(MyCount) = "D" Then CharacterNumberIs(MyCount) = 4
            If TheCharacterIs(MyCount) = "E" Then CharacterNumberIs(MyCount) = 5
            If TheCharacterIs(MyCount) = "F" Then CharacterNumberIs(MyCount) = 6
            If TheCharacterIs(MyCount) = "G" Then CharacterNumberIs(MyCount) = 7
            If TheCharacterIs(MyCount) = "H" Then CharacterNumberIs(MyCount) = 8
            If TheCharacterIs(MyCount) = "I" Then CharacterNumberIs(MyCount) = 9
            If TheCharacterIs(MyCount) = "J" Then CharacterNumberIs(MyCount) = 10
            If TheCharacterIs(MyCount) = "K" Then CharacterNumberIs(MyCount) = 11

            If TheCharacterIs(MyCount) = "L" Then CharacterNumberIs(MyCount) = 12
            If TheCharacterIs(MyCount) = "M" Then CharacterNumberIs(MyCount) = 13
            If TheCharacterIs(MyCount) = "N" Then CharacterNumberIs(MyCount) = 14
            If TheCharacterIs(MyCount) = "O" Then CharacterNumberIs(MyCount) = 15
            If TheCharacterIs(MyCount) = "P" Then CharacterNumberIs(MyCount) = 16
            If TheCharacterIs(MyCount) = "Q" Then CharacterNumberIs(MyCount) = 17
            If TheCharacterIs(MyCount) = "R" Then CharacterNumberIs(MyCount) = 18
            If TheCharacterIs(MyCount) = "S" Then CharacterNumberIs(MyCount) = 19
            If TheCharacterIs(MyCount) = "T" Then CharacterNumberIs(MyCount) = 20

            If TheCharacterIs(MyCount) = "U" Then CharacterNumberIs(MyCount) = 21
            If TheCharacterIs(MyCount) = "V" Then CharacterNumberIs(MyCount) = 22
            If TheCharacterIs(MyCount) = "W" Then CharacterNumberIs(MyCount) = 23
            If TheCharacterIs(MyCount) = "X" Then CharacterNumberIs(MyCount) = 24
            If TheCharacterIs(MyCount) = "Y" Then CharacterNumberIs(MyCount) = 25
            If TheCharacterIs(MyCount) = "Z" Then CharacterNumberIs(MyCount) = 26

            ' Half the letter value plus the position, rounded by CInt to the nearest even number
            ' on .5. For example, "B" at index 0 gives 1+0=1, and "C" at index 3 gives 1.5+3=4.5,
            ' which rounds to 4.
            NewCharacterNumberIs(MyCount) = CInt((CharacterNumberIs(MyCount) / 2) + MyCount)

            ' For example, 40/26 rounds to 2, so 26 is taken off once and 40 becomes 14. When the
            ' quotient rounds to 1, nothing is subtracted.
            If NewCharacterNumberIs(MyCount) > 26 Then
                DevideBy = CInt(NewCharacterNumberIs(MyCount) / 26)
                NewCharacterNumberIs(MyCount) = NewCharacterNumberIs(MyCount) - (26 * (DevideBy - 1))
            End If

            ' The starting "" means a number outside 1–26 adds nothing to the serial. For example,
            ' "A" at index 0 gives CInt(0.5)=0 and is dropped, so the serial can be shorter than
            ' the input.
            NewCharacterIs(MyCount) = ""
            ' The numbers map to the alphabet in reverse, so 1 gives "Z", 4 gives "W" and 26 gives
            ' "A".
            If NewCharacterNumberIs(MyCount) = 1 Then NewCharacterIs(MyCount) = "Z"
            If NewCharacterNumberIs(MyCount) = 2 Then NewCharacterIs(MyCount) = "Y"
            If NewCharacterNumberIs(MyCount) = 3 Then NewCharacterIs(MyCount) = "X"
            If NewCharacterNumberIs(MyCount) = 4 Then NewCharacterIs(MyCount) = "W"
            If NewCharacterNumberIs(MyCount) = 5 Then NewCharacterIs(MyCount) = "V"
            If NewCharacterNumberIs(MyCount) = 6 Then NewCharacterIs(MyCount) = "U"
            If NewCharacterNumberIs(MyCount) = 7 Then NewCharacterIs(MyCount) = "T"
            If NewCharacterNumberIs(MyCount) = 8 Then NewCharacterIs(MyCount) = "S"
            If NewCharacterNumberIs(MyCount) = 9 Then NewCharacterIs(MyCount) = "R"

            If NewCharacterNumberIs(MyCount) = 10 Then NewCharacterIs(MyCount) = "Q"
            If NewCharacterNumberIs(MyCount) = 11 Then NewCharacterIs(MyCount) = "P"
            If NewCharacterNumberIs(MyCount) = 12 Then NewCharacterIs(MyCount) = "O"
            If NewCharacterNumberIs(MyCount) = 13 Then NewCharacterIs(MyCount) = "N"
            If NewCharacterNumberIs(MyCount) = 14 Then NewCharacterIs(MyCount) = "M"
            If NewCharacterNumberIs(MyCount) = 15 Then NewCharacterIs(MyCount) = "L"
            If NewCharacterNumberIs(MyCount) = 16 Then NewCharacterIs(MyCount) = "K"
            If NewCharacterNumberIs(MyCount) = 17 Then NewCharacterIs(MyCount) = "J"
            If NewCharacterNumberIs(MyCount) = 18 Then NewCharacterIs(MyCount) = "I"

            If NewCharacterNumberIs(MyCount) = 19 Then NewCharacterIs(MyCount) = "H"
            If NewCharacterNumberIs(MyCount) = 20 Then NewCharacterIs(MyCount) = "G"
            If NewCharacterNumberIs(MyCount) = 21 Then NewCharacterIs(MyCount) = "F"
            If NewCharacterNumberIs(MyCount) = 22 Then NewCharacterIs(MyCount) = "E"
            If NewCharacterNumberIs(MyCount) = 23 Then NewCharacterIs(MyCount) = "D"
            If NewCharacterNumberIs(MyCount) = 24 Then NewCharacterIs(MyCount) = "C"
            If NewCharacterNumberIs(MyCount) = 25 Then NewCharacterIs(MyCount) = "B"
            If NewCharacterNumberIs(MyCount) = 26 Then NewCharacterIs(MyCount) = "A"

            GeneratedSerialNumber = GeneratedSerialNumber & NewCharacterIs(MyCount)
        Next
    End Sub
#End Region

#Region "--- Calculations ---"
    Sub DoEAD()
        ' Adds 10 to depth in metric and 33 otherwise, then scales by the nitrogen share. For
        ' example, metric depth 30 with FO2 0.32 gives 0.68*40/0.79-10 ≈ 24.43.
        If IsMetric Then
            DiveEAD = CSng((1 - DiveFO2) * (DiveDepth + 10) / 0.79 - 10)
        Else
            DiveEAD = CSng((1 - DiveFO2) * (DiveDepth + 33) / 0.79 - 33)
        End If
        ' Called here so DiveEAD and DiveO2pp always come from the same DiveDepth and DiveFO2.
        DoO2pp()
    End Sub

    Sub DoO2pp()
        If IsMetric Then
            ' For example, metric depth 30 with FO2 0.32 gives 40/10*0.32 = 1.28.
            DiveO2pp = (DiveDepth + 10) / 10 * DiveFO2
        Else
            DiveO2pp = (DiveDepth + 33) / 33 * DiveFO2
        End If
    End Sub

    Sub DoMaxO2ppTime()
        ' Overwrites DiveO2pp, so any value DoO2pp left there is lost.
        DiveO2pp = Dive2O2pp
        ' Each band includes its upper edge, so 1.28 falls in the "not over 1.3" band. The
        ' divisors must stay identical to the multipliers in DoO2Exposure, because this solves
        ' start + minutes*rate = 100 for minutes.
        If Not DiveO2pp > 0.1 Then
            ' For example, a start exposure of 20 in the 1.3 band gives 80/0.5555… = 144, and with
            ' RNT 10 that is 134 minutes.
            MaxO2ppMinutes = CSng((100 - Dive2StartO2Exp) / 0.0520833333333333 - Dive2RNT)
        ElseIf Not DiveO2pp > 0.2 Then
            MaxO2ppMinutes = CSng((100 - Dive2StartO2Exp) / 0.0617283950617284 - Dive2RNT)
        ElseIf Not DiveO2pp > 0.3 Then
            MaxO2ppMinutes = CSng((100 - Dive2StartO2Exp) / 0.0740740740740741 - Dive2RNT)
        ElseIf Not DiveO2pp > 0.4 Then
            MaxO2ppMinutes = CSng((100 - Dive2StartO2Exp) / 0.0900900900900901 - Dive2RNT)
        ElseIf Not DiveO2pp > 0.5 Then
            MaxO2ppMinutes = CSng((100 - Dive2StartO2Exp) / 0.1111111111111111 - Dive2RNT)
        ElseIf Not DiveO2pp > 0.6 Then
            MaxO2ppMinutes = CSng((100 - Dive2StartO2Exp) / 0.1388888888888889 - Dive2RNT)
        ElseIf Not DiveO2pp > 0.7 Then
            MaxO2ppMinutes = CSng((100 - Dive2StartO2Exp) / 0.1754385964912281 - Dive2RNT)
        ElseIf Not DiveO2pp > 0.8 Then
            MaxO2ppMinutes = CSng((100 - Dive2StartO2Exp) / 0.2222222222222222 - Dive2RNT)
        ElseIf Not DiveO2pp > 0.9 Then
            MaxO2ppMinutes = CSng((100 - Dive2StartO2Exp) / 0.2777777777777778 - Dive2RNT)
        ElseIf Not DiveO2pp > 1.0 Then
            MaxO2ppMinutes = CSng((100 - Dive2StartO2Exp) / 0.3333333333333333 - Dive2RNT)
        ElseIf Not DiveO2pp > 1.1 Then
            MaxO2ppMinutes = CSng((100 - Dive2StartO2Exp) / 0.4166666666666667 - Dive2RNT)
        ElseIf Not DiveO2pp > 1.2 Then
            MaxO2ppMinutes = CSng((100 - Dive2StartO2Exp) / 0.4761904761904762 - Dive2RNT)
        ElseIf Not DiveO2pp > 1.3 Then
            MaxO2ppMinutes = CSng((100 - Dive2StartO2Exp) / 0.5555555555555556 - Dive2RNT)
        ElseIf Not DiveO2pp > 1.4 Then
            MaxO2ppMinutes = CSng((100 - Dive2StartO2Exp) / 0.6666666666666667 - Dive2RNT)
        ElseIf Not DiveO2pp > 1.5 Then
            MaxO2ppMinutes = CSng((100 - Dive2StartO2Exp) / 0.8333333333333333 - Dive2RNT)
        ElseIf Not DiveO2pp > 1.6 Then
            MaxO2ppMinutes = CSng((100 - Dive2StartO2Exp) / 2.2222222222222222 - Dive2RNT)
        Else
            ' Above 1.6, no time is allowed, so both limits below drop to 0 or lower.
            MaxO2ppMinutes = 0
        End If
        ' Only lowers the limits, never raises them. Fix truncates toward zero, so 134.9 becomes
        ' 134 and -3.7 becomes -3.
        If MaxO2ppMinutes < Dive2BTL Then Dive2BTL = Fix(MaxO2ppMinutes)
        If MaxO2ppMinutes < Dive2BTLB Then Dive2BTLB = Fix(MaxO2ppMinutes)
    End Sub

    Sub DoDive2O2Exposure()
        ' DiveBT must already hold the second dive's bottom time, because DoO2Exposure reads it.
        DiveO2pp = Dive2O2pp
        DoO2Exposure()
        ' Adds the exposure carried in from before the dive to this dive's exposure.
        Dive2O2Exp = DiveO2Exp + Dive2StartO2Exp
        If Dive2O2Exp > 100 Then
            Form2.Dive2O2ExpTextBox.BackColor = Color.Red
            Form2.Dive2O2ExpTextBox.Text = "+"
        Else
            Form2.Dive2O2ExpTextBox.BackColor = Form2.BackColor
            ' Fix+1 always rounds up the displayed number, so 42.3 shows 43, and so does an exact
            ' 42.
            Form2.Dive2O2ExpTextBox.Text = CStr(Fix(Dive2O2Exp) + 1)
        End If
    End Sub

    Sub DoO2Exposure()
        ' The result depends only on DiveBT and on whatever DiveO2pp the caller left, using the
        ' same bands as DoMaxO2ppTime.
        DiveBTMinutes = DiveBT
        If Not DiveO2pp > 0.1 Then
            ' For example, 30 minutes in the 1.3 band adds 30*0.5555… ≈ 16.67.
            DiveO2Exp = CSng(DiveBTMinutes * 0.0520833333333333)
        ElseIf Not DiveO2pp > 0.2 Then
            DiveO2Exp = CSng(DiveBTMinutes * 0.0617283950617284)
        ElseIf Not DiveO2pp > 0.3 Then
            DiveO2Exp = CSng(DiveBTMinutes * 0.0740740740740741)
        ElseIf Not DiveO2pp > 0.4 Then
            DiveO2Exp = CSng(DiveBTMinutes * 0.0900900900900901)
        ElseIf Not DiveO2pp > 0.5 Then
            DiveO2Exp = CSng(DiveBTMinutes * 0.1111111111111111)
        ElseIf Not DiveO2pp > 0.6 Then
            DiveO2Exp = CSng(DiveBTMinutes * 0.1388888888888889)
        ElseIf Not DiveO2pp > 0.7 Then
            DiveO2Exp = CSng(DiveBTMinutes * 0.1754385964912281)
        ElseIf Not DiveO2pp > 0.8 Then
            DiveO2Exp = CSng(DiveBTMinutes * 0.2222222222222222)
        ElseIf Not DiveO2pp > 0.9 Then
            DiveO2Exp = CSng(DiveBTMinutes * 0.2777777777777778)
        ElseIf Not DiveO2pp > 1.0 Then
            DiveO2Exp = CSng(DiveBTMinutes * 0.3333333333333333)
        ElseIf Not DiveO2pp > 1.1 Then
            DiveO2Exp = CSng(DiveBTMinutes * 0.4166666666666667)
        ElseIf Not DiveO2pp > 1.2 Then
            DiveO2Exp = CSng(DiveBTMinutes * 0.4761904761904762)
        ElseIf Not DiveO2pp > 1.3 Then
            DiveO2Exp = CSng(DiveBTMinutes * 0.5555555555555556)
        ElseIf Not DiveO2pp > 1.4 Then
            DiveO2Exp = CSng(DiveBTMinutes * 0.6666666666666667)
        ElseIf Not DiveO2pp > 1.5 Then
            DiveO2Exp = CSng(DiveBTMinutes * 0.8333333333333333)
        ElseIf Not DiveO2pp > 1.6 Then
            DiveO2Exp = CSng(DiveBTMinutes * 2.2222222222222222)
        Else
            ' 101 is above the 100 limit, so once added to any start exposure, DoDive2O2Exposure
            ' shows it as over.
            DiveO2Exp = 101
        End If
    End Sub
#End Region

End Module
