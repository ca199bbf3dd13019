Partial Module Calcs

#Region "PG/DCS Conversion"
    ''' <summary>
    ''' Converts the group in Form1.PG1 and the surface interval into the group the diver starts the
    ''' second dive with. The result goes to Form2.PG1S, Form2.PG2, Dive2StartPG and Dive2PG. An
    ''' empty text on a Lime background means no group remains. Text other than the 26 letters
    ''' tested below returns early and changes none of these.
    ''' </summary>
    Public Sub ConvertPG()

        ' Every threshold below is compared with this one total in minutes, so hours and minutes
        ' must both be set before the call. For example, 1 hour and 5 minutes gives 60 + 5 = 65.
        SerfaceTimeTotalMinutes = (SerfaceTimeHours * 60) + SerfaceTimeMinutes

        ' Each branch first writes its own letter, then runs independent If tests in rising
        ' threshold order, and each test overwrites the one before. The last test that passes
        ' wins, so the result is the lowest group whose threshold the interval exceeds. Thresholds
        ' in a branch must keep rising: a smaller value placed after a larger one would overwrite
        ' a lower group with a higher one. Turning the chain into ElseIf would only work with the
        ' order reversed. In every row the clearing limit is exactly 181 minutes above the
        ' threshold that gives A. For example, B reaches A after 47 and clears after 228, and Z
        ' reaches A after 179 and clears after 360.
        If Form1.PG1.Text = "A" Then
            ' A negative total fails the >= 0 test and every > test in every branch. PG1S then
            ' keeps the text and color from the previous call, and those are still copied to PG2
            ' and the dive 2 variables at the end.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' The branch is chosen only when the whole text equals the letter, so text such as
                ' "A " with a trailing space matches no branch and ends in the early exit below.
                ' Only the >= 0 test guards this write, so every total from zero upward puts A
                ' here first.
                Form2.PG1S.Text = "A"
                ' Each non-clearing step sets the color back to the form background. This keeps a
                ' Lime highlight from an earlier call from staying behind a letter.
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' A needs no lower letter. It holds from 0 through 180 minutes and clears at 181,
            ' because the test is strict.
            If SerfaceTimeTotalMinutes > 180 Then
                ' At 181 minutes both tests in this row pass, and this later block replaces the A
                ' written above. At exactly 180 only the first test passes, so A stays with the
                ' form background.
                Form2.PG1S.Text = ""
                ' Only this empty text on a Lime background marks full off-gassing. Both the text
                ' and the color are copied to PG2 below, so code reading PG2 or Dive2PG gets an
                ' empty string here, not a letter.
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "B" Then
            ' B stays B through 47 minutes, is A from 48 through 228, and clears from 229. The
            ' boundaries are strict: exactly 47 minutes still shows B.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' For a B start, any total from 0 through 47 ends the call with this letter still
                ' in place, because none of the later tests in the row passes.
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' At 48 minutes this test passes and the 228 test does not, so A is the final text. At
            ' 100 minutes the text is set twice in one call, first B and then A.
            If SerfaceTimeTotalMinutes > 47 Then
                ' Each write goes straight to the control. Setting Text raises TextChanged
                ' whenever the value changes, so any handler on PG1S runs once for each step
                ' passed, not once per call.
                Form2.PG1S.Text = "A"
                ' The earlier step already reset the color, so this reset changes nothing visible.
                ' It keeps every letter step in the same shape as the others.
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' From 229 minutes on, both earlier writes are overwritten in the same call. At 228
            ' minutes A is still the result.
            If SerfaceTimeTotalMinutes > 228 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "C" Then
            ' C stays C through 21, is B through 69, is A through 250, and clears after that. For
            ' example, 45 minutes passes 21 but not 69, which gives B.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' For a C start at 100 minutes, the text is written three times in order (C, B,
                ' A), and only A remains when the chain ends.
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' B covers 22 through 69 minutes, a span of 48 values, and a C start at exactly 22
            ' minutes already reaches it.
            If SerfaceTimeTotalMinutes > 21 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' At 70 minutes this test passes and gives A. At 69 minutes the chain stops one step
            ' earlier, at B.
            If SerfaceTimeTotalMinutes > 69 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 251 minutes is the first total that clears a C start, and 250 minutes still leaves A
            ' with the form background.
            If SerfaceTimeTotalMinutes > 250 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "D" Then
            ' For D, 30 minutes gives C, because 30 is not greater than 30. One more minute gives
            ' B. Clearing needs more than 259 minutes.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' D holds only for totals 0 through 8, so even a short interval moves a D start
                ' down a letter.
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' At 9 minutes this test passes and gives C. C then lasts through 30 minutes.
            If SerfaceTimeTotalMinutes > 8 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 30 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' B covers 31 through 78 minutes. At 79 minutes this test passes and gives A, which
            ' lasts through 259.
            If SerfaceTimeTotalMinutes > 78 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' At 260 minutes every test in the row passes. Because this block comes last, its
            ' empty text and Lime color override the A written just above.
            If SerfaceTimeTotalMinutes > 259 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "E" Then
            ' For E, 20 minutes passes 7 and 16 but not 38, which gives C. E clears only after 268
            ' minutes.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' E holds only for totals 0 through 7, so an 8-minute interval already moves an E
                ' start to D.
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' D lasts from 8 through 16 minutes, nine values, before the next test moves the diver
            ' to C.
            If SerfaceTimeTotalMinutes > 7 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 16 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' B covers 39 through 87 minutes. For example, 40 minutes passes the 7, 16 and 38
            ' tests but not 87, so B is the final text.
            If SerfaceTimeTotalMinutes > 38 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' At 88 minutes every test but the last passes, so the chain ends on A with the form
            ' background.
            If SerfaceTimeTotalMinutes > 87 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 269 minutes is the first total that clears an E start. At 268 minutes the A from the
            ' step above remains.
            If SerfaceTimeTotalMinutes > 268 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "F" Then
            ' For F, 60 minutes passes 46 but not 94, which gives B. At 95 minutes it becomes A,
            ' and after 275 it clears.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' F holds for totals 0 through 7, the same own-letter span as the E row.
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' E then lasts from 8 through 15 minutes, and D from 16 through 24.
            If SerfaceTimeTotalMinutes > 7 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 15 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' C covers 25 through 46 minutes. For example, 30 minutes passes the 7, 15 and 24
            ' tests but not 46, so C is the final text.
            If SerfaceTimeTotalMinutes > 24 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 46 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 94 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 276 minutes is the first total that clears an F start. At 275 minutes the chain
            ' still ends on A.
            If SerfaceTimeTotalMinutes > 275 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "G" Then
            ' For G, 1 hour 40 minutes is 100, which passes 53 but not 101, giving B. At 102
            ' minutes the diver reaches A.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' G holds only for totals 0 through 6, one minute fewer than the F row.
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' At 7 minutes this test passes and gives F. At 13 minutes it is still F, because the
            ' next test is strict.
            If SerfaceTimeTotalMinutes > 6 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 13 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' D covers 23 through 31 minutes. For example, 25 minutes passes the 6, 13 and 22
            ' tests and stops here.
            If SerfaceTimeTotalMinutes > 22 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' C spans 32 through 53 minutes, so half an hour still gives D for a G start.
            If SerfaceTimeTotalMinutes > 31 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 53 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 101 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 283 minutes is the first total that clears a G start, and 282 still leaves A.
            If SerfaceTimeTotalMinutes > 282 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "H" Then
            ' For H, 25 minutes passes 20 but not 28, which gives E. Early steps here are only 5
            ' to 8 minutes apart, so short intervals already drop several letters.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' H holds only for totals 0 through 5, so a 6-minute interval already gives G.
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 5 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' F covers 13 through 20 minutes, eight values, before the 20 test moves the diver to
            ' E.
            If SerfaceTimeTotalMinutes > 12 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 20 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' D spans 29 through 37 minutes and C spans 38 through 59, so 40 minutes gives C for
            ' an H start.
            If SerfaceTimeTotalMinutes > 28 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 37 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 59 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' At 108 minutes this test passes and gives A, which then lasts through 288 minutes.
            If SerfaceTimeTotalMinutes > 107 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 289 minutes is the first total that clears an H start.
            If SerfaceTimeTotalMinutes > 288 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "I" Then
            ' For I, 2 hours is 120 minutes, which passes 113 and gives A. Clearing still needs
            ' more than 294 minutes.
            If SerfaceTimeTotalMinutes >= 0 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' At 6 minutes this test passes and gives H, which lasts through 11 minutes.
            If SerfaceTimeTotalMinutes > 5 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 11 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 18 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' E covers 27 through 34 minutes. For example, 30 minutes passes the 5, 11, 18 and 26
            ' tests but not 34, so E is the final text.
            If SerfaceTimeTotalMinutes > 26 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 34 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 43 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 65 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 113 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 294 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "J" Then
            ' For J, 45 minutes passes 40 but not 49, which gives D. J clears only after 300
            ' minutes.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' J holds only for totals 0 through 5 before dropping to I.
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 5 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' H covers 12 through 17 minutes, so a 15-minute interval ends the chain on H.
            If SerfaceTimeTotalMinutes > 11 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 17 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' F spans 25 through 31 minutes. At 31 minutes it is still F, because 31 is not
            ' greater than 31; at 32 the next test gives E.
            If SerfaceTimeTotalMinutes > 24 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 31 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 40 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' C covers 50 through 71 minutes, so exactly one hour gives C for a J start.
            If SerfaceTimeTotalMinutes > 49 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 71 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' At 120 minutes, exactly 2 hours, this test passes because 120 is greater than 119,
            ' and the chain ends on A.
            If SerfaceTimeTotalMinutes > 119 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 301 minutes is the first total that clears a J start, and 300 minutes still leaves
            ' A.
            If SerfaceTimeTotalMinutes > 300 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "K" Then
            ' For K, 77 minutes passes 76 but not 124, which gives B. The first drop comes after
            ' only 4 minutes.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' K holds only for totals 0 through 4. This row's first drop comes one minute
                ' sooner than in the J row.
                Form2.PG1S.Text = "K"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 4 Then
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 10 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 16 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 22 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' F spans 30 through 37 minutes. For example, 35 minutes passes the 29 test but not
            ' 37, so F is the final text.
            If SerfaceTimeTotalMinutes > 29 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 37 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 45 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' C covers 55 through 76 minutes, so exactly one hour gives C for a K start.
            If SerfaceTimeTotalMinutes > 54 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 76 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' At 125 minutes this test passes and gives A, which holds through 305 minutes.
            If SerfaceTimeTotalMinutes > 124 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 306 minutes is the first total that clears a K start.
            If SerfaceTimeTotalMinutes > 305 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "L" Then
            ' For L, 10 minutes passes 9 but not 15, which gives J. Two letters are lost in the
            ' first ten minutes.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' L holds for totals 0 through 4, the same own-letter span as the K row.
                Form2.PG1S.Text = "L"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 4 Then
                Form2.PG1S.Text = "K"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 9 Then
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 15 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 21 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 27 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 34 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' E spans 43 through 50 minutes. For example, 45 minutes passes the 42 test but not
            ' 50, so E is the final text.
            If SerfaceTimeTotalMinutes > 42 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 50 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' C covers 60 through 81 minutes, so exactly one hour (60 is greater than 59) gives C
            ' for an L start.
            If SerfaceTimeTotalMinutes > 59 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 81 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' At 130 minutes this test passes and gives A, which lasts through 310.
            If SerfaceTimeTotalMinutes > 129 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 311 minutes is the first total that clears an L start, and 310 still leaves A.
            If SerfaceTimeTotalMinutes > 310 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "M" Then
            ' For M, 60 minutes passes 55 but not 64, which gives D. At 135 minutes M reaches A,
            ' and it clears after 315.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' M holds only for totals 0 through 4 before dropping to L.
                Form2.PG1S.Text = "M"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 4 Then
                Form2.PG1S.Text = "L"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' K covers 10 through 14 minutes, five values.
            If SerfaceTimeTotalMinutes > 9 Then
                Form2.PG1S.Text = "K"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 14 Then
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 19 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' H spans 26 through 32 minutes, so half an hour gives H for an M start.
            If SerfaceTimeTotalMinutes > 25 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 32 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 39 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 46 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' D covers 56 through 64 minutes, nine values, before the 64 test moves the diver to
            ' C.
            If SerfaceTimeTotalMinutes > 55 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 64 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' B spans 86 through 134 minutes. For example, 90 minutes passes the 85 test but not
            ' 134, so B is the final text.
            If SerfaceTimeTotalMinutes > 85 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 134 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 315 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "N" Then
            ' For N, 3 hours is 180 minutes, which passes 138 but not 319, giving A. From here on
            ' the first drop comes after only 3 minutes.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' N holds for totals 0 through 3, four values in all.
                Form2.PG1S.Text = "N"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 3 Then
                Form2.PG1S.Text = "M"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 8 Then
                Form2.PG1S.Text = "L"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' K covers 14 through 18 minutes, so 15 minutes ends the chain on K.
            If SerfaceTimeTotalMinutes > 13 Then
                Form2.PG1S.Text = "K"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 18 Then
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 24 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' H spans 31 through 36 minutes. Half an hour still gives I, because 30 is not greater
            ' than 30.
            If SerfaceTimeTotalMinutes > 30 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 36 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 43 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 51 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' D covers 60 through 68 minutes, so exactly one hour gives D for an N start.
            If SerfaceTimeTotalMinutes > 59 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 68 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' B spans 91 through 138 minutes, and 2 hours (120 minutes) falls inside it.
            If SerfaceTimeTotalMinutes > 90 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 138 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 320 minutes is the first total that clears an N start.
            If SerfaceTimeTotalMinutes > 319 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "O" Then
            ' For O, 30 minutes passes 28 but not 34, which gives I. O clears after 324 minutes.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' O holds for totals 0 through 3, the same own-letter span as the N row.
                Form2.PG1S.Text = "O"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 3 Then
                Form2.PG1S.Text = "N"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' M covers only 9 through 12 minutes, four values, because the next test sits just 4
            ' minutes higher.
            If SerfaceTimeTotalMinutes > 8 Then
                Form2.PG1S.Text = "M"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 12 Then
                Form2.PG1S.Text = "L"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 17 Then
                Form2.PG1S.Text = "K"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' J spans 24 through 28 minutes. For example, 25 minutes passes the 23 test but not
            ' 28, so J is the final text.
            If SerfaceTimeTotalMinutes > 23 Then
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 28 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 34 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 41 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' F covers 48 through 55 minutes, so 50 minutes gives F for an O start.
            If SerfaceTimeTotalMinutes > 47 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 55 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 63 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 72 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' B spans 95 through 143 minutes. At 144 the next test gives A.
            If SerfaceTimeTotalMinutes > 94 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 143 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 325 minutes is the first total that clears an O start, and 324 still leaves A.
            If SerfaceTimeTotalMinutes > 324 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "P" Then
            ' For P, 100 minutes passes 98 but not 147, which gives B. Clearing needs more than
            ' 328 minutes.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' P holds for totals 0 through 3 before dropping to O.
                Form2.PG1S.Text = "P"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 3 Then
                Form2.PG1S.Text = "O"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' N spans 8 through 12 minutes, five values.
            If SerfaceTimeTotalMinutes > 7 Then
                Form2.PG1S.Text = "N"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 12 Then
                Form2.PG1S.Text = "M"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 16 Then
                Form2.PG1S.Text = "L"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' K covers 22 through 27 minutes. For example, 24 minutes passes the 21 test and stops
            ' here.
            If SerfaceTimeTotalMinutes > 21 Then
                Form2.PG1S.Text = "K"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 27 Then
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 32 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 38 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 45 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' F covers 52 through 59 minutes, so 55 minutes ends the chain on F.
            If SerfaceTimeTotalMinutes > 51 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 59 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' D spans 68 through 76 minutes, and C then runs from 77 through 98.
            If SerfaceTimeTotalMinutes > 67 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 76 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 98 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 147 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 329 minutes is the first total that clears a P start.
            If SerfaceTimeTotalMinutes > 328 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "Q" Then
            ' For Q, 5 minutes passes 3 but not 7, which gives P. Q reaches A after 150 minutes
            ' and clears after 331.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' Q holds for totals 0 through 3 before dropping to P.
                Form2.PG1S.Text = "Q"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 3 Then
                Form2.PG1S.Text = "P"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 7 Then
                Form2.PG1S.Text = "O"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 11 Then
                Form2.PG1S.Text = "N"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' M covers only 17 through 20 minutes, four values.
            If SerfaceTimeTotalMinutes > 16 Then
                Form2.PG1S.Text = "M"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 20 Then
                Form2.PG1S.Text = "L"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 25 Then
                Form2.PG1S.Text = "K"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' J spans 31 through 36 minutes, so 33 minutes ends the chain on J.
            If SerfaceTimeTotalMinutes > 30 Then
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 36 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 42 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 48 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' F covers 56 through 63 minutes, so exactly one hour gives F for a Q start.
            If SerfaceTimeTotalMinutes > 55 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 63 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 71 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' C spans 81 through 102 minutes. For example, 90 minutes passes the 80 test but not
            ' 102, so C is the final text.
            If SerfaceTimeTotalMinutes > 80 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 102 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 150 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 332 minutes is the first total that clears a Q start.
            If SerfaceTimeTotalMinutes > 331 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "R" Then
            ' For R, 5 hours 36 minutes is 336, which passes 335 and clears the group. At 335
            ' exactly the diver is still A.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' R holds for totals 0 through 3 before dropping to Q.
                Form2.PG1S.Text = "R"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 3 Then
                Form2.PG1S.Text = "Q"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 7 Then
                Form2.PG1S.Text = "P"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 11 Then
                Form2.PG1S.Text = "O"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' N covers 16 through 19 minutes, four values.
            If SerfaceTimeTotalMinutes > 15 Then
                Form2.PG1S.Text = "N"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 19 Then
                Form2.PG1S.Text = "M"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 24 Then
                Form2.PG1S.Text = "L"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' K spans 30 through 34 minutes. Half an hour passes the 29 test and gives K.
            If SerfaceTimeTotalMinutes > 29 Then
                Form2.PG1S.Text = "K"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 34 Then
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 40 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 46 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 52 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' F covers 60 through 67 minutes, so exactly one hour gives F for an R start.
            If SerfaceTimeTotalMinutes > 59 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 67 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 75 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 84 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' B spans 107 through 154 minutes, so 2 hours gives B here.
            If SerfaceTimeTotalMinutes > 106 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' At 155 minutes this test passes and gives A, which lasts through 335.
            If SerfaceTimeTotalMinutes > 154 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 335 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "S" Then
            ' For S, 15 minutes passes 14 but not 18, which gives O. S clears after 339 minutes.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' S holds for totals 0 through 3. R then covers only 4 through 6 minutes.
                Form2.PG1S.Text = "S"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 3 Then
                Form2.PG1S.Text = "R"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' Q covers 7 through 10 minutes, four values.
            If SerfaceTimeTotalMinutes > 6 Then
                Form2.PG1S.Text = "Q"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 10 Then
                Form2.PG1S.Text = "P"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 14 Then
                Form2.PG1S.Text = "O"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 18 Then
                Form2.PG1S.Text = "N"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' M spans 24 through 27 minutes, so 25 minutes ends the chain on M.
            If SerfaceTimeTotalMinutes > 23 Then
                Form2.PG1S.Text = "M"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 27 Then
                Form2.PG1S.Text = "L"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 32 Then
                Form2.PG1S.Text = "K"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 38 Then
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 43 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 49 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 56 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 63 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 70 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 78 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' C spans 88 through 109 minutes, so 100 minutes gives C for an S start.
            If SerfaceTimeTotalMinutes > 87 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 109 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' At 159 minutes this test passes and gives A. At 158 the chain stops at B.
            If SerfaceTimeTotalMinutes > 158 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 339 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "T" Then
            ' For T, 2 minutes does not pass the strict > 2 test, so T holds; 3 minutes gives S.
            ' From this row on the first drop comes after 2 minutes.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' T holds only for totals 0, 1 and 2, three values in all.
                Form2.PG1S.Text = "T"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 2 Then
                Form2.PG1S.Text = "S"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 6 Then
                Form2.PG1S.Text = "R"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 10 Then
                Form2.PG1S.Text = "Q"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' P covers only 14 through 17 minutes, four values.
            If SerfaceTimeTotalMinutes > 13 Then
                Form2.PG1S.Text = "P"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 17 Then
                Form2.PG1S.Text = "O"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 22 Then
                Form2.PG1S.Text = "N"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 26 Then
                Form2.PG1S.Text = "M"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' L spans 32 through 36 minutes. For example, 35 minutes passes the 31 test but not
            ' 36, so L is the final text.
            If SerfaceTimeTotalMinutes > 31 Then
                Form2.PG1S.Text = "L"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 36 Then
                Form2.PG1S.Text = "K"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 41 Then
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 47 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 53 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' G covers 60 through 66 minutes, so exactly one hour gives G for a T start.
            If SerfaceTimeTotalMinutes > 59 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 66 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 73 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 82 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' C spans 92 through 113 minutes. At 114 the next test gives B.
            If SerfaceTimeTotalMinutes > 91 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 113 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 161 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 343 minutes is the first total that clears a T start, and 342 still leaves A.
            If SerfaceTimeTotalMinutes > 342 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "U" Then
            ' For U, 50 minutes passes 44 but not 50, which gives J. One more minute gives I.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' U holds only for totals 0 through 2 before dropping to T.
                Form2.PG1S.Text = "U"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 2 Then
                Form2.PG1S.Text = "T"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 6 Then
                Form2.PG1S.Text = "S"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' R covers 10 through 13 minutes, four values.
            If SerfaceTimeTotalMinutes > 9 Then
                Form2.PG1S.Text = "R"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 13 Then
                Form2.PG1S.Text = "Q"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 17 Then
                Form2.PG1S.Text = "P"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 21 Then
                Form2.PG1S.Text = "O"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' N spans 26 through 29 minutes. For example, 28 minutes passes the 25 test but not
            ' 29, so N is the final text.
            If SerfaceTimeTotalMinutes > 25 Then
                Form2.PG1S.Text = "N"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 29 Then
                Form2.PG1S.Text = "M"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 34 Then
                Form2.PG1S.Text = "L"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 39 Then
                Form2.PG1S.Text = "K"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 44 Then
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 50 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 56 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' G covers 63 through 69 minutes. One hour stops one step earlier, at H, because 60
            ' does not pass the 62 test.
            If SerfaceTimeTotalMinutes > 62 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 69 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 77 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 85 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 94 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' B spans 117 through 164 minutes, so 2 hours gives B for a U start.
            If SerfaceTimeTotalMinutes > 116 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 164 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 346 minutes is the first total that clears a U start.
            If SerfaceTimeTotalMinutes > 345 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "V" Then
            ' For V, 90 minutes passes 88 but not 97, which gives D. V clears after 348 minutes.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' V holds only for totals 0 through 2. U then covers just 3 through 5 minutes.
                Form2.PG1S.Text = "V"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 2 Then
                Form2.PG1S.Text = "U"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 5 Then
                Form2.PG1S.Text = "T"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 9 Then
                Form2.PG1S.Text = "S"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' R covers 13 through 16 minutes, four values.
            If SerfaceTimeTotalMinutes > 12 Then
                Form2.PG1S.Text = "R"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 16 Then
                Form2.PG1S.Text = "Q"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 20 Then
                Form2.PG1S.Text = "P"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 24 Then
                Form2.PG1S.Text = "O"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' N spans 29 through 33 minutes, so half an hour gives N for a V start.
            If SerfaceTimeTotalMinutes > 28 Then
                Form2.PG1S.Text = "N"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 33 Then
                Form2.PG1S.Text = "M"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 37 Then
                Form2.PG1S.Text = "L"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 42 Then
                Form2.PG1S.Text = "K"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 47 Then
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 53 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' H covers 60 through 65 minutes, so exactly one hour gives H.
            If SerfaceTimeTotalMinutes > 59 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 65 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 72 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 80 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 88 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 97 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' B spans 120 through 167 minutes. Exactly 2 hours passes the 119 test and gives B.
            If SerfaceTimeTotalMinutes > 119 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 167 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 349 minutes is the first total that clears a V start, and 348 still leaves A.
            If SerfaceTimeTotalMinutes > 348 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "W" Then
            ' For W, 4 hours is 240 minutes, which passes 170 but not 351, giving A.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' W holds only for totals 0 through 2 before dropping to V.
                Form2.PG1S.Text = "W"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 2 Then
                Form2.PG1S.Text = "V"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 5 Then
                Form2.PG1S.Text = "U"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 8 Then
                Form2.PG1S.Text = "T"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' S covers only 13 through 15 minutes, three values, because the next test sits 3
            ' minutes higher.
            If SerfaceTimeTotalMinutes > 12 Then
                Form2.PG1S.Text = "S"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 15 Then
                Form2.PG1S.Text = "R"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 19 Then
                Form2.PG1S.Text = "Q"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 23 Then
                Form2.PG1S.Text = "P"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 27 Then
                Form2.PG1S.Text = "O"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' N spans 32 through 36 minutes, and half an hour stops at O, because 30 does not pass
            ' 31.
            If SerfaceTimeTotalMinutes > 31 Then
                Form2.PG1S.Text = "N"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 36 Then
                Form2.PG1S.Text = "M"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 40 Then
                Form2.PG1S.Text = "L"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 45 Then
                Form2.PG1S.Text = "K"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 50 Then
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 56 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' H covers 63 through 68 minutes. One hour stops one step earlier, at I, because 60
            ' does not pass 62.
            If SerfaceTimeTotalMinutes > 62 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 68 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 75 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 83 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 91 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' C spans 101 through 122 minutes, so 100 minutes still gives D for a W start.
            If SerfaceTimeTotalMinutes > 100 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 122 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 170 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 352 minutes is the first total that clears a W start.
            If SerfaceTimeTotalMinutes > 351 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "X" Then
            ' For X, 12 minutes passes 11 but not 15, which gives T. Four letters are gone within
            ' a quarter hour.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' X holds only for totals 0 through 2 before dropping to W.
                Form2.PG1S.Text = "X"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 2 Then
                Form2.PG1S.Text = "W"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 5 Then
                Form2.PG1S.Text = "V"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 8 Then
                Form2.PG1S.Text = "U"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 11 Then
                Form2.PG1S.Text = "T"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 15 Then
                Form2.PG1S.Text = "S"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' R covers 19 through 22 minutes, four values.
            If SerfaceTimeTotalMinutes > 18 Then
                Form2.PG1S.Text = "R"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 22 Then
                Form2.PG1S.Text = "Q"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 26 Then
                Form2.PG1S.Text = "P"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 30 Then
                Form2.PG1S.Text = "O"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 34 Then
                Form2.PG1S.Text = "N"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 39 Then
                Form2.PG1S.Text = "M"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' L spans 44 through 48 minutes. For example, 45 minutes passes the 43 test but not
            ' 48, so L is the final text.
            If SerfaceTimeTotalMinutes > 43 Then
                Form2.PG1S.Text = "L"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 48 Then
                Form2.PG1S.Text = "K"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 53 Then
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 59 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 65 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 71 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 78 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 86 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 94 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' C spans 104 through 125 minutes. At 126 the next test gives B.
            If SerfaceTimeTotalMinutes > 103 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 125 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 173 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 355 minutes is the first total that clears an X start, and 354 still leaves A.
            If SerfaceTimeTotalMinutes > 354 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "Y" Then
            ' For Y, 1 hour is 60 minutes, which passes 56 but not 62, giving J. Y clears after
            ' 357 minutes.
            If SerfaceTimeTotalMinutes >= 0 Then
                ' Y holds only for totals 0 through 2 before dropping to X.
                Form2.PG1S.Text = "Y"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 2 Then
                Form2.PG1S.Text = "X"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 5 Then
                Form2.PG1S.Text = "W"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 8 Then
                Form2.PG1S.Text = "V"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 11 Then
                Form2.PG1S.Text = "U"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 14 Then
                Form2.PG1S.Text = "T"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 18 Then
                Form2.PG1S.Text = "S"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' R covers 22 through 25 minutes, four values.
            If SerfaceTimeTotalMinutes > 21 Then
                Form2.PG1S.Text = "R"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 25 Then
                Form2.PG1S.Text = "Q"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 29 Then
                Form2.PG1S.Text = "P"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 33 Then
                Form2.PG1S.Text = "O"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 37 Then
                Form2.PG1S.Text = "N"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' M spans 42 through 46 minutes, so 45 minutes ends the chain on M.
            If SerfaceTimeTotalMinutes > 41 Then
                Form2.PG1S.Text = "M"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 46 Then
                Form2.PG1S.Text = "L"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 51 Then
                Form2.PG1S.Text = "K"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 56 Then
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 62 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 68 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 74 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 81 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' E covers 90 through 97 minutes. For example, 90 minutes passes the 89 test but not
            ' 97, so E is the final text.
            If SerfaceTimeTotalMinutes > 89 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 97 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 106 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' B spans 129 through 176 minutes, so 150 minutes gives B for a Y start.
            If SerfaceTimeTotalMinutes > 128 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 176 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' 358 minutes is the first total that clears a Y start.
            If SerfaceTimeTotalMinutes > 357 Then
                Form2.PG1S.Text = ""
                Form2.PG1S.BackColor = Color.Lime
            End If
        ElseIf Form1.PG1.Text = "Z" Then
            ' Z has the longest row. Exactly 6 hours (360 minutes) still gives A, because clearing
            ' needs more than 360; 361 minutes clears. Z holds for only the first 2 minutes.
            If SerfaceTimeTotalMinutes >= 0 Then
                Form2.PG1S.Text = "Z"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' Y covers 3 through 5 minutes, X 6 through 8, W 9 through 11, V 12 through 14, U 15
            ' through 17, and T 18 through 20. Each of these six letters lasts exactly three
            ' minutes before S lasts four.
            If SerfaceTimeTotalMinutes > 2 Then
                Form2.PG1S.Text = "Y"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 5 Then
                Form2.PG1S.Text = "X"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 8 Then
                Form2.PG1S.Text = "W"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 11 Then
                Form2.PG1S.Text = "V"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 14 Then
                Form2.PG1S.Text = "U"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 17 Then
                Form2.PG1S.Text = "T"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 20 Then
                Form2.PG1S.Text = "S"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' R spans 25 through 28 minutes. For example, 26 minutes passes the 24 test but not
            ' 28, so R is the final text.
            If SerfaceTimeTotalMinutes > 24 Then
                Form2.PG1S.Text = "R"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 28 Then
                Form2.PG1S.Text = "Q"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 31 Then
                Form2.PG1S.Text = "P"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 35 Then
                Form2.PG1S.Text = "O"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 40 Then
                Form2.PG1S.Text = "N"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 44 Then
                Form2.PG1S.Text = "M"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 49 Then
                Form2.PG1S.Text = "L"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 54 Then
                Form2.PG1S.Text = "K"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' J covers 60 through 65 minutes, so exactly one hour (60 is greater than 59) gives J
            ' for a Z start.
            If SerfaceTimeTotalMinutes > 59 Then
                Form2.PG1S.Text = "J"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 65 Then
                Form2.PG1S.Text = "I"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 71 Then
                Form2.PG1S.Text = "H"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 77 Then
                Form2.PG1S.Text = "G"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 84 Then
                Form2.PG1S.Text = "F"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 91 Then
                Form2.PG1S.Text = "E"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' D spans 101 through 109 minutes, and C then runs from 110 through 131.
            If SerfaceTimeTotalMinutes > 100 Then
                Form2.PG1S.Text = "D"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 109 Then
                Form2.PG1S.Text = "C"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            If SerfaceTimeTotalMinutes > 131 Then
                Form2.PG1S.Text = "B"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' At 180 minutes, exactly 3 hours, this test passes because 180 is greater than 179,
            ' and the chain ends on A.
            If SerfaceTimeTotalMinutes > 179 Then
                Form2.PG1S.Text = "A"
                Form2.PG1S.BackColor = Form2.BackColor
            End If
            ' ConvertO2 reads the same SerfaceTimeTotalMinutes that the top of this method sets.
            ' It sees this interval only if it runs after this method; run first, it uses the
            ' total from the previous call.
            If SerfaceTimeTotalMinutes > 360 Then
                ' 360 is the largest clearing limit in the table. Any interval over 6 hours
                ' therefore clears every starting group.
                Form2.PG1S.Text = ""
                ' Lime is set last in the row, so after any total above 360 the control keeps this
                ' color until a later call writes a letter step that resets it.
                Form2.PG1S.BackColor = Color.Lime
            End If

        Else
            ' Empty text or any value other than the letters tested above leaves before the copy.
            ' PG1S, PG2, Dive2StartPG and Dive2PG keep their earlier values, and
            ' CheckWhatsEnabeledForm2 is not called.
            Exit Sub
        End If

        ' This runs after the branch above, so it reads the final result of the chain, not an
        ' intermediate step. It is empty when the diver has fully off-gassed.
        Dive2StartPG = Form2.PG1S.Text
        ' Both dive 2 variables start with the same value. An empty string here means no group,
        ' not a letter.
        Dive2PG = Dive2StartPG
        ' PG2 takes the text from PG1S, so both windows show the same group or the same empty
        ' field.
        Form2.PG2.Text = Form2.PG1S.Text
        ' The color is copied too, so a Lime highlight on PG1S also shows on PG2. The normal
        ' background copied from Form2 resets any earlier highlight on PG2.
        Form2.PG2.BackColor = Form2.PG1S.BackColor

        'Put it in the other window too
        CheckWhatsEnabeledForm2()

    End Sub
#End Region

End Module
