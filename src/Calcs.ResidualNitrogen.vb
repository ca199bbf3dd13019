Partial Module Calcs

#Region "Dive Computer Calculations"
    ''' <summary>
    ''' Looks up residual nitrogen time and two bottom time limits for the repeat dive, working
    ''' entirely on module-level state. Callers must set IsMetric, Dive2StartPG and DiveDepth first
    ''' and then read DiveRNT, DiveBTL and DiveBTLB afterwards. Nothing is reset on entry. Any path
    ''' that matches no row leaves the three outputs as an earlier call or caller left them.
    ''' </summary>
    Public Sub CalculateRNTandBTL()
        ' Only IsMetric = True selects the metre table; False takes the FSW table below. The two
        ' tables use different depth thresholds, so DiveDepth must already be in the unit IsMetric
        ' names.
        If (IsMetric = True) Then
            'Depth Range 0-40 metres (Square Profile)
            If (Dive2StartPG = "A") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth >= 0)) Then
                    ' Group A's first test is >= 0, so depth 0 takes this row and only a negative
                    ' depth skips the whole group. Each later test is strictly greater-than, so
                    ' depths up to and including 10 stay in this row.
                    DiveRNT = 10
                    ' A depth from 0 up to 10 ends on this first row, because every later test in
                    ' group A fails. Depth 8, for example, returns RNT 10, BTL 209, BTLB 145. A
                    ' depth exactly on a threshold always stays with the shallower row, so each
                    ' number after a '>' is the deepest depth that the row above it still covers.
                    DiveBTL = 209
                    DiveBTLB = 145
                End If
                ' These tests are separate If blocks, not ElseIf, so every threshold the depth
                ' exceeds runs in turn and the last one to run wins. This only works while the
                ' rows stay in ascending depth order. Moving a row up, or turning the chain into
                ' ElseIf, would hand shallow values to deep dives. Example: depth 13 passes the
                ' first row, then > 10 and > 12, fails > 14, and ends with RNT 8, BTL 90, BTLB 73.
                If ((DiveDepth > 10)) Then
                    ' Every row assigns all three outputs. Earlier rows have already run, so a row
                    ' that left one assignment out would silently keep the shallower row's value
                    ' for that output.
                    DiveRNT = 9
                    ' The result for any depth is the row with the largest threshold strictly
                    ' below it. Every test still runs after that row is found, so group A
                    ' evaluates all 19 of its depth comparisons on each call that reaches it.
                    ' Depth 11 or 12 stops here with RNT 9, BTL 138, BTLB 108, while depth 10
                    ' stays on the first row.
                    DiveBTL = 138
                    DiveBTLB = 108
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 8
                    DiveBTL = 90
                    DiveBTLB = 73
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 7
                    DiveBTL = 65
                    DiveBTLB = 53
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 6
                    DiveBTL = 50
                    DiveBTLB = 41
                End If
                If ((DiveDepth > 18)) Then
                    ' Depths above 18 up to 20 land here. DiveRNT is 6 both in this row and in the
                    ' > 16 row, so across the 18 boundary only DiveBTL (50 to 39) and DiveBTLB (41
                    ' to 32) change. Code that watches only DiveRNT cannot see this step.
                    DiveRNT = 6
                    DiveBTL = 39
                    DiveBTLB = 32
                End If
                If ((DiveDepth > 20)) Then
                    DiveRNT = 5
                    DiveBTL = 32
                    DiveBTLB = 25
                End If
                If ((DiveDepth > 22)) Then
                    DiveRNT = 4
                    DiveBTL = 27
                    DiveBTLB = 19
                End If
                If ((DiveDepth > 24)) Then
                    DiveRNT = 4
                    DiveBTL = 25
                    DiveBTLB = 16
                End If
                ' Metric thresholds step by 2 metres except around 25 and 35, where they step by 1
                ' (24, 25, 26 and 34, 35, 36). Example for group A: depth 25 fails > 25 and keeps
                ' the > 24 row, with RNT 4, BTL 25, BTLB 16. Depth 26 lands here, with BTLB 0.
                If ((DiveDepth > 25)) Then
                    DiveRNT = 4
                    DiveBTL = 23
                    ' From this row to the end of group A, DiveBTLB is 0 while DiveBTL is still
                    ' positive. A zero DiveBTLB does not imply a zero DiveBTL, since every row
                    ' sets the two limits independently.
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 26)) Then
                    DiveRNT = 4
                    DiveBTL = 19
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 28)) Then
                    ' From above 28 through the > 36 row, group A's DiveRNT stays at 3 while
                    ' DiveBTL falls 17, 14, 12, 11, 10, 8. Depth 33, for instance, passes > 32,
                    ' fails > 34 and returns RNT 3, BTL 12, BTLB 0.
                    DiveRNT = 3
                    DiveBTL = 17
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 30)) Then
                    DiveRNT = 3
                    DiveBTL = 14
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 32)) Then
                    DiveRNT = 3
                    DiveBTL = 12
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 34)) Then
                    DiveRNT = 3
                    DiveBTL = 11
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 35)) Then
                    ' With whole-metre depths, the > 34 row serves only depth 35 and this row
                    ' serves only depth 36. Depth 37 goes on to the > 36 row with BTL 8. Deleting
                    ' either single-metre row would not leave a gap. The row above it would
                    ' survive and take over its band, because nothing later overwrites it.
                    DiveRNT = 3
                    DiveBTL = 10
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 36)) Then
                    DiveRNT = 3
                    DiveBTL = 8
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 38)) Then
                    DiveRNT = 2
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                ' Any depth over 40 ends group A with all three outputs at 0. A depth of exactly
                ' 40 still takes the > 38 row, with RNT 2, BTL 7, BTLB 0.
                If ((DiveDepth > 40)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "B") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    ' Every metric group after A opens with > 0 rather than >= 0. A depth of
                    ' exactly 0 or below therefore assigns nothing in groups B to Z, and the three
                    ' outputs keep whatever they held before the call. The same depth in group A
                    ' takes that group's first row.
                    DiveRNT = 20
                    ' Group B and every later metric group test a leading part of group A's
                    ' threshold list (0, 10, 12, 14 and so on up to 38, 40), each stopping at its
                    ' own last test. For depths above 0 up to 10, group B returns RNT 20, BTL 199,
                    ' BTLB 133.
                    DiveBTL = 199
                    DiveBTLB = 133
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 17
                    DiveBTL = 130
                    DiveBTLB = 101
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 15
                    DiveBTL = 83
                    DiveBTLB = 68
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 13
                    DiveBTL = 59
                    DiveBTLB = 48
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 11
                    DiveBTL = 45
                    DiveBTLB = 36
                End If
                If ((DiveDepth > 18)) Then
                    DiveRNT = 10
                    DiveBTL = 35
                    DiveBTLB = 28
                End If
                ' Depth 20 fails this test and keeps the > 18 row, with RNT 10, BTL 35, BTLB 28.
                ' Depth 21 takes this row.
                If ((DiveDepth > 20)) Then
                    DiveRNT = 9
                    DiveBTL = 28
                    DiveBTLB = 22
                End If
                If ((DiveDepth > 22)) Then
                    ' Depths above 22 up to 24 stop here with RNT 7, BTL 23, BTLB 18. Depth 25
                    ' passes > 24 and takes RNT 8, BTL 21, BTLB 15 from the next row. Each row's
                    ' three numbers are literals, and nothing is interpolated between thresholds
                    ' or worked out from neighbouring rows.
                    DiveRNT = 7
                    DiveBTL = 23
                    DiveBTLB = 18
                End If
                If ((DiveDepth > 24)) Then
                    DiveRNT = 8
                    DiveBTL = 21
                    DiveBTLB = 15
                End If
                If ((DiveDepth > 25)) Then
                    DiveRNT = 7
                    DiveBTL = 19
                    DiveBTLB = 15
                End If
                If ((DiveDepth > 26)) Then
                    DiveRNT = 7
                    DiveBTL = 16
                    DiveBTLB = 12
                End If
                If ((DiveDepth > 28)) Then
                    ' Group B keeps a nonzero DiveBTLB through the > 26 row, which gives 12 for
                    ' depths above 26 up to 28. From above 28, every remaining row in the group
                    ' writes 0 to it.
                    DiveRNT = 6
                    DiveBTL = 14
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 30)) Then
                    DiveRNT = 6
                    DiveBTL = 11
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 32)) Then
                    DiveRNT = 6
                    DiveBTL = 9
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 34)) Then
                    DiveRNT = 5
                    DiveBTL = 9
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 35)) Then
                    ' Depth 36 stops on this row with RNT 6, BTL 7, BTLB 0. Depth 35 stops one row
                    ' earlier, on the > 34 row, with RNT 5, BTL 9. Editing either row changes only
                    ' its own one-metre band.
                    DiveRNT = 6
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 36)) Then
                    DiveRNT = 6
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 38)) Then
                    DiveRNT = 5
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                ' Past 40 all three outputs are 0. Depths 39 and 40 keep the > 38 row, so DiveBTL
                ' is still 4 there.
                If ((DiveDepth > 40)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "C") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    ' Group C starts at RNT 26, BTL 193, BTLB 133 for depths above 0 up to 10.
                    ' Depth 15 later passes > 14, fails > 16 and ends with RNT 17, BTL 55, BTLB 45
                    ' from the > 14 row.
                    DiveRNT = 26
                    DiveBTL = 193
                    DiveBTLB = 133
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 23
                    DiveBTL = 124
                    DiveBTLB = 94
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 19
                    DiveBTL = 79
                    DiveBTLB = 64
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 17
                    DiveBTL = 55
                    DiveBTLB = 45
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 15
                    DiveBTL = 41
                    DiveBTLB = 32
                End If
                If ((DiveDepth > 18)) Then
                    DiveRNT = 13
                    DiveBTL = 32
                    DiveBTLB = 25
                End If
                If ((DiveDepth > 20)) Then
                    ' Depth 22 in group C stops here. It passes > 20 but not > 22, giving RNT 12,
                    ' BTL 25, BTLB 19. Depth 23 moves on to the > 22 row, with RNT 10, BTL 21,
                    ' BTLB 15.
                    DiveRNT = 12
                    DiveBTL = 25
                    DiveBTLB = 19
                End If
                If ((DiveDepth > 22)) Then
                    DiveRNT = 10
                    DiveBTL = 21
                    DiveBTLB = 15
                End If
                If ((DiveDepth > 24)) Then
                    DiveRNT = 10
                    DiveBTL = 19
                    DiveBTLB = 14
                End If
                If ((DiveDepth > 25)) Then
                    DiveRNT = 10
                    DiveBTL = 17
                    DiveBTLB = 14
                End If
                If ((DiveDepth > 26)) Then
                    DiveRNT = 9
                    DiveBTL = 13
                    DiveBTLB = 10
                End If
                If ((DiveDepth > 28)) Then
                    ' Group C's last nonzero DiveBTLB is 10, which the > 26 row gives for depths
                    ' above 26 up to 28. This row and every deeper one in the group write 0, from
                    ' the same depth as in group B.
                    DiveRNT = 8
                    DiveBTL = 12
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 30)) Then
                    DiveRNT = 8
                    DiveBTL = 9
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 32)) Then
                    DiveRNT = 8
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 34)) Then
                    ' Depth 35 stops here with RNT 7, BTL 7, BTLB 0. Depths above 32 up to 34 stop
                    ' on the > 32 row with RNT 8, BTL 7. DiveBTL therefore holds at 7 across both
                    ' rows while DiveRNT changes.
                    DiveRNT = 7
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 7
                    DiveBTL = 6
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 36)) Then
                    DiveRNT = 7
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 38)) Then
                    DiveRNT = 6
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' From just over 38 up to 40, DiveBTL and DiveBTLB are already 0 while DiveRNT is
                ' still 6. Only past 40 does DiveRNT drop to 0 as well.
                If ((DiveDepth > 40)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "D") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    DiveRNT = 30
                    DiveBTL = 189
                    DiveBTLB = 133
                End If
                If ((DiveDepth > 10)) Then
                    ' Depths above 10 up to 12 in group D return RNT 26, BTL 121, BTLB 94. Depth
                    ' 10 itself fails this test and keeps the opening row's RNT 30, BTL 189, BTLB
                    ' 133.
                    DiveRNT = 26
                    DiveBTL = 121
                    DiveBTLB = 94
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 22
                    DiveBTL = 76
                    DiveBTLB = 61
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 19
                    DiveBTL = 53
                    DiveBTLB = 42
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 16
                    DiveBTL = 40
                    DiveBTLB = 32
                End If
                If ((DiveDepth > 18)) Then
                    DiveRNT = 15
                    DiveBTL = 30
                    DiveBTLB = 23
                End If
                If ((DiveDepth > 20)) Then
                    ' Depth 20 fails this test and keeps the > 18 row, with RNT 15, BTL 30, BTLB
                    ' 23. Depth 21 lands here.
                    DiveRNT = 13
                    DiveBTL = 24
                    DiveBTLB = 18
                End If
                If ((DiveDepth > 22)) Then
                    DiveRNT = 12
                    DiveBTL = 19
                    DiveBTLB = 14
                End If
                If ((DiveDepth > 24)) Then
                    ' Depth 25 in group D passes > 24 but not > 25 and returns RNT 11, BTL 18,
                    ' BTLB 13. Depth 26 passes > 25 and returns RNT 11, BTL 16, BTLB 11 from the
                    ' next row. DiveRNT alone therefore does not tell these two depths apart.
                    DiveRNT = 11
                    DiveBTL = 18
                    DiveBTLB = 13
                End If
                If ((DiveDepth > 25)) Then
                    DiveRNT = 11
                    DiveBTL = 16
                    DiveBTLB = 11
                End If
                If ((DiveDepth > 26)) Then
                    DiveRNT = 10
                    DiveBTL = 12
                    DiveBTLB = 9
                End If
                If ((DiveDepth > 28)) Then
                    DiveRNT = 9
                    DiveBTL = 11
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 30)) Then
                    DiveRNT = 9
                    DiveBTL = 8
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 32)) Then
                    ' Depths above 32 up to 34 return RNT 9, BTL 6, BTLB 0. DiveRNT is 9 across
                    ' the > 28, > 30 and > 32 rows, so depths from above 28 to 34 differ only in
                    ' DiveBTL, which reads 11, 8 and 6.
                    DiveRNT = 9
                    DiveBTL = 6
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 34)) Then
                    DiveRNT = 8
                    DiveBTL = 6
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 8
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 36)) Then
                    DiveRNT = 8
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 38)) Then
                    DiveRNT = 7
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL reaches 0 just past 38 while DiveRNT stays 7 up to 40. Past 40 all three
                ' are 0.
                If ((DiveDepth > 40)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "E") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    DiveRNT = 34
                    DiveBTL = 185
                    DiveBTLB = 133
                End If
                If ((DiveDepth > 10)) Then
                    ' Depth 11 or 12 in group E passes > 10 only and returns RNT 29, BTL 118, BTLB
                    ' 94. That DiveBTLB equals group D's at the same depth while the other two
                    ' outputs differ, so the three values have to be read together as one row.
                    DiveRNT = 29
                    DiveBTL = 118
                    DiveBTLB = 94
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 24
                    DiveBTL = 74
                    DiveBTLB = 61
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 21
                    DiveBTL = 51
                    DiveBTLB = 42
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 18
                    DiveBTL = 38
                    DiveBTLB = 30
                End If
                If ((DiveDepth > 18)) Then
                    DiveRNT = 16
                    DiveBTL = 29
                    DiveBTLB = 23
                End If
                If ((DiveDepth > 20)) Then
                    DiveRNT = 15
                    DiveBTL = 22
                    DiveBTLB = 16
                End If
                If ((DiveDepth > 22)) Then
                    DiveRNT = 13
                    DiveBTL = 18
                    DiveBTLB = 13
                End If
                If ((DiveDepth > 24)) Then
                    DiveRNT = 13
                    DiveBTL = 16
                    DiveBTLB = 11
                End If
                If ((DiveDepth > 25)) Then
                    DiveRNT = 12
                    DiveBTL = 15
                    DiveBTLB = 11
                End If
                If ((DiveDepth > 26)) Then
                    ' Depths above 26 up to 28 give group E's last nonzero DiveBTLB, which is 8.
                    ' From above 28, the next row sets it to 0 while DiveBTL is still 10, and
                    ' every deeper row in the group keeps it at 0.
                    DiveRNT = 11
                    DiveBTL = 12
                    DiveBTLB = 8
                End If
                If ((DiveDepth > 28)) Then
                    DiveRNT = 10
                    DiveBTL = 10
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 30)) Then
                    DiveRNT = 10
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 32)) Then
                    DiveRNT = 10
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 34)) Then
                    DiveRNT = 9
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 9
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 36)) Then
                    ' Depths above 36 up to 38 return RNT 9, BTL 3, BTLB 0. This is the deepest
                    ' row of group E with a positive DiveBTL.
                    DiveRNT = 9
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 38)) Then
                    DiveRNT = 7
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' Depths from just over 38 up to 40 give RNT 7 with both limits 0. Past 40
                ' everything is 0.
                If ((DiveDepth > 40)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "F") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    DiveRNT = 37
                    DiveBTL = 182
                    DiveBTLB = 133
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 32
                    DiveBTL = 115
                    DiveBTLB = 88
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 27
                    DiveBTL = 71
                    DiveBTLB = 57
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 23
                    DiveBTL = 49
                    DiveBTLB = 39
                End If
                If ((DiveDepth > 16)) Then
                    ' Depths above 16 up to 18 in group F return RNT 20, BTL 36, BTLB 28. Depth
                    ' 17, for example, passes the > 0, > 10, > 12, > 14 and > 16 tests, each
                    ' overwriting all three outputs in turn, and then fails every later test.
                    DiveRNT = 20
                    DiveBTL = 36
                    DiveBTLB = 28
                End If
                If ((DiveDepth > 18)) Then
                    DiveRNT = 18
                    DiveBTL = 27
                    DiveBTLB = 21
                End If
                If ((DiveDepth > 20)) Then
                    DiveRNT = 16
                    DiveBTL = 21
                    DiveBTLB = 15
                End If
                If ((DiveDepth > 22)) Then
                    DiveRNT = 14
                    DiveBTL = 17
                    DiveBTLB = 11
                End If
                If ((DiveDepth > 24)) Then
                    DiveRNT = 14
                    DiveBTL = 15
                    DiveBTLB = 10
                End If
                If ((DiveDepth > 25)) Then
                    DiveRNT = 13
                    DiveBTL = 14
                    DiveBTLB = 9
                End If
                If ((DiveDepth > 26)) Then
                    ' Depths above 26 up to 28 in group F return RNT 12, BTL 10, BTLB 6, the
                    ' group's last nonzero DiveBTLB. Depth 26 stays on the > 25 row with RNT 13,
                    ' BTL 14, BTLB 9.
                    DiveRNT = 12
                    DiveBTL = 10
                    DiveBTLB = 6
                End If
                If ((DiveDepth > 28)) Then
                    DiveRNT = 11
                    DiveBTL = 9
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 30)) Then
                    DiveRNT = 11
                    DiveBTL = 6
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 32)) Then
                    DiveRNT = 10
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 34)) Then
                    DiveRNT = 9
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 35)) Then
                    ' Depth 36 stops here with RNT 10, BTL 3. Depth 35 stops on the > 34 row with
                    ' RNT 9, BTL 5. Only the literals inside a block decide that block's band, so
                    ' changing one row cannot shift the values its neighbours return.
                    DiveRNT = 10
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 36)) Then
                    DiveRNT = 9
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 38)) Then
                    DiveRNT = 8
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' Depths from just over 38 up to 40 give RNT 8 with both limits 0. Past 40
                ' everything is 0.
                If ((DiveDepth > 40)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "G") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    ' Group G opens with DiveBTLB 122, the first metric group whose opening
                    ' DiveBTLB is below 133. Depths above 0 up to 10 give RNT 41, BTL 178, BTLB
                    ' 122.
                    DiveRNT = 41
                    DiveBTL = 178
                    DiveBTLB = 122
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 35
                    DiveBTL = 112
                    DiveBTLB = 88
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 29
                    DiveBTL = 69
                    DiveBTLB = 57
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 25
                    DiveBTL = 47
                    DiveBTLB = 37
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 22
                    DiveBTL = 34
                    DiveBTLB = 26
                End If
                If ((DiveDepth > 18)) Then
                    ' Depth 20 in group G passes > 18, fails > 20 and returns RNT 20, BTL 25, BTLB
                    ' 18. Depth 21 moves on to RNT 18, BTL 19, BTLB 13.
                    DiveRNT = 20
                    DiveBTL = 25
                    DiveBTLB = 18
                End If
                If ((DiveDepth > 20)) Then
                    DiveRNT = 18
                    DiveBTL = 19
                    DiveBTLB = 13
                End If
                If ((DiveDepth > 22)) Then
                    DiveRNT = 15
                    DiveBTL = 16
                    DiveBTLB = 10
                End If
                If ((DiveDepth > 24)) Then
                    DiveRNT = 15
                    DiveBTL = 14
                    DiveBTLB = 8
                End If
                If ((DiveDepth > 25)) Then
                    DiveRNT = 15
                    DiveBTL = 12
                    DiveBTLB = 8
                End If
                If ((DiveDepth > 26)) Then
                    ' Depths above 26 up to 28 hold group G's last nonzero DiveBTLB, which is 5.
                    ' The > 28 row and every row after it write 0.
                    DiveRNT = 13
                    DiveBTL = 10
                    DiveBTLB = 5
                End If
                If ((DiveDepth > 28)) Then
                    DiveRNT = 12
                    DiveBTL = 8
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 30)) Then
                    DiveRNT = 12
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 32)) Then
                    DiveRNT = 11
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 34)) Then
                    DiveRNT = 10
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 35)) Then
                    ' Depth 36 returns RNT 11, BTL 3 from this row, and depth 35 returns RNT 10,
                    ' BTL 4 from the > 34 row. These are the last positive DiveBTL values in group
                    ' G.
                    DiveRNT = 11
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 36)) Then
                    DiveRNT = 10
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 38)) Then
                    DiveRNT = 9
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is already 0 past 36, while DiveRNT steps from 10 to 9 past 38. Only
                ' past 40 is DiveRNT also 0.
                If ((DiveDepth > 40)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "H") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    ' Group H shares group G's opening DiveBTLB of 122. For depths above 0 up to
                    ' 10 it returns RNT 45 and BTL 174 with that DiveBTLB.
                    DiveRNT = 45
                    DiveBTL = 174
                    DiveBTLB = 122
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 38
                    DiveBTL = 109
                    DiveBTLB = 88
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 32
                    DiveBTL = 66
                    DiveBTLB = 53
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 27
                    DiveBTL = 45
                    DiveBTLB = 34
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 24
                    DiveBTL = 32
                    DiveBTLB = 24
                End If
                If ((DiveDepth > 18)) Then
                    DiveRNT = 21
                    DiveBTL = 24
                    DiveBTLB = 18
                End If
                If ((DiveDepth > 20)) Then
                    DiveRNT = 19
                    DiveBTL = 18
                    DiveBTLB = 12
                End If
                If ((DiveDepth > 22)) Then
                    DiveRNT = 17
                    DiveBTL = 14
                    DiveBTLB = 9
                End If
                If ((DiveDepth > 24)) Then
                    ' Depth 25 in group H returns RNT 17, BTL 12, BTLB 4. Depth 26 returns RNT 16,
                    ' BTL 11, BTLB 7 from the > 25 row. Because each band keeps its own literal
                    ' triple, DiveBTLB can be larger in a deeper band than in the band above it.
                    DiveRNT = 17
                    DiveBTL = 12
                    DiveBTLB = 4
                End If
                If ((DiveDepth > 25)) Then
                    DiveRNT = 16
                    DiveBTL = 11
                    DiveBTLB = 7
                End If
                If ((DiveDepth > 26)) Then
                    DiveRNT = 14
                    DiveBTL = 8
                    DiveBTLB = 5
                End If
                If ((DiveDepth > 28)) Then
                    ' Depths above 28 up to 30 return RNT 13, BTL 7, BTLB 0. From this row on,
                    ' group H writes DiveBTLB 0 in every row.
                    DiveRNT = 13
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 30)) Then
                    DiveRNT = 13
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 32)) Then
                    DiveRNT = 12
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 34)) Then
                    DiveRNT = 11
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 35)) Then
                    ' Depth 36 returns RNT 12, BTL 2 from this row, and depth 35 returns RNT 11,
                    ' BTL 3 from the > 34 row. Depth 37 then reaches the > 36 row, where DiveBTL
                    ' is 0.
                    DiveRNT = 12
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 36)) Then
                    DiveRNT = 10
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' Group H has no > 40 row, because everything past 38 is already 0. The > 36 row
                ' (RNT 10, BTL 0) covers 37 and 38.
                If ((DiveDepth > 38)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "I") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    DiveRNT = 50
                    DiveBTL = 169
                    DiveBTLB = 122
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 42
                    DiveBTL = 105
                    DiveBTLB = 82
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 35
                    DiveBTL = 63
                    DiveBTLB = 50
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 29
                    DiveBTL = 43
                    DiveBTLB = 34
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 26
                    DiveBTL = 30
                    DiveBTLB = 22
                End If
                If ((DiveDepth > 18)) Then
                    DiveRNT = 23
                    DiveBTL = 22
                    DiveBTLB = 16
                End If
                If ((DiveDepth > 20)) Then
                    DiveRNT = 21
                    DiveBTL = 16
                    DiveBTLB = 9
                End If
                If ((DiveDepth > 22)) Then
                    DiveRNT = 18
                    DiveBTL = 13
                    DiveBTLB = 7
                End If
                If ((DiveDepth > 24)) Then
                    DiveRNT = 18
                    DiveBTL = 11
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 25)) Then
                    DiveRNT = 17
                    DiveBTL = 10
                    DiveBTLB = 5
                End If
                If ((DiveDepth > 26)) Then
                    DiveRNT = 16
                    DiveBTL = 7
                    DiveBTLB = 4
                End If
                If ((DiveDepth > 28)) Then
                    ' Depths above 28 up to 30 return RNT 14, BTL 6, BTLB 0. Depths above 30 up to
                    ' 32 then return RNT 14, BTL 3 from the next row.
                    DiveRNT = 14
                    DiveBTL = 6
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 30)) Then
                    DiveRNT = 14
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 32)) Then
                    DiveRNT = 13
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 34)) Then
                    DiveRNT = 12
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 12
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 36)) Then
                    DiveRNT = 11
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 34, while DiveRNT runs 12, 12, 11 up to 38. Past 38
                ' all three are 0, and no deeper row exists.
                If ((DiveDepth > 38)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "J") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    DiveRNT = 54
                    DiveBTL = 165
                    DiveBTLB = 122
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 45
                    DiveBTL = 102
                    DiveBTLB = 82
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 37
                    DiveBTL = 61
                    DiveBTLB = 47
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 32
                    DiveBTL = 40
                    DiveBTLB = 32
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 28
                    DiveBTL = 28
                    DiveBTLB = 20
                End If
                If ((DiveDepth > 18)) Then
                    DiveRNT = 25
                    DiveBTL = 20
                    DiveBTLB = 13
                End If
                If ((DiveDepth > 20)) Then
                    ' Depths above 20 up to 22 return RNT 22, BTL 15, BTLB 5. Depths above 22 up
                    ' to 24 return RNT 20, BTL 11, BTLB 6 from the next row.
                    DiveRNT = 22
                    DiveBTL = 15
                    DiveBTLB = 5
                End If
                If ((DiveDepth > 22)) Then
                    DiveRNT = 20
                    DiveBTL = 11
                    DiveBTLB = 6
                End If
                If ((DiveDepth > 24)) Then
                    ' Depth 25 in group J returns RNT 19, BTL 10, BTLB 0. Depth 26 returns RNT 18,
                    ' BTL 8, BTLB 4, and depths above 26 up to 28 return RNT 17, BTL 6, BTLB 3.
                    DiveRNT = 19
                    DiveBTL = 10
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 25)) Then
                    DiveRNT = 18
                    DiveBTL = 8
                    DiveBTLB = 4
                End If
                If ((DiveDepth > 26)) Then
                    DiveRNT = 17
                    DiveBTL = 6
                    DiveBTLB = 3
                End If
                If ((DiveDepth > 28)) Then
                    ' Depths above 28 up to 30 return RNT 15, BTL 5. Depths above 30 up to 32
                    ' return RNT 15, BTL 3, the last positive DiveBTL in group J.
                    DiveRNT = 15
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 30)) Then
                    DiveRNT = 15
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 32)) Then
                    DiveRNT = 14
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 34)) Then
                    DiveRNT = 13
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 13
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 32 while DiveRNT stays nonzero up to 36. Past 36 all
                ' three are 0; the shallower bands at 35 and above have no rows beyond this one.
                If ((DiveDepth > 36)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "K") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    ' Group K opens at RNT 59, BTL 160, BTLB 112 for depths above 0 up to 10.
                    ' Groups L and M open with the same DiveBTLB of 112.
                    DiveRNT = 59
                    DiveBTL = 160
                    DiveBTLB = 112
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 49
                    DiveBTL = 98
                    DiveBTLB = 76
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 40
                    DiveBTL = 58
                    DiveBTLB = 47
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 34
                    DiveBTL = 38
                    DiveBTLB = 29
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 30
                    DiveBTL = 26
                    DiveBTLB = 18
                End If
                If ((DiveDepth > 18)) Then
                    DiveRNT = 26
                    DiveBTL = 19
                    DiveBTLB = 13
                End If
                If ((DiveDepth > 20)) Then
                    ' Depths above 20 up to 22 give RNT 24, BTL 13, BTLB 0. Depths above 22 up to
                    ' 24 give RNT 21, BTL 10, BTLB 5 from the next row, so DiveBTLB in group K
                    ' turns positive again after a zero band.
                    DiveRNT = 24
                    DiveBTL = 13
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 22)) Then
                    DiveRNT = 21
                    DiveBTL = 10
                    DiveBTLB = 5
                End If
                If ((DiveDepth > 24)) Then
                    DiveRNT = 21
                    DiveBTL = 8
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 25)) Then
                    ' Depth 26 returns RNT 20, BTL 7, BTLB 3. Depths above 26 up to 28 return RNT
                    ' 18, BTL 5, BTLB 2, the last nonzero DiveBTLB in group K.
                    DiveRNT = 20
                    DiveBTL = 7
                    DiveBTLB = 3
                End If
                If ((DiveDepth > 26)) Then
                    DiveRNT = 18
                    DiveBTL = 5
                    DiveBTLB = 2
                End If
                If ((DiveDepth > 28)) Then
                    DiveRNT = 16
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 30)) Then
                    ' Depths above 30 up to 32 return RNT 15, BTL 2, the last positive DiveBTL in
                    ' group K. The next row keeps RNT 15 but writes BTL 0.
                    DiveRNT = 15
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 32)) Then
                    DiveRNT = 15
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 34)) Then
                    DiveRNT = 14
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 32, with DiveRNT 15 then 14. Past 35 all three are
                ' 0.
                If ((DiveDepth > 35)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "L") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    DiveRNT = 64
                    DiveBTL = 155
                    DiveBTLB = 112
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 53
                    DiveBTL = 94
                    DiveBTLB = 71
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 43
                    DiveBTL = 55
                    DiveBTLB = 43
                End If
                If ((DiveDepth > 14)) Then
                    ' Depths above 14 up to 16 give RNT 37, BTL 35, BTLB 17. Depths above 12 up to
                    ' 14 give RNT 43, BTL 55, BTLB 43 from the > 12 row.
                    DiveRNT = 37
                    DiveBTL = 35
                    DiveBTLB = 17
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 32
                    DiveBTL = 24
                    DiveBTLB = 16
                End If
                If ((DiveDepth > 18)) Then
                    DiveRNT = 28
                    DiveBTL = 17
                    DiveBTLB = 10
                End If
                If ((DiveDepth > 20)) Then
                    ' Traced through group L, DiveBTLB is 0 above 20 up to 22, 3 above 22 up to
                    ' 24, 0 at 25 and 2 at 26. From above 26 on it is 0, because each band writes
                    ' its own literal.
                    DiveRNT = 25
                    DiveBTL = 12
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 22)) Then
                    DiveRNT = 23
                    DiveBTL = 9
                    DiveBTLB = 3
                End If
                If ((DiveDepth > 24)) Then
                    DiveRNT = 22
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 25)) Then
                    DiveRNT = 21
                    DiveBTL = 6
                    DiveBTLB = 2
                End If
                If ((DiveDepth > 26)) Then
                    DiveRNT = 19
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 28)) Then
                    ' Depths above 28 up to 30 return RNT 17, BTL 3. This is the last positive
                    ' DiveBTL in group L.
                    DiveRNT = 17
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 30)) Then
                    DiveRNT = 16
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 32)) Then
                    DiveRNT = 15
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 30, with DiveRNT 16 then 15. Past 34 all three are
                ' 0.
                If ((DiveDepth > 34)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "M") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    DiveRNT = 70
                    DiveBTL = 149
                    DiveBTLB = 112
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 57
                    DiveBTL = 90
                    DiveBTLB = 71
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 47
                    DiveBTL = 51
                    DiveBTLB = 40
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 39
                    DiveBTL = 33
                    DiveBTLB = 25
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 34
                    DiveBTL = 22
                    DiveBTLB = 15
                End If
                If ((DiveDepth > 18)) Then
                    ' From above 18, group M writes DiveBTLB 0 in every row except the > 22 row.
                    ' That row gives 2 for depths above 22 up to 24.
                    DiveRNT = 30
                    DiveBTL = 15
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 20)) Then
                    DiveRNT = 27
                    DiveBTL = 10
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 22)) Then
                    DiveRNT = 24
                    DiveBTL = 7
                    DiveBTLB = 2
                End If
                If ((DiveDepth > 24)) Then
                    DiveRNT = 23
                    DiveBTL = 6
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 25)) Then
                    ' Depth 26 returns RNT 22, BTL 5. Depths above 26 up to 28 return RNT 20, BTL
                    ' 3 from the next row, the last positive DiveBTL in group M.
                    DiveRNT = 22
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 26)) Then
                    DiveRNT = 20
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 28)) Then
                    DiveRNT = 19
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 30)) Then
                    DiveRNT = 17
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 28, with DiveRNT 19 then 17. Past 32 all three are
                ' 0.
                If ((DiveDepth > 32)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "N") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    DiveRNT = 75
                    DiveBTL = 144
                    DiveBTLB = 104
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 62
                    DiveBTL = 85
                    DiveBTLB = 66
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 50
                    DiveBTL = 48
                    DiveBTLB = 37
                End If
                If ((DiveDepth > 14)) Then
                    ' Depth 15 in group N passes > 14, fails > 16 and returns RNT 42, BTL 30, BTLB
                    ' 23.
                    DiveRNT = 42
                    DiveBTL = 30
                    DiveBTLB = 23
                End If
                If ((DiveDepth > 16)) Then
                    ' Depths above 16 up to 18 hold group N's last nonzero DiveBTLB, which is 11.
                    ' Every deeper row in the group writes 0.
                    DiveRNT = 36
                    DiveBTL = 20
                    DiveBTLB = 11
                End If
                If ((DiveDepth > 18)) Then
                    DiveRNT = 32
                    DiveBTL = 13
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 20)) Then
                    DiveRNT = 29
                    DiveBTL = 8
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 22)) Then
                    DiveRNT = 26
                    DiveBTL = 6
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 24)) Then
                    DiveRNT = 25
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 25)) Then
                    DiveRNT = 24
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 26)) Then
                    ' Depths above 26 up to 28 return RNT 22, BTL 2. This is the last positive
                    ' DiveBTL in group N.
                    DiveRNT = 22
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 28)) Then
                    DiveRNT = 20
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 28 with DiveRNT 20. Past 30 all three are 0.
                If ((DiveDepth > 30)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "O") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    DiveRNT = 82
                    DiveBTL = 137
                    DiveBTLB = 104
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 66
                    DiveBTL = 81
                    DiveBTLB = 62
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 53
                    DiveBTL = 45
                    DiveBTLB = 35
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 45
                    DiveBTL = 27
                    DiveBTLB = 19
                End If
                If ((DiveDepth > 16)) Then
                    ' Depths above 16 up to 18 return RNT 39, BTL 17, BTLB 6, group O's last
                    ' nonzero DiveBTLB. Every deeper row writes 0.
                    DiveRNT = 39
                    DiveBTL = 17
                    DiveBTLB = 6
                End If
                If ((DiveDepth > 18)) Then
                    DiveRNT = 34
                    DiveBTL = 11
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 20)) Then
                    DiveRNT = 30
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 22)) Then
                    DiveRNT = 27
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 24)) Then
                    DiveRNT = 26
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 25)) Then
                    ' Depth 26 returns RNT 25, BTL 2 from this row. Depth 25 returns RNT 26, BTL 3
                    ' from the > 24 row.
                    DiveRNT = 25
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 26)) Then
                    DiveRNT = 23
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 26 with DiveRNT 23. Past 28 all three are 0.
                If ((DiveDepth > 28)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "P") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    DiveRNT = 88
                    DiveBTL = 131
                    DiveBTLB = 95
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 71
                    DiveBTL = 76
                    DiveBTLB = 57
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 57
                    DiveBTL = 41
                    DiveBTLB = 32
                End If
                If ((DiveDepth > 14)) Then
                    ' Depths above 14 up to 16 return RNT 48, BTL 24, BTLB 17. This is the last
                    ' nonzero DiveBTLB in group P.
                    DiveRNT = 48
                    DiveBTL = 24
                    DiveBTLB = 17
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 41
                    DiveBTL = 15
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 18)) Then
                    DiveRNT = 36
                    DiveBTL = 9
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 20)) Then
                    DiveRNT = 32
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 22)) Then
                    ' Depths above 22 up to 24 return RNT 29, BTL 3. This is the last positive
                    ' DiveBTL in group P.
                    DiveRNT = 29
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 24)) Then
                    DiveRNT = 28
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 25)) Then
                    DiveRNT = 27
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 24, with DiveRNT 28 then 27. Past 26 all three are
                ' 0.
                If ((DiveDepth > 26)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "Q") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    DiveRNT = 95
                    DiveBTL = 124
                    DiveBTLB = 95
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 76
                    DiveBTL = 71
                    DiveBTLB = 53
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 61
                    DiveBTL = 37
                    DiveBTLB = 27
                End If
                If ((DiveDepth > 14)) Then
                    ' Depths above 14 up to 16 return RNT 50, BTL 22, BTLB 13. This is the last
                    ' nonzero DiveBTLB in group Q.
                    DiveRNT = 50
                    DiveBTL = 22
                    DiveBTLB = 13
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 43
                    DiveBTL = 13
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 18)) Then
                    DiveRNT = 38
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 20)) Then
                    ' Depths above 20 up to 22 return RNT 34, BTL 3. This is the last positive
                    ' DiveBTL in group Q.
                    DiveRNT = 34
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 22)) Then
                    DiveRNT = 31
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 24)) Then
                    DiveRNT = 29
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 22, with DiveRNT 31 then 29. Past 25 all three are
                ' 0.
                If ((DiveDepth > 25)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "R") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    DiveRNT = 104
                    DiveBTL = 115
                    DiveBTLB = 88
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 82
                    DiveBTL = 65
                    DiveBTLB = 49
                End If
                If ((DiveDepth > 12)) Then
                    ' Depths above 12 up to 14 return RNT 64, BTL 34, BTLB 27. This is the last
                    ' nonzero DiveBTLB in group R.
                    DiveRNT = 64
                    DiveBTL = 34
                    DiveBTLB = 27
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 53
                    DiveBTL = 19
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 46
                    DiveBTL = 10
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 18)) Then
                    ' Depths above 18 up to 20 return RNT 40, BTL 5. This is the last positive
                    ' DiveBTL in group R.
                    DiveRNT = 40
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 20)) Then
                    DiveRNT = 36
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 20 with DiveRNT 36. Past 22 all three are 0.
                If ((DiveDepth > 22)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "S") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    ' Group S has the same thresholds and the same cutoff of 22 as group R. Every
                    ' one of its rows carries different numbers, though, so the two blocks cannot
                    ' be merged on thresholds alone.
                    DiveRNT = 112
                    DiveBTL = 107
                    DiveBTLB = 82
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 88
                    DiveBTL = 59
                    DiveBTLB = 45
                End If
                If ((DiveDepth > 12)) Then
                    ' Depths above 12 up to 14 return RNT 68, BTL 30, BTLB 22. This is the last
                    ' nonzero DiveBTLB in group S.
                    DiveRNT = 68
                    DiveBTL = 30
                    DiveBTLB = 22
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 56
                    DiveBTL = 16
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 48
                    DiveBTL = 8
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 18)) Then
                    ' Depths above 18 up to 20 return RNT 42, BTL 3. This is the last positive
                    ' DiveBTL in group S.
                    DiveRNT = 42
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 20)) Then
                    DiveRNT = 37
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 20 with DiveRNT 37. Past 22 all three are 0.
                If ((DiveDepth > 22)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "T") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    DiveRNT = 122
                    DiveBTL = 97
                    DiveBTLB = 75
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 94
                    DiveBTL = 53
                    DiveBTLB = 38
                End If
                If ((DiveDepth > 12)) Then
                    ' Depths above 12 up to 14 return RNT 73, BTL 25, BTLB 15. This is the last
                    ' nonzero DiveBTLB in group T, since every deeper row writes 0.
                    DiveRNT = 73
                    DiveBTL = 25
                    DiveBTLB = 15
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 60
                    DiveBTL = 12
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 16)) Then
                    ' Depths above 16 up to 18 return RNT 51, BTL 5. This is the last positive
                    ' DiveBTL in group T.
                    DiveRNT = 51
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 18)) Then
                    DiveRNT = 44
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 18 with DiveRNT 44. Past 20 all three are 0.
                If ((DiveDepth > 20)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "U") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    DiveRNT = 133
                    DiveBTL = 86
                    DiveBTLB = 64
                End If
                If ((DiveDepth > 10)) Then
                    ' Depths above 10 up to 12 return RNT 101, BTL 46, BTLB 35. This is the last
                    ' nonzero DiveBTLB in group U, and from above 12 every row writes 0.
                    DiveRNT = 101
                    DiveBTL = 46
                    DiveBTLB = 35
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 77
                    DiveBTL = 21
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 63
                    DiveBTL = 9
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 16)) Then
                    ' Depths above 16 up to 18 return RNT 53, BTL 3. This is the last positive
                    ' DiveBTL in group U.
                    DiveRNT = 53
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 18)) Then
                    DiveRNT = 45
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 18 with DiveRNT 45. Past 20 all three are 0.
                If ((DiveDepth > 20)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "V") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    DiveRNT = 145
                    DiveBTL = 74
                    DiveBTLB = 54
                End If
                If ((DiveDepth > 10)) Then
                    ' Depths above 10 up to 12 return RNT 108, BTL 39, BTLB 29. This is group V's
                    ' last nonzero DiveBTLB.
                    DiveRNT = 108
                    DiveBTL = 39
                    DiveBTLB = 29
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 82
                    DiveBTL = 16
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 14)) Then
                    ' Depths above 14 up to 16 return RNT 67, BTL 5. This is the last positive
                    ' DiveBTL in group V.
                    DiveRNT = 67
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 55
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 16 with DiveRNT 55. Past 18 all three are 0.
                If ((DiveDepth > 18)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "W") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    DiveRNT = 160
                    DiveBTL = 59
                    DiveBTLB = 41
                End If
                If ((DiveDepth > 10)) Then
                    ' Depths above 10 up to 12 return RNT 116, BTL 31, BTLB 17. This is group W's
                    ' last nonzero DiveBTLB.
                    DiveRNT = 116
                    DiveBTL = 31
                    DiveBTLB = 17
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 87
                    DiveBTL = 11
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 14)) Then
                    ' Depths above 14 up to 16 return RNT 70, BTL 2. This is the last positive
                    ' DiveBTL in group W.
                    DiveRNT = 70
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 16)) Then
                    DiveRNT = 56
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 16 with DiveRNT 56. Past 18 all three are 0.
                If ((DiveDepth > 18)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "X") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    ' Group X's opening row, for depths above 0 up to 10, is its only row with a
                    ' nonzero DiveBTLB, at 26. Every deeper row in the group writes 0 to it.
                    DiveRNT = 178
                    DiveBTL = 41
                    DiveBTLB = 26
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 125
                    DiveBTL = 22
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 12)) Then
                    ' Depths above 12 up to 14 return RNT 92, BTL 6. This is the last positive
                    ' DiveBTL in group X.
                    DiveRNT = 92
                    DiveBTL = 6
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 14)) Then
                    DiveRNT = 72
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 14 with DiveRNT 72. Past 16 all three are 0.
                If ((DiveDepth > 16)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "Y") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    ' DiveBTLB is 0 in every row of group Y, so only DiveRNT and DiveBTL vary with
                    ' depth here.
                    DiveRNT = 199
                    DiveBTL = 20
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 10)) Then
                    ' Depths above 10 up to 12 return RNT 134, BTL 13. This is the last positive
                    ' DiveBTL in group Y.
                    DiveRNT = 134
                    DiveBTL = 13
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 12)) Then
                    DiveRNT = 98
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 12 with DiveRNT 98. Past 14 all three are 0.
                If ((DiveDepth > 14)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "Z") Then
                'Depth Range 0-40 metres (Square Profile)
                If ((DiveDepth > 0)) Then
                    ' Both limits are 0 at every depth in group Z. Only DiveRNT varies: 219 up to
                    ' 10 and 147 up to 12.
                    DiveRNT = 219
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 10)) Then
                    DiveRNT = 147
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' Past 12 all three outputs are 0, the shallowest cutoff in the metric table.
                If ((DiveDepth > 12)) Then
                    ' Across the metric table the all-zero cutoff shrinks group by group: 40 for
                    ' groups A to G, 38 for H and I, then 36, 35, 34, 32, 30, 28, 26 and 25 for J
                    ' to Q, 22 for R and S, 20 for T and U, 18 for V and W, 16, 14 and 12 for X, Y
                    ' and Z. The deepest nonzero result therefore depends on the group as much as
                    ' on the depth.
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            Else 'No Table Values available - pressure group is not a possible entry
                ' Any Dive2StartPG that equals none of the strings "A" to "Z" tested above leaves
                ' the lookup here. DiveRNT, DiveBTL and DiveBTLB are not touched, so the caller
                ' sees the values from before the call, not zeros.
                Return
            End If
            'Depth Range 0-130 FSW (Square Profile)
        Else 'IF ( IsMetric = False )
            ' Every imperial group opens with >= 0, so depth 0 is covered in all of them. A
            ' negative depth still matches no row and leaves the outputs unchanged.
            If (Dive2StartPG = "A") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    ' Imperial group A returns RNT 10, BTL 195, BTLB 139 for depths 0 to 35. Every
                    ' other imperial group tests a leading part of this same threshold list, from
                    ' 35 through 130, and each stops at its own last test.
                    DiveRNT = 10
                    DiveBTL = 195
                    DiveBTLB = 139
                End If
                ' Imperial thresholds run 35, then every 5 feet up to 100. Example for group A:
                ' depth 35 keeps the first row (RNT 10, BTL 195, BTLB 139), and depth 36 takes
                ' this row, with RNT 9, BTL 131, BTLB 104.
                If ((DiveDepth > 35)) Then
                    DiveRNT = 9
                    DiveBTL = 131
                    DiveBTLB = 104
                End If
                If ((DiveDepth > 40)) Then
                    DiveRNT = 9
                    DiveBTL = 91
                    DiveBTLB = 73
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 7
                    DiveBTL = 73
                    DiveBTLB = 60
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 7
                    DiveBTL = 58
                    DiveBTLB = 47
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 6
                    DiveBTL = 49
                    DiveBTLB = 39
                End If
                If ((DiveDepth > 60)) Then
                    ' Depths above 60 up to 65 return RNT 6, BTL 39, BTLB 35 in group A. Depth 60
                    ' itself stays on the > 55 row with RNT 6, BTL 49, BTLB 39, so only the two
                    ' limits change across that boundary.
                    DiveRNT = 6
                    DiveBTL = 39
                    DiveBTLB = 35
                End If
                If ((DiveDepth > 65)) Then
                    DiveRNT = 5
                    DiveBTL = 35
                    DiveBTLB = 27
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 5
                    DiveBTL = 30
                    DiveBTLB = 26
                End If
                If ((DiveDepth > 75)) Then
                    DiveRNT = 4
                    DiveBTL = 26
                    DiveBTLB = 21
                End If
                If ((DiveDepth > 80)) Then
                    DiveRNT = 4
                    DiveBTL = 23
                    DiveBTLB = 19
                End If
                If ((DiveDepth > 85)) Then
                    DiveRNT = 4
                    DiveBTL = 21
                    DiveBTLB = 16
                End If
                If ((DiveDepth > 90)) Then
                    DiveRNT = 4
                    DiveBTL = 18
                    DiveBTLB = 15
                End If
                If ((DiveDepth > 95)) Then
                    ' Group A's DiveBTLB becomes 0 from above 95. DiveBTL stays positive all the
                    ' way to 130, reading 17 here and then 13, 10 and 7.
                    DiveRNT = 3
                    DiveBTL = 17
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 100)) Then
                    DiveRNT = 3
                    DiveBTL = 13
                    DiveBTLB = 0
                End If
                ' Past 100 the steps widen to 10 feet. Every depth from just over 100 up to 110
                ' shares the > 100 row, which for group A is RNT 3, BTL 13, BTLB 0.
                If ((DiveDepth > 110)) Then
                    DiveRNT = 3
                    DiveBTL = 10
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 120)) Then
                    DiveRNT = 3
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                ' Past 130 all three are 0. Depths from just over 120 up to 130 keep RNT 3 and BTL
                ' 7.
                If ((DiveDepth > 130)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "B") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 19
                    DiveBTL = 185
                    DiveBTLB = 127
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 16
                    DiveBTL = 124
                    DiveBTLB = 97
                End If
                If ((DiveDepth > 40)) Then
                    DiveRNT = 15
                    DiveBTL = 85
                    DiveBTLB = 67
                End If
                If ((DiveDepth > 45)) Then
                    ' Depth 50 in group B passes > 45, fails > 50 and returns RNT 13, BTL 67, BTLB
                    ' 53. Depth 51 moves on to RNT 12, BTL 53, BTLB 43.
                    DiveRNT = 13
                    DiveBTL = 67
                    DiveBTLB = 53
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 12
                    DiveBTL = 53
                    DiveBTLB = 43
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 11
                    DiveBTL = 44
                    DiveBTLB = 35
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 10
                    DiveBTL = 35
                    DiveBTLB = 29
                End If
                If ((DiveDepth > 65)) Then
                    DiveRNT = 9
                    DiveBTL = 31
                    DiveBTLB = 24
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 9
                    DiveBTL = 26
                    DiveBTLB = 22
                End If
                If ((DiveDepth > 75)) Then
                    DiveRNT = 8
                    DiveBTL = 22
                    DiveBTLB = 17
                End If
                If ((DiveDepth > 80)) Then
                    DiveRNT = 8
                    DiveBTL = 19
                    DiveBTLB = 16
                End If
                If ((DiveDepth > 85)) Then
                    DiveRNT = 7
                    DiveBTL = 18
                    DiveBTLB = 13
                End If
                If ((DiveDepth > 90)) Then
                    ' Depths above 90 up to 95 return RNT 7, BTL 15, BTLB 12. This is group B's
                    ' last nonzero DiveBTLB, since every deeper row writes 0.
                    DiveRNT = 7
                    DiveBTL = 15
                    DiveBTLB = 12
                End If
                If ((DiveDepth > 95)) Then
                    DiveRNT = 6
                    DiveBTL = 14
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 100)) Then
                    DiveRNT = 6
                    DiveBTL = 10
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 110)) Then
                    ' Depths above 110 up to 120 return RNT 5, BTL 8. This band is ten feet wide
                    ' because the thresholds past 100 step by 10.
                    DiveRNT = 5
                    DiveBTL = 8
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 120)) Then
                    DiveRNT = 5
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                ' Past 130 all three are 0. Depths from just over 120 up to 130 keep RNT 5 and BTL
                ' 5.
                If ((DiveDepth > 130)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "C") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 25
                    DiveBTL = 180
                    DiveBTLB = 127
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 22
                    DiveBTL = 118
                    DiveBTLB = 91
                End If
                If ((DiveDepth > 40)) Then
                    ' Depths above 40 up to 45 in group C return RNT 19, BTL 81, BTLB 63. Depth 40
                    ' stays on the > 35 row with RNT 22, BTL 118, BTLB 91.
                    DiveRNT = 19
                    DiveBTL = 81
                    DiveBTLB = 63
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 17
                    DiveBTL = 63
                    DiveBTLB = 50
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 16
                    DiveBTL = 49
                    DiveBTLB = 39
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 14
                    DiveBTL = 41
                    DiveBTLB = 33
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 13
                    DiveBTL = 32
                    DiveBTLB = 26
                End If
                If ((DiveDepth > 65)) Then
                    DiveRNT = 12
                    DiveBTL = 28
                    DiveBTLB = 22
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 11
                    DiveBTL = 24
                    DiveBTLB = 19
                End If
                If ((DiveDepth > 75)) Then
                    DiveRNT = 10
                    DiveBTL = 20
                    DiveBTLB = 15
                End If
                If ((DiveDepth > 80)) Then
                    DiveRNT = 10
                    DiveBTL = 17
                    DiveBTLB = 14
                End If
                If ((DiveDepth > 85)) Then
                    DiveRNT = 9
                    DiveBTL = 16
                    DiveBTLB = 11
                End If
                If ((DiveDepth > 90)) Then
                    ' Depths above 90 up to 95 return RNT 9, BTL 13, BTLB 10. This is group C's
                    ' last nonzero DiveBTLB.
                    DiveRNT = 9
                    DiveBTL = 13
                    DiveBTLB = 10
                End If
                If ((DiveDepth > 95)) Then
                    DiveRNT = 8
                    DiveBTL = 12
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 100)) Then
                    DiveRNT = 7
                    DiveBTL = 9
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 110)) Then
                    ' Depths above 110 up to 120 return RNT 6, BTL 7. Depths above 100 up to 110
                    ' return RNT 7, BTL 9 from the row before.
                    DiveRNT = 6
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 120)) Then
                    DiveRNT = 6
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                ' Past 130 all three are 0. Depths from just over 120 up to 130 keep RNT 6 and BTL
                ' 4.
                If ((DiveDepth > 130)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "D") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 29
                    DiveBTL = 178
                    DiveBTLB = 127
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 25
                    DiveBTL = 115
                    DiveBTLB = 91
                End If
                If ((DiveDepth > 40)) Then
                    DiveRNT = 21
                    DiveBTL = 79
                    DiveBTLB = 61
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 19
                    DiveBTL = 61
                    DiveBTLB = 50
                End If
                If ((DiveDepth > 50)) Then
                    ' Depths above 50 up to 55 in group D return RNT 18, BTL 47, BTLB 37. Depth 55
                    ' itself fails > 55 and so stays on this row.
                    DiveRNT = 18
                    DiveBTL = 47
                    DiveBTLB = 37
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 16
                    DiveBTL = 39
                    DiveBTLB = 31
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 14
                    DiveBTL = 31
                    DiveBTLB = 25
                End If
                If ((DiveDepth > 65)) Then
                    DiveRNT = 13
                    DiveBTL = 27
                    DiveBTLB = 21
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 12
                    DiveBTL = 23
                    DiveBTLB = 19
                End If
                If ((DiveDepth > 75)) Then
                    DiveRNT = 11
                    DiveBTL = 19
                    DiveBTLB = 14
                End If
                If ((DiveDepth > 80)) Then
                    DiveRNT = 11
                    DiveBTL = 16
                    DiveBTLB = 13
                End If
                If ((DiveDepth > 85)) Then
                    DiveRNT = 10
                    DiveBTL = 15
                    DiveBTLB = 10
                End If
                If ((DiveDepth > 90)) Then
                    ' Depths above 90 up to 95 return RNT 10, BTL 12, BTLB 9. This is group D's
                    ' last nonzero DiveBTLB.
                    DiveRNT = 10
                    DiveBTL = 12
                    DiveBTLB = 9
                End If
                If ((DiveDepth > 95)) Then
                    DiveRNT = 9
                    DiveBTL = 11
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 100)) Then
                    ' Depths above 100 up to 110 return RNT 8, BTL 8, BTLB 0. In this band DiveRNT
                    ' and DiveBTL happen to share one value.
                    DiveRNT = 8
                    DiveBTL = 8
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 110)) Then
                    DiveRNT = 7
                    DiveBTL = 6
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 120)) Then
                    DiveRNT = 7
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                ' Past 130 all three are 0. Depths from just over 120 up to 130 keep RNT 7 and BTL
                ' 3.
                If ((DiveDepth > 130)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "E") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 32
                    DiveBTL = 173
                    DiveBTLB = 127
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 27
                    DiveBTL = 113
                    DiveBTLB = 91
                End If
                If ((DiveDepth > 40)) Then
                    ' Depths above 40 up to 45 in group E return RNT 24, BTL 76, BTLB 58.
                    DiveRNT = 24
                    DiveBTL = 76
                    DiveBTLB = 58
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 21
                    DiveBTL = 59
                    DiveBTLB = 47
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 20
                    DiveBTL = 45
                    DiveBTLB = 35
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 17
                    DiveBTL = 38
                    DiveBTLB = 31
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 16
                    DiveBTL = 29
                    DiveBTLB = 23
                End If
                If ((DiveDepth > 65)) Then
                    DiveRNT = 15
                    DiveBTL = 25
                    DiveBTLB = 19
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 14
                    DiveBTL = 21
                    DiveBTLB = 17
                End If
                If ((DiveDepth > 75)) Then
                    DiveRNT = 13
                    DiveBTL = 17
                    DiveBTLB = 11
                End If
                If ((DiveDepth > 80)) Then
                    DiveRNT = 12
                    DiveBTL = 15
                    DiveBTLB = 11
                End If
                If ((DiveDepth > 85)) Then
                    DiveRNT = 11
                    DiveBTL = 14
                    DiveBTLB = 10
                End If
                If ((DiveDepth > 90)) Then
                    ' Depths above 90 up to 95 return RNT 11, BTL 11, BTLB 8. This is group E's
                    ' last nonzero DiveBTLB.
                    DiveRNT = 11
                    DiveBTL = 11
                    DiveBTLB = 8
                End If
                If ((DiveDepth > 95)) Then
                    DiveRNT = 10
                    DiveBTL = 10
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 100)) Then
                    DiveRNT = 9
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 110)) Then
                    ' Depths above 110 up to 120 return RNT 8, BTL 5. This is the last positive
                    ' DiveBTL in group E.
                    DiveRNT = 8
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 120)) Then
                    DiveRNT = 8
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 120 while DiveRNT stays 8 up to 130. Past 130 all
                ' three are 0.
                If ((DiveDepth > 130)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "F") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 36
                    DiveBTL = 169
                    DiveBTLB = 127
                End If
                If ((DiveDepth > 35)) Then
                    ' Depths above 35 up to 40 in group F return RNT 31, BTL 109, BTLB 85. Depth
                    ' 35 stays on the opening row with RNT 36, BTL 169, BTLB 127.
                    DiveRNT = 31
                    DiveBTL = 109
                    DiveBTLB = 85
                End If
                If ((DiveDepth > 40)) Then
                    DiveRNT = 26
                    DiveBTL = 74
                    DiveBTLB = 56
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 24
                    DiveBTL = 56
                    DiveBTLB = 44
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 22
                    DiveBTL = 43
                    DiveBTLB = 33
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 19
                    DiveBTL = 36
                    DiveBTLB = 29
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 18
                    DiveBTL = 27
                    DiveBTLB = 21
                End If
                If ((DiveDepth > 65)) Then
                    DiveRNT = 16
                    DiveBTL = 24
                    DiveBTLB = 18
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 15
                    DiveBTL = 20
                    DiveBTLB = 16
                End If
                If ((DiveDepth > 75)) Then
                    DiveRNT = 14
                    DiveBTL = 16
                    DiveBTLB = 11
                End If
                If ((DiveDepth > 80)) Then
                    DiveRNT = 13
                    DiveBTL = 14
                    DiveBTLB = 11
                End If
                If ((DiveDepth > 85)) Then
                    DiveRNT = 12
                    DiveBTL = 13
                    DiveBTLB = 9
                End If
                If ((DiveDepth > 90)) Then
                    ' Depths above 90 up to 95 return RNT 12, BTL 10, BTLB 7. This is group F's
                    ' last nonzero DiveBTLB.
                    DiveRNT = 12
                    DiveBTL = 10
                    DiveBTLB = 7
                End If
                If ((DiveDepth > 95)) Then
                    DiveRNT = 11
                    DiveBTL = 9
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 100)) Then
                    DiveRNT = 10
                    DiveBTL = 6
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 110)) Then
                    ' Depths above 110 up to 120 return RNT 9, BTL 4. This is the last positive
                    ' DiveBTL in group F.
                    DiveRNT = 9
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 120)) Then
                    DiveRNT = 8
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 120 while DiveRNT stays 8 up to 130. Past 130 all
                ' three are 0.
                If ((DiveDepth > 130)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "G") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    ' Group G is the first imperial group whose opening DiveBTLB falls below 127.
                    ' Depths 0 to 35 return RNT 40, BTL 165, BTLB 117.
                    DiveRNT = 40
                    DiveBTL = 165
                    DiveBTLB = 117
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 34
                    DiveBTL = 106
                    DiveBTLB = 85
                End If
                If ((DiveDepth > 40)) Then
                    DiveRNT = 29
                    DiveBTL = 71
                    DiveBTLB = 53
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 26
                    DiveBTL = 54
                    DiveBTLB = 44
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 24
                    DiveBTL = 41
                    DiveBTLB = 31
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 21
                    DiveBTL = 34
                    DiveBTLB = 27
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 19
                    DiveBTL = 26
                    DiveBTLB = 20
                End If
                If ((DiveDepth > 65)) Then
                    DiveRNT = 18
                    DiveBTL = 22
                    DiveBTLB = 16
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 17
                    DiveBTL = 18
                    DiveBTLB = 14
                End If
                If ((DiveDepth > 75)) Then
                    DiveRNT = 15
                    DiveBTL = 15
                    DiveBTLB = 10
                End If
                If ((DiveDepth > 80)) Then
                    DiveRNT = 14
                    DiveBTL = 13
                    DiveBTLB = 10
                End If
                If ((DiveDepth > 85)) Then
                    DiveRNT = 13
                    DiveBTL = 12
                    DiveBTLB = 7
                End If
                If ((DiveDepth > 90)) Then
                    ' Depths above 90 up to 95 return RNT 13, BTL 9, BTLB 6. This is group G's
                    ' last nonzero DiveBTLB.
                    DiveRNT = 13
                    DiveBTL = 9
                    DiveBTLB = 6
                End If
                If ((DiveDepth > 95)) Then
                    DiveRNT = 12
                    DiveBTL = 8
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 100)) Then
                    DiveRNT = 11
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 110)) Then
                    ' Depths above 110 up to 120 return RNT 10, BTL 3. This is the last positive
                    ' DiveBTL in group G.
                    DiveRNT = 10
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 120)) Then
                    DiveRNT = 9
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 120 while DiveRNT stays 9 up to 130. Past 130 all
                ' three are 0.
                If ((DiveDepth > 130)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "H") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 44
                    DiveBTL = 161
                    DiveBTLB = 117
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 37
                    DiveBTL = 103
                    DiveBTLB = 79
                End If
                If ((DiveDepth > 40)) Then
                    DiveRNT = 32
                    DiveBTL = 68
                    DiveBTLB = 51
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 28
                    DiveBTL = 52
                    DiveBTLB = 41
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 26
                    DiveBTL = 39
                    DiveBTLB = 29
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 23
                    DiveBTL = 32
                    DiveBTLB = 25
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 21
                    DiveBTL = 24
                    DiveBTLB = 18
                End If
                If ((DiveDepth > 65)) Then
                    DiveRNT = 19
                    DiveBTL = 21
                    DiveBTLB = 15
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 17
                    DiveBTL = 17
                    DiveBTLB = 13
                End If
                If ((DiveDepth > 75)) Then
                    ' From here, group H's DiveBTLB reads 4 above 75 up to 80, 8 above 80 up to
                    ' 85, 0 above 85 up to 90, 5 above 90 up to 95, and 0 from above 95. A caller
                    ' cannot assume that once DiveBTLB is 0 it stays 0 for deeper depths in this
                    ' group.
                    DiveRNT = 17
                    DiveBTL = 13
                    DiveBTLB = 4
                End If
                If ((DiveDepth > 80)) Then
                    DiveRNT = 15
                    DiveBTL = 12
                    DiveBTLB = 8
                End If
                If ((DiveDepth > 85)) Then
                    DiveRNT = 15
                    DiveBTL = 10
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 90)) Then
                    DiveRNT = 14
                    DiveBTL = 8
                    DiveBTLB = 5
                End If
                If ((DiveDepth > 95)) Then
                    DiveRNT = 13
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 100)) Then
                    DiveRNT = 12
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 110)) Then
                    ' Depths above 110 up to 120 return RNT 11, BTL 2. This is the last positive
                    ' DiveBTL in group H.
                    DiveRNT = 11
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 120)) Then
                    DiveRNT = 10
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 120 while DiveRNT stays 10 up to 130. Past 130 all
                ' three are 0.
                If ((DiveDepth > 130)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "I") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 48
                    DiveBTL = 157
                    DiveBTLB = 117
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 40
                    DiveBTL = 100
                    DiveBTLB = 79
                End If
                If ((DiveDepth > 40)) Then
                    DiveRNT = 34
                    DiveBTL = 66
                    DiveBTLB = 47
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 31
                    DiveBTL = 49
                    DiveBTLB = 39
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 28
                    DiveBTL = 37
                    DiveBTLB = 27
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 25
                    DiveBTL = 30
                    DiveBTLB = 23
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 23
                    DiveBTL = 22
                    DiveBTLB = 16
                End If
                If ((DiveDepth > 65)) Then
                    DiveRNT = 21
                    DiveBTL = 19
                    DiveBTLB = 13
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 20
                    DiveBTL = 15
                    DiveBTLB = 12
                End If
                If ((DiveDepth > 75)) Then
                    ' Traced through group I, DiveBTLB reads 4 above 75 up to 80, 7 above 80 up to
                    ' 85, 0 above 85 up to 90, 4 above 90 up to 95, and 0 from above 95 on.
                    DiveRNT = 18
                    DiveBTL = 12
                    DiveBTLB = 4
                End If
                If ((DiveDepth > 80)) Then
                    DiveRNT = 17
                    DiveBTL = 10
                    DiveBTLB = 7
                End If
                If ((DiveDepth > 85)) Then
                    DiveRNT = 16
                    DiveBTL = 9
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 90)) Then
                    DiveRNT = 15
                    DiveBTL = 7
                    DiveBTLB = 4
                End If
                If ((DiveDepth > 95)) Then
                    DiveRNT = 14
                    DiveBTL = 6
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 100)) Then
                    DiveRNT = 13
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 110)) Then
                    DiveRNT = 13
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 120)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "J") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 52
                    DiveBTL = 153
                    DiveBTLB = 117
                End If
                If ((DiveDepth > 35)) Then
                    ' Depths above 35 up to 40 in group J return RNT 44, BTL 96, BTLB 74.
                    DiveRNT = 44
                    DiveBTL = 96
                    DiveBTLB = 74
                End If
                If ((DiveDepth > 40)) Then
                    DiveRNT = 37
                    DiveBTL = 63
                    DiveBTLB = 45
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 33
                    DiveBTL = 47
                    DiveBTLB = 36
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 30
                    DiveBTL = 35
                    DiveBTLB = 25
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 27
                    DiveBTL = 28
                    DiveBTLB = 21
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 24
                    DiveBTL = 21
                    DiveBTLB = 15
                End If
                If ((DiveDepth > 65)) Then
                    DiveRNT = 22
                    DiveBTL = 18
                    DiveBTLB = 12
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 21
                    DiveBTL = 14
                    DiveBTLB = 10
                End If
                If ((DiveDepth > 75)) Then
                    ' Traced through group J, DiveBTLB reads 0 above 75 up to 80, 6 above 80 up to
                    ' 85, 0 above 85 up to 90, 3 above 90 up to 95, and 0 from above 95 on.
                    DiveRNT = 19
                    DiveBTL = 11
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 80)) Then
                    DiveRNT = 18
                    DiveBTL = 9
                    DiveBTLB = 6
                End If
                If ((DiveDepth > 85)) Then
                    DiveRNT = 17
                    DiveBTL = 8
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 90)) Then
                    DiveRNT = 16
                    DiveBTL = 6
                    DiveBTLB = 3
                End If
                If ((DiveDepth > 95)) Then
                    DiveRNT = 15
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 100)) Then
                    ' Depths above 100 up to 110 return RNT 14, BTL 2. This is the last positive
                    ' DiveBTL in group J.
                    DiveRNT = 14
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 110)) Then
                    DiveRNT = 12
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 110 with DiveRNT 12. Past 120 all three are 0.
                If ((DiveDepth > 120)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "K") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 57
                    DiveBTL = 148
                    DiveBTLB = 108
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 48
                    DiveBTL = 92
                    DiveBTLB = 74
                End If
                If ((DiveDepth > 40)) Then
                    DiveRNT = 40
                    DiveBTL = 60
                    DiveBTLB = 42
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 36
                    DiveBTL = 44
                    DiveBTLB = 33
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 32
                    DiveBTL = 33
                    DiveBTLB = 23
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 29
                    DiveBTL = 26
                    DiveBTLB = 19
                End If
                If ((DiveDepth > 60)) Then
                    ' Depths above 60 up to 65 in group K return RNT 26, BTL 19, BTLB 13. Depth 60
                    ' stays on the > 55 row with RNT 29, BTL 26, BTLB 19.
                    DiveRNT = 26
                    DiveBTL = 19
                    DiveBTLB = 13
                End If
                If ((DiveDepth > 65)) Then
                    DiveRNT = 24
                    DiveBTL = 16
                    DiveBTLB = 9
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 23
                    DiveBTL = 12
                    DiveBTLB = 9
                End If
                If ((DiveDepth > 75)) Then
                    ' Traced through group K, DiveBTLB reads 0 above 75 up to 80, 4 above 80 up to
                    ' 85, 0 above 85 up to 90, 2 above 90 up to 95, and 0 from above 95 on.
                    DiveRNT = 21
                    DiveBTL = 9
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 80)) Then
                    DiveRNT = 19
                    DiveBTL = 8
                    DiveBTLB = 4
                End If
                If ((DiveDepth > 85)) Then
                    DiveRNT = 18
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 90)) Then
                    DiveRNT = 17
                    DiveBTL = 5
                    DiveBTLB = 2
                End If
                If ((DiveDepth > 95)) Then
                    DiveRNT = 16
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 100)) Then
                    ' Depths above 100 up to 110 return RNT 14, BTL 2. This is the last positive
                    ' DiveBTL in group K.
                    DiveRNT = 14
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 110)) Then
                    DiveRNT = 13
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 110 with DiveRNT 13. Past 120 all three are 0.
                If ((DiveDepth > 120)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "L") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    ' Group L returns RNT 62, BTL 143, BTLB 108 for depths 0 to 35. Group K opens
                    ' with the same DiveBTLB.
                    DiveRNT = 62
                    DiveBTL = 143
                    DiveBTLB = 108
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 51
                    DiveBTL = 89
                    DiveBTLB = 69
                End If
                If ((DiveDepth > 40)) Then
                    DiveRNT = 43
                    DiveBTL = 57
                    DiveBTLB = 40
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 38
                    DiveBTL = 42
                    DiveBTLB = 33
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 34
                    DiveBTL = 31
                    DiveBTLB = 20
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 31
                    DiveBTL = 24
                    DiveBTLB = 17
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 28
                    DiveBTL = 17
                    DiveBTLB = 12
                End If
                If ((DiveDepth > 65)) Then
                    ' Group L's DiveBTLB is 5 above 65 up to 75, 0 above 75 up to 80, 3 above 80
                    ' up to 85, and 0 from above 85 on.
                    DiveRNT = 26
                    DiveBTL = 14
                    DiveBTLB = 5
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 24
                    DiveBTL = 11
                    DiveBTLB = 5
                End If
                If ((DiveDepth > 75)) Then
                    DiveRNT = 22
                    DiveBTL = 8
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 80)) Then
                    DiveRNT = 21
                    DiveBTL = 6
                    DiveBTLB = 3
                End If
                If ((DiveDepth > 85)) Then
                    DiveRNT = 19
                    DiveBTL = 6
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 90)) Then
                    DiveRNT = 18
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 95)) Then
                    ' Depths above 95 up to 100 return RNT 17, BTL 3. This is the last positive
                    ' DiveBTL in group L.
                    DiveRNT = 17
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 100)) Then
                    DiveRNT = 15
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' Group L stops at 110. DiveBTL is 0 from just over 100 with DiveRNT 15, and past
                ' 110 all three are 0.
                If ((DiveDepth > 110)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "M") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 67
                    DiveBTL = 138
                    DiveBTLB = 100
                End If
                If ((DiveDepth > 35)) Then
                    ' Depths above 35 up to 40 in group M return RNT 55, BTL 85, BTLB 64.
                    DiveRNT = 55
                    DiveBTL = 85
                    DiveBTLB = 64
                End If
                If ((DiveDepth > 40)) Then
                    DiveRNT = 46
                    DiveBTL = 54
                    DiveBTLB = 36
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 41
                    DiveBTL = 39
                    DiveBTLB = 28
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 37
                    DiveBTL = 28
                    DiveBTLB = 19
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 33
                    DiveBTL = 22
                    DiveBTLB = 16
                End If
                If ((DiveDepth > 60)) Then
                    ' Depth 60 fails this test and keeps the > 55 row, with RNT 33, BTL 22, BTLB
                    ' 16. Depth 61 moves here.
                    DiveRNT = 30
                    DiveBTL = 15
                    DiveBTLB = 10
                End If
                If ((DiveDepth > 65)) Then
                    ' Traced through group M, DiveBTLB reads 10 above 60 up to 65, 0 above 65 up
                    ' to 70, 6 above 70 up to 75, 0 above 75 up to 80, 2 above 80 up to 85, and 0
                    ' from above 85 on.
                    DiveRNT = 27
                    DiveBTL = 13
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 25
                    DiveBTL = 10
                    DiveBTLB = 6
                End If
                If ((DiveDepth > 75)) Then
                    DiveRNT = 23
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 80)) Then
                    DiveRNT = 22
                    DiveBTL = 5
                    DiveBTLB = 2
                End If
                If ((DiveDepth > 85)) Then
                    DiveRNT = 21
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 90)) Then
                    DiveRNT = 20
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 95)) Then
                    ' Depths above 95 up to 100 return RNT 18, BTL 2. Depths above 90 up to 95
                    ' return RNT 20, BTL 2, so DiveBTL stays at 2 across both rows while DiveRNT
                    ' changes.
                    DiveRNT = 18
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 100)) Then
                    DiveRNT = 16
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 100 with DiveRNT 16. Past 110 all three are 0.
                If ((DiveDepth > 110)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "N") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 73
                    DiveBTL = 132
                    DiveBTLB = 100
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 60
                    DiveBTL = 80
                    DiveBTLB = 64
                End If
                If ((DiveDepth > 40)) Then
                    DiveRNT = 49
                    DiveBTL = 51
                    DiveBTLB = 33
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 44
                    DiveBTL = 36
                    DiveBTLB = 26
                End If
                If ((DiveDepth > 50)) Then
                    ' Depths above 50 up to 55 in group N return RNT 39, BTL 26, BTLB 16.
                    DiveRNT = 39
                    DiveBTL = 26
                    DiveBTLB = 16
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 35
                    DiveBTL = 20
                    DiveBTLB = 14
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 31
                    DiveBTL = 14
                    DiveBTLB = 8
                End If
                If ((DiveDepth > 65)) Then
                    ' Group N's DiveBTLB is 8 above 60 up to 65, 0 above 65 up to 70, 4 above 70
                    ' up to 75, and 0 from above 75 on.
                    DiveRNT = 29
                    DiveBTL = 11
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 27
                    DiveBTL = 8
                    DiveBTLB = 4
                End If
                If ((DiveDepth > 75)) Then
                    DiveRNT = 25
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 80)) Then
                    DiveRNT = 23
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 85)) Then
                    DiveRNT = 22
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 90)) Then
                    ' Depths above 90 up to 95 return RNT 21, BTL 1. This is the last positive
                    ' DiveBTL in group N.
                    DiveRNT = 21
                    DiveBTL = 1
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 95)) Then
                    DiveRNT = 19
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 95 with DiveRNT 19. Past 100 all three are 0.
                If ((DiveDepth > 100)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "O") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 79
                    DiveBTL = 126
                    DiveBTLB = 92
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 64
                    DiveBTL = 78
                    DiveBTLB = 60
                End If
                If ((DiveDepth > 40)) Then
                    ' Depths above 40 up to 45 in group O return RNT 52, BTL 48, BTLB 31.
                    DiveRNT = 52
                    DiveBTL = 48
                    DiveBTLB = 31
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 47
                    DiveBTL = 33
                    DiveBTLB = 24
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 41
                    DiveBTL = 24
                    DiveBTLB = 14
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 37
                    DiveBTL = 18
                    DiveBTLB = 11
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 33
                    DiveBTL = 12
                    DiveBTLB = 6
                End If
                If ((DiveDepth > 65)) Then
                    ' Group O's DiveBTLB is 6 above 60 up to 65, 0 above 65 up to 70, 2 above 70
                    ' up to 75, and 0 from above 75 on.
                    DiveRNT = 31
                    DiveBTL = 9
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 29
                    DiveBTL = 6
                    DiveBTLB = 2
                End If
                If ((DiveDepth > 75)) Then
                    DiveRNT = 26
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 80)) Then
                    DiveRNT = 25
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 85)) Then
                    ' Depths above 85 up to 90 return RNT 23, BTL 2. Depths above 80 up to 85
                    ' return RNT 25, BTL 2, so DiveBTL holds at 2 across both rows.
                    DiveRNT = 23
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 90)) Then
                    DiveRNT = 22
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 95)) Then
                    DiveRNT = 20
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 90, with DiveRNT 22 then 20. Past 100 all three are
                ' 0.
                If ((DiveDepth > 100)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "P") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    ' Group P returns RNT 85, BTL 120, BTLB 92 for depths 0 to 35. Group O opens
                    ' with the same DiveBTLB.
                    DiveRNT = 85
                    DiveBTL = 120
                    DiveBTLB = 92
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 69
                    DiveBTL = 71
                    DiveBTLB = 55
                End If
                If ((DiveDepth > 40)) Then
                    DiveRNT = 56
                    DiveBTL = 44
                    DiveBTLB = 26
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 50
                    DiveBTL = 30
                    DiveBTLB = 21
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 44
                    DiveBTL = 21
                    DiveBTLB = 12
                End If
                If ((DiveDepth > 55)) Then
                    ' Group P's DiveBTLB is 12 above 50 up to 55, 0 above 55 up to 60, 4 above 60
                    ' up to 65, and 0 from above 65 on.
                    DiveRNT = 39
                    DiveBTL = 16
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 35
                    DiveBTL = 10
                    DiveBTLB = 4
                End If
                If ((DiveDepth > 65)) Then
                    DiveRNT = 33
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 31
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 75)) Then
                    DiveRNT = 28
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 80)) Then
                    ' Depths above 80 up to 85 return RNT 26, BTL 1. This is the last positive
                    ' DiveBTL in group P.
                    DiveRNT = 26
                    DiveBTL = 1
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 85)) Then
                    DiveRNT = 24
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 85 with DiveRNT 24. Past 90 all three are 0.
                If ((DiveDepth > 90)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "Q") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 92
                    DiveBTL = 113
                    DiveBTLB = 85
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 74
                    DiveBTL = 66
                    DiveBTLB = 51
                End If
                If ((DiveDepth > 40)) Then
                    ' Depths above 40 up to 45 in group Q return RNT 60, BTL 40, BTLB 23.
                    DiveRNT = 60
                    DiveBTL = 40
                    DiveBTLB = 23
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 53
                    DiveBTL = 27
                    DiveBTLB = 19
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 46
                    DiveBTL = 19
                    DiveBTLB = 9
                End If
                If ((DiveDepth > 55)) Then
                    ' Group Q's DiveBTLB is 9 above 50 up to 55, 0 above 55 up to 60, 2 above 60
                    ' up to 65, and 0 from above 65 on.
                    DiveRNT = 42
                    DiveBTL = 13
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 37
                    DiveBTL = 8
                    DiveBTLB = 2
                End If
                If ((DiveDepth > 65)) Then
                    DiveRNT = 34
                    DiveBTL = 6
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 70)) Then
                    ' Depths above 70 up to 75 return RNT 32, BTL 3. This is the last positive
                    ' DiveBTL in group Q.
                    DiveRNT = 32
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 75)) Then
                    DiveRNT = 29
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 80)) Then
                    DiveRNT = 27
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 85)) Then
                    DiveRNT = 25
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 75, while DiveRNT runs 29, 27, 25 up to 90. Past 90
                ' all three are 0.
                If ((DiveDepth > 90)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "R") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 100
                    DiveBTL = 105
                    DiveBTLB = 79
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 79
                    DiveBTL = 61
                    DiveBTLB = 48
                End If
                If ((DiveDepth > 40)) Then
                    ' Depths above 40 up to 45 in group R return RNT 64, BTL 36, BTLB 20.
                    DiveRNT = 64
                    DiveBTL = 36
                    DiveBTLB = 20
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 57
                    DiveBTL = 23
                    DiveBTLB = 13
                End If
                If ((DiveDepth > 50)) Then
                    ' Depths above 50 up to 55 return RNT 49, BTL 16, BTLB 7. This is group R's
                    ' last nonzero DiveBTLB, since every deeper row writes 0.
                    DiveRNT = 49
                    DiveBTL = 16
                    DiveBTLB = 7
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 44
                    DiveBTL = 11
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 39
                    DiveBTL = 6
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 65)) Then
                    DiveRNT = 36
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 70)) Then
                    ' Depths above 70 up to 75 return RNT 34, BTL 1. This is the last positive
                    ' DiveBTL in group R.
                    DiveRNT = 34
                    DiveBTL = 1
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 75)) Then
                    DiveRNT = 30
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 75 with DiveRNT 30. Past 80 all three are 0.
                If ((DiveDepth > 80)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "S") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 108
                    DiveBTL = 97
                    DiveBTLB = 73
                End If
                If ((DiveDepth > 35)) Then
                    ' Depths above 35 up to 40 in group S return RNT 85, BTL 55, BTLB 40.
                    DiveRNT = 85
                    DiveBTL = 55
                    DiveBTLB = 40
                End If
                If ((DiveDepth > 40)) Then
                    DiveRNT = 68
                    DiveBTL = 32
                    DiveBTLB = 15
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 60
                    DiveBTL = 20
                    DiveBTLB = 7
                End If
                If ((DiveDepth > 50)) Then
                    ' Depths above 50 up to 55 return RNT 52, BTL 13, BTLB 4. This is group S's
                    ' last nonzero DiveBTLB.
                    DiveRNT = 52
                    DiveBTL = 13
                    DiveBTLB = 4
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 47
                    DiveBTL = 8
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 41
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 65)) Then
                    ' Depths above 65 up to 70 return RNT 38, BTL 2. This is the last positive
                    ' DiveBTL in group S.
                    DiveRNT = 38
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 70)) Then
                    DiveRNT = 35
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 70 with DiveRNT 35. Past 75 all three are 0.
                If ((DiveDepth > 75)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "T") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 117
                    DiveBTL = 88
                    DiveBTLB = 67
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 91
                    DiveBTL = 49
                    DiveBTLB = 37
                End If
                If ((DiveDepth > 40)) Then
                    ' Depths above 40 up to 45 return RNT 72, BTL 28, BTLB 12. This is group T's
                    ' last nonzero DiveBTLB.
                    DiveRNT = 72
                    DiveBTL = 28
                    DiveBTLB = 12
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 63
                    DiveBTL = 17
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 55
                    DiveBTL = 10
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 49
                    DiveBTL = 6
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 60)) Then
                    ' Depths above 60 up to 65 return RNT 43, BTL 2. This is the last positive
                    ' DiveBTL in group T.
                    DiveRNT = 43
                    DiveBTL = 2
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 65)) Then
                    DiveRNT = 40
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 65 with DiveRNT 40. Past 70 all three are 0.
                If ((DiveDepth > 70)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "U") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 127
                    DiveBTL = 78
                    DiveBTLB = 57
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 97
                    DiveBTL = 43
                    DiveBTLB = 31
                End If
                If ((DiveDepth > 40)) Then
                    ' Depths above 40 up to 45 return RNT 77, BTL 23, BTLB 7. This is group U's
                    ' last nonzero DiveBTLB.
                    DiveRNT = 77
                    DiveBTL = 23
                    DiveBTLB = 7
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 67
                    DiveBTL = 13
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 58
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 55)) Then
                    ' Depths above 55 up to 60 return RNT 52, BTL 3. This is the last positive
                    ' DiveBTL in group U.
                    DiveRNT = 52
                    DiveBTL = 3
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 60)) Then
                    DiveRNT = 45
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 60 with DiveRNT 45. Past 65 all three are 0.
                If ((DiveDepth > 65)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "V") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    ' Group V returns RNT 139, BTL 68, BTLB 52 for depths 0 to 35.
                    DiveRNT = 139
                    DiveBTL = 68
                    DiveBTLB = 52
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 104
                    DiveBTL = 36
                    DiveBTLB = 25
                End If
                If ((DiveDepth > 40)) Then
                    ' Depths above 40 up to 45 return RNT 82, BTL 18, BTLB 2. This is group V's
                    ' last nonzero DiveBTLB.
                    DiveRNT = 82
                    DiveBTL = 18
                    DiveBTLB = 2
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 71
                    DiveBTL = 9
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 61
                    DiveBTL = 4
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 54
                    DiveBTL = 1
                    DiveBTLB = 0
                End If
                ' DiveBTL stays positive right up to this cutoff: 1 for depths from just over 55
                ' up to 60. Past 60 all three are 0.
                If ((DiveDepth > 60)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "W") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    DiveRNT = 152
                    DiveBTL = 53
                    DiveBTLB = 40
                End If
                If ((DiveDepth > 35)) Then
                    ' Depths above 35 up to 40 return RNT 111, BTL 29, BTLB 16. This is group W's
                    ' last nonzero DiveBTLB, since every row from above 40 writes 0.
                    DiveRNT = 111
                    DiveBTL = 29
                    DiveBTLB = 16
                End If
                If ((DiveDepth > 40)) Then
                    DiveRNT = 87
                    DiveBTL = 13
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 45)) Then
                    ' Depths above 45 up to 50 return RNT 75, BTL 5. This is the last positive
                    ' DiveBTL in group W, which shares group V's cutoff of 60.
                    DiveRNT = 75
                    DiveBTL = 5
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 50)) Then
                    DiveRNT = 65
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 55)) Then
                    DiveRNT = 55
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 50, with DiveRNT 65 then 55. Past 60 all three are
                ' 0.
                If ((DiveDepth > 60)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "X") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    ' Group X's opening row, for depths 0 to 35, is its only row with a nonzero
                    ' DiveBTLB, at 25, and it returns RNT 168 and BTL 37.
                    DiveRNT = 168
                    DiveBTL = 37
                    DiveBTLB = 25
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 120
                    DiveBTL = 20
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 40)) Then
                    ' Depths above 40 up to 45 return RNT 93, BTL 7. This is the last positive
                    ' DiveBTL in group X.
                    DiveRNT = 93
                    DiveBTL = 7
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 45)) Then
                    DiveRNT = 80
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 45 with DiveRNT 80. Past 50 all three are 0.
                If ((DiveDepth > 50)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "Y") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    ' DiveBTLB is 0 in every row of group Y, so only DiveRNT and DiveBTL vary with
                    ' depth here.
                    DiveRNT = 188
                    DiveBTL = 17
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 35)) Then
                    ' Depths above 35 up to 40 return RNT 129, BTL 11. This is the last positive
                    ' DiveBTL in group Y.
                    DiveRNT = 129
                    DiveBTL = 11
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 40)) Then
                    DiveRNT = 100
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' DiveBTL is 0 from just over 40 with DiveRNT 100. Past 45 all three are 0.
                If ((DiveDepth > 45)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            ElseIf (Dive2StartPG = "Z") Then
                'Depth Range 0-130 FSW (Square Profile)
                If ((DiveDepth >= 0)) Then
                    ' Both limits are 0 at every depth in group Z. Only DiveRNT varies: 205 up to
                    ' 35 and 140 up to 40.
                    DiveRNT = 205
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                If ((DiveDepth > 35)) Then
                    DiveRNT = 140
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
                ' Past 40 all three outputs are 0, the shallowest cutoff in the FSW table.
                If ((DiveDepth > 40)) Then
                    DiveRNT = 0
                    DiveBTL = 0
                    DiveBTLB = 0
                End If
            Else 'No Table Values available - pressure group is not a possible entry
                ' As in the metric table, an unmatched Dive2StartPG returns without writing any
                ' output, so earlier values stay in place.
                Return
            End If
        End If
    End Sub
#End Region

End Module
