Option Strict Off
Option Explicit On

Partial Module Calcs
	
	'**************************************************************
	'* Name:  CalcDivePG   
	'*                                                                                     
	'* Action: Calculates the Pressure Group, Stop Time and Warning Level
	'*         of the DiveDepth and DiveBT entered into the program.  This
	'*         subroutine loads the variables DivePG, DiveStop and DiveWarning.
	'*                                                                                      
	'**************************************************************
	Public Sub CalcDivePG()
		' Every exit path sets only some of the three outputs, so this reset supplies the rest.
		' Without it, a plain lettered result would keep the stop time and warning from the
		' previous call. It also makes a non-positive depth return an empty group, stop 0 and
		' warning 0.
		DivePG = ""
		DiveStop = 0
		DiveWarning = 0
		
		
		' IsMetric picks which table is read. DiveDepth is compared against metre rows when it is
		' set and against foot rows when it is not. DiveBT uses the same minute thresholds either
		' way.
		If IsMetric Then
			' A depth of zero or less leaves all three outputs at their reset values. The imperial
			' branch repeats this test because the two tables are separate.
			If DiveDepth <= 0 Then Exit Sub 'Do not bother with unmanned pressure
			
			' Each depth test is an inclusive upper bound, and the first row whose bound is not
			' exceeded is used. A depth between two rows therefore takes the deeper row. For
			' example, 11 m reads the 12 m row and 19 m reads the 20 m row. The rows must stay in
			' ascending depth order, or a shallow dive would fall into a deeper row.
			If DiveDepth <= 10 Then
				' 10 m row. Times up to 145 give lettered groups with no stop. 146 to 178 gives
				' stop 3 with warning 1, and 179 to 219 gives stop 3 with warning 2. 220 to 224
				' gives stop 8 with warning 3, and anything longer gives stop 15 with warning 4.
				' Within every row the first threshold DiveBT does not exceed wins, so the
				' thresholds must rise from test to test. A zero or negative DiveBT passes the
				' first test and gets group A.
				If DiveBT <= 10 Then
					DivePG = "A" 'Pressure Group
					' Each match must leave at once. The tests only check an upper bound, so
					' without the exit a short time would also pass every later test and end on
					' the longest-time result.
					Exit Sub
				End If
				
				If DiveBT <= 20 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 26 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 30 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 34 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 37 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 41 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 45 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 50 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 54 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 59 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 64 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 70 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 75 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 82 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 88 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 95 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 104 Then
					DivePG = "R" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 112 Then
					DivePG = "S" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 122 Then
					DivePG = "T" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 133 Then
					DivePG = "U" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 145 Then
					DivePG = "V" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 160 Then
					DivePG = "W" 'Pressure Group
					' W and X carry the stop with warning 1. Y and Z below carry it with warning
					' 2. Groups A to V earlier in this row keep stop 0 and warning 0 from the
					' reset.
					DiveStop = 3
					DiveWarning = 1
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 178 Then
					DivePG = "X" 'Pressure Group
					DiveStop = 3
					DiveWarning = 1
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 199 Then
					DivePG = "Y" 'Pressure Group
					DiveStop = 3
					DiveWarning = 2
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 219 Then
					DivePG = "Z" 'Pressure Group
					DiveStop = 3
					DiveWarning = 2
					Exit Sub 'Stop Time
				End If
				
				' The band covering 5 minutes past the last lettered time clears the group and
				' gives stop 8. Every row with a stop-8 band makes it exactly 5 minutes wide,
				' measured from that row's last lettered threshold.
				If DiveBT <= 224 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				' There is no upper cap on bottom time. Any time past the stop-8 band lands here
				' with stop 15 and warning 4.
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 12 Then 
				
				' 12 m row. Times up to 108 give lettered groups with no stop. 109 to 125 gives
				' stop 3 with warning 1, and 126 to 147 gives stop 3 with warning 2. 148 to 152
				' gives stop 8 with warning 3, and anything longer gives stop 15 with warning 4.
				If DiveBT <= 9 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 17 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 23 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 26 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 29 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 32 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 35 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 38 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 42 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 45 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 49 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 53 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 57 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 62 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 66 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 71 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 76 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 82 Then
					DivePG = "R" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 88 Then
					DivePG = "S" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 94 Then
					DivePG = "T" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 101 Then
					DivePG = "U" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 108 Then
					DivePG = "V" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 116 Then
					DivePG = "W" 'Pressure Group
					DiveStop = 3
					DiveWarning = 1
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 125 Then
					DivePG = "X" 'Pressure Group
					DiveStop = 3
					DiveWarning = 1
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 134 Then
					DivePG = "Y" 'Pressure Group
					DiveStop = 3
					DiveWarning = 2
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 147 Then
					DivePG = "Z" 'Pressure Group
					DiveStop = 3
					DiveWarning = 2
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 152 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 14 Then 
				
				' 14 m row. Times up to 77 give lettered groups with no stop. 78 to 82 gives group
				' V with stop 3 but warning 0. 83 to 92 gives stop 3 with warning 1, and 93 to 98
				' gives group Y with stop 3 and warning 2. 99 to 103 gives stop 8 with warning 3,
				' and anything longer gives stop 15 with warning 4.
				If DiveBT <= 8 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 19 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 22 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 24 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 27 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 29 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 32 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 35 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 37 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 40 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 43 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 47 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 50 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 53 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 57 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 61 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 64 Then
					DivePG = "R" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 68 Then
					DivePG = "S" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 73 Then
					DivePG = "T" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 77 Then
					DivePG = "U" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 82 Then
					DivePG = "V" 'Pressure Group
					' Only the stop is set here, so DiveWarning keeps the 0 from the reset even
					' though a stop is required.
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 87 Then
					DivePG = "W" 'Pressure Group
					DiveStop = 3
					DiveWarning = 1
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 92 Then
					DivePG = "X" 'Pressure Group
					DiveStop = 3
					DiveWarning = 1
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 98 Then
					DivePG = "Y" 'Pressure Group
					DiveStop = 3
					DiveWarning = 2
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 103 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 16 Then 
				
				' 16 m row. Times up to 60 give lettered groups with no stop. 61 to 67 gives stop
				' 3 with warning 0, and 68 to 72 gives stop 3 with warning 1. 73 to 77 gives stop
				' 8 with warning 3, and anything longer gives stop 15 with warning 4. Example: 16
				' m for 62 minutes passes 60 and stops at 63, giving U with stop 3 and warning 0.
				If DiveBT <= 7 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 17 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 19 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 21 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 23 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 25 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 27 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 29 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 32 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 34 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 37 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 39 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 42 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 45 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 48 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 50 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 53 Then
					DivePG = "R" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 56 Then
					DivePG = "S" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 60 Then
					DivePG = "T" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 63 Then
					DivePG = "U" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 67 Then
					DivePG = "V" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 70 Then
					DivePG = "W" 'Pressure Group
					DiveStop = 3
					DiveWarning = 1
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 72 Then
					DivePG = "X" 'Pressure Group
					DiveStop = 3
					DiveWarning = 1
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 77 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 18 Then 
				
				' 18 m row. Times up to 48 give lettered groups with no stop. 49 to 55 gives stop
				' 3 with warning 0, and 56 gives group W with stop 3 and warning 1. 57 to 61 gives
				' stop 8 with warning 3, and anything longer gives stop 15 with warning 4.
				' Example: 17 m for 40 minutes uses this row, passes 39 and stops at 41, giving P
				' with no stop.
				If DiveBT <= 6 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 11 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 16 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 18 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 20 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 22 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 24 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 26 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 28 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 30 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 32 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 34 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 36 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 39 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 41 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 43 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 46 Then
					DivePG = "R" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 48 Then
					DivePG = "S" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 51 Then
					DivePG = "T" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 53 Then
					DivePG = "U" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 55 Then
					DivePG = "V" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 56 Then
					DivePG = "W" 'Pressure Group
					DiveStop = 3
					DiveWarning = 1
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 61 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 20 Then 
				
				' 20 m row. Times up to 38 give lettered groups with no stop. 39 to 45 gives stop
				' 3, and no time in this row sets warning 1 or 2. 46 to 50 gives stop 8 with
				' warning 3, and anything longer gives stop 15 with warning 4.
				If DiveBT <= 6 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 10 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 16 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 18 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 20 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 21 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 23 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 25 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 26 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 28 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 30 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 32 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 34 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 36 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 38 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 40 Then
					DivePG = "R" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 42 Then
					DivePG = "S" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 44 Then
					DivePG = "T" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 45 Then
					DivePG = "U" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 50 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 22 Then 
				
				' 22 m row. Times up to 30 give lettered groups with no stop. 31 to 37 gives stop
				' 3 with warning 0. 38 to 42 gives stop 8 with warning 3, and anything longer
				' gives stop 15 with warning 4.
				If DiveBT <= 5 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 9 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 12 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 16 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 18 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 19 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 21 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 22 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 24 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 25 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 27 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 29 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 30 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 32 Then
					DivePG = "P" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 34 Then
					DivePG = "Q" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 36 Then
					DivePG = "R" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 37 Then
					DivePG = "S" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 42 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 24 Then 
				
				' 24 m row. Times up to 31 give lettered groups with no stop. Any longer time
				' gives "+" and sets neither a stop nor a warning, so both stay 0.
				If DiveBT <= 4 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 7 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 10 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 12 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 14 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 17 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 18 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 20 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 21 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 23 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 24 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 26 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 27 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 29 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 31 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 36 Then
					' Both this branch and the one after it assign "+". Every time past the last
					' lettered threshold of this row therefore yields "+", whether it is within 5
					' minutes or beyond. The same holds in every row that uses "+".
					DivePG = "+" 'Pressure Group Code
					Exit Sub
				End If
				
				DivePG = "+" 'Pressure Group Code
				Exit Sub
				
			ElseIf DiveDepth <= 25 Then 
				
				' 25 m row. Times up to 23 give lettered groups with no stop. 24 to 29 gives stop
				' 3 with warning 0. 30 to 34 gives stop 8 with warning 3, and anything longer
				' gives stop 15 with warning 4. Depths above 24 m and up to 25 m use this row.
				If DiveBT <= 4 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 8 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 10 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 11 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 14 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 17 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 18 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 19 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 21 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 22 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 23 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 25 Then
					DivePG = "N" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 26 Then
					DivePG = "O" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 28 Then
					DivePG = "P" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 29 Then
					DivePG = "Q" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 34 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 26 Then 
				
				' 26 m row. Times up to 27 give lettered groups with no stop. Any longer time
				' gives "+" with stop 0 and warning 0.
				If DiveBT <= 4 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 7 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 10 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 11 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 12 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 16 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 17 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 18 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 20 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 21 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 22 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 24 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 25 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 27 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 32 Then
					DivePG = "+" 'Pressure Group Code
					Exit Sub
				End If
				
				DivePG = "+" 'Pressure Group Code
				Exit Sub
				
			ElseIf DiveDepth <= 28 Then 
				
				' 28 m row. Times up to 23 give lettered groups with no stop. Any longer time
				' gives "+" with stop 0 and warning 0.
				If DiveBT <= 4 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 7 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 9 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 10 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 11 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 12 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 14 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 16 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 17 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 18 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 19 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 20 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 22 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 23 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 28 Then
					DivePG = "+" 'Pressure Group Code
					Exit Sub
				End If
				
				DivePG = "+" 'Pressure Group Code
				Exit Sub
				
			ElseIf DiveDepth <= 30 Then 
				
				' 30 m row. Every lettered group here, from the first minute up to 20, carries
				' stop 3 with warning 0. 21 to 25 gives stop 8 with warning 3, and anything longer
				' gives stop 15 with warning 4.
				If DiveBT <= 3 Then
					DivePG = "A" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 6 Then
					DivePG = "B" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 8 Then
					DivePG = "C" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 9 Then
					DivePG = "D" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 10 Then
					DivePG = "E" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 11 Then
					DivePG = "F" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 12 Then
					DivePG = "G" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "H" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 14 Then
					DivePG = "I" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "J" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 16 Then
					DivePG = "K" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 17 Then
					DivePG = "L" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 19 Then
					DivePG = "M" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 20 Then
					DivePG = "N" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 25 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 32 Then 
				
				' 32 m row. Times up to 17 give lettered groups with no stop. Any longer time
				' gives "+" with stop 0 and warning 0.
				If DiveBT <= 4 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 6 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 8 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 9 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 10 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 11 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 12 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 14 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 16 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 17 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 22 Then
					DivePG = "+" 'Pressure Group Code
					Exit Sub
				End If
				
				DivePG = "+" 'Pressure Group Code
				Exit Sub
				
			ElseIf DiveDepth <= 34 Then 
				
				' 34 m row. Times up to 15 give lettered groups with no stop. Any longer time
				' gives "+" with stop 0 and warning 0.
				If DiveBT <= 4 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 6 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 8 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 9 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 10 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 11 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 12 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 14 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 20 Then
					DivePG = "+" 'Pressure Group Code
					Exit Sub
				End If
				
				DivePG = "+" 'Pressure Group Code
				Exit Sub
				
			ElseIf DiveDepth <= 35 Then 
				
				' 35 m row. Every lettered group, for times up to 14, carries stop 3 with warning
				' 0. 15 to 19 gives stop 8 with warning 3, and anything longer gives stop 15 with
				' warning 4.
				If DiveBT <= 3 Then
					DivePG = "A" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 5 Then
					DivePG = "B" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 7 Then
					DivePG = "C" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 8 Then
					DivePG = "D" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 9 Then
					DivePG = "F" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 10 Then
					DivePG = "G" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 11 Then
					DivePG = "H" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 12 Then
					DivePG = "I" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "J" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 14 Then
					DivePG = "K" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 19 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 36 Then 
				
				' 36 m row. Times up to 13 give lettered groups with no stop. Any longer time
				' gives "+" with stop 0 and warning 0.
				If DiveBT <= 4 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 6 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 7 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 8 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 9 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 10 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 11 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 12 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 18 Then
					DivePG = "+" 'Pressure Group Code
					Exit Sub
				End If
				
				DivePG = "+" 'Pressure Group Code
				Exit Sub
				
			ElseIf DiveDepth <= 38 Then 
				
				' 38 m row. Times up to 11 give lettered groups with no stop. Any longer time
				' gives "+" with stop 0 and warning 0.
				If DiveBT <= 4 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 6 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 7 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 8 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 9 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 10 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 11 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 16 Then
					DivePG = "+" 'Pressure Group Code
					Exit Sub
				End If
				
				DivePG = "+" 'Pressure Group Code
				Exit Sub
				
			ElseIf DiveDepth <= 40 Then 
				
				' 40 m row. The shortest times start at group B, not A, and every lettered group
				' up to 9 minutes carries stop 3. 10 to 14 gives stop 8 with warning 3, and
				' anything longer gives stop 15 with warning 4.
				If DiveBT <= 5 Then
					DivePG = "B" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 6 Then
					DivePG = "C" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 7 Then
					DivePG = "E" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 8 Then
					DivePG = "F" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 9 Then
					DivePG = "G" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 14 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			Else
				
				' This row has no depth bound, so every metric depth past 40 uses it. Times up to
				' 8 give lettered groups starting at B, each with stop 3. 9 to 13 gives stop 8
				' with warning 3, and anything longer gives stop 15 with warning 4.
				If DiveBT <= 4 Then
					DivePG = "B" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 6 Then
					DivePG = "D" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 7 Then
					DivePG = "E" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 8 Then
					DivePG = "F" 'Pressure Group
					DiveStop = 3
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			End If
		Else
			' A depth of zero or less leaves the reset values, exactly as in the metric branch.
			If DiveDepth <= 0 Then Exit Sub 'Do not bother with unmanned pressure
			
			' Imperial rows use the same inclusive bounds, so a depth between rows takes the
			' deeper row; 36 ft, for example, reads the 40 ft row.
			If DiveDepth <= 35 Then
				' 35 ft row. Times up to 139 give lettered groups with no stop. 140 to 205 gives
				' stop 3. 206 to 210 gives stop 8 with warning 3, and anything longer gives stop
				' 15 with warning 4. A zero or negative DiveBT gets group A, as in the metric
				' rows.
				If DiveBT <= 10 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 19 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 25 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 29 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 32 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 36 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 40 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 44 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 48 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 52 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 57 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 62 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 67 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 73 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 79 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 85 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 92 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 100 Then
					DivePG = "R" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 108 Then
					DivePG = "S" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 117 Then
					DivePG = "T" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 127 Then
					DivePG = "U" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 139 Then
					DivePG = "V" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 152 Then
					DivePG = "W" 'Pressure Group
					' In the imperial rows a lettered group with a stop sets no warning, so
					' DiveWarning stays 0 here. In the metric rows, W to Z set warning 1 or 2
					' instead.
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 168 Then
					DivePG = "X" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 188 Then
					DivePG = "Y" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 205 Then
					DivePG = "Z" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 210 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 40 Then 
				' 40 ft row. Times up to 104 give lettered groups with no stop. 105 to 140 gives
				' stop 3 with warning 0. 141 to 145 gives stop 8 with warning 3, and anything
				' longer gives stop 15 with warning 4.
				If DiveBT <= 9 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 16 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 22 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 25 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 27 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 31 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 34 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 37 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 40 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 44 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 48 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 51 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 55 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 60 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 64 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 69 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 74 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 79 Then
					DivePG = "R" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 85 Then
					DivePG = "S" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 91 Then
					DivePG = "T" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 97 Then
					DivePG = "U" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 104 Then
					DivePG = "V" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 111 Then
					DivePG = "W" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 120 Then
					DivePG = "X" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 129 Then
					DivePG = "Y" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 140 Then
					DivePG = "Z" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				' DiveStop gets 8 before the test, so the 141 to 145 branch keeps that value. The
				' longer-time path after it overwrites the 8 with 15.
				DiveStop = 8
				If DiveBT <= 145 Then
					DivePG = "" 'Pressure Group
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = "" 'Pressure Group
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 45 Then 
				' 45 ft row. Times up to 100 give lettered groups with no stop. Any longer time
				' gives "+" with stop 0 and warning 0.
				If DiveBT <= 9 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 19 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 21 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 24 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 26 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 29 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 32 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 34 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 37 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 40 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 43 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 46 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 49 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 52 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 56 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 60 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 64 Then
					DivePG = "R" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 68 Then
					DivePG = "S" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 72 Then
					DivePG = "T" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 77 Then
					DivePG = "U" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 82 Then
					DivePG = "V" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 87 Then
					DivePG = "W" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 93 Then
					DivePG = "X" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 100 Then
					DivePG = "Y" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 105 Then
					DivePG = "+" 'Pressure Group Code
					Exit Sub
				End If
				
				DivePG = "+" 'Pressure Group Code
				Exit Sub
				
			ElseIf DiveDepth <= 50 Then 
				' 50 ft row. Times up to 63 give lettered groups with no stop. 64 to 80 gives stop
				' 3 with warning 0. 81 to 85 gives stop 8 with warning 3, and anything longer
				' gives stop 15 with warning 4.
				If DiveBT <= 7 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 17 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 19 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 21 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 24 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 26 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 28 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 31 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 33 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 36 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 39 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 41 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 44 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 47 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 50 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 53 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 57 Then
					DivePG = "R" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 60 Then
					DivePG = "S" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 63 Then
					DivePG = "T" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 67 Then
					DivePG = "U" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 71 Then
					DivePG = "V" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 75 Then
					DivePG = "W" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 80 Then
					DivePG = "X" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 85 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 55 Then 
				' 55 ft row. Times up to 65 give lettered groups with no stop. Any longer time
				' gives "+" with stop 0 and warning 0.
				If DiveBT <= 7 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 12 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 16 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 18 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 20 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 22 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 24 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 26 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 28 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 30 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 32 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 34 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 37 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 39 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 41 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 44 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 46 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 49 Then
					DivePG = "R" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 52 Then
					DivePG = "S" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 55 Then
					DivePG = "T" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 58 Then
					DivePG = "U" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 61 Then
					DivePG = "V" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 65 Then
					DivePG = "W" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 70 Then
					DivePG = "+" 'Pressure Group Code
					Exit Sub
				End If
				
				DivePG = "+" 'Pressure Group Code
				Exit Sub
				
			ElseIf DiveDepth <= 60 Then 
				' 60 ft row. Times up to 47 give lettered groups with no stop. 48 to 55 gives stop
				' 3 with warning 0. 56 to 60 gives stop 8 with warning 3, and anything longer
				' gives stop 15 with warning 4. Example: 58 ft for 50 minutes uses this row,
				' passes 49 and stops at 52, giving U with stop 3.
				If DiveBT <= 6 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 11 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 14 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 16 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 17 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 19 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 21 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 23 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 25 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 27 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 29 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 31 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 33 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 35 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 37 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 39 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 42 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 44 Then
					DivePG = "R" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 47 Then
					DivePG = "S" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 49 Then
					DivePG = "T" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 52 Then
					DivePG = "U" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 54 Then
					DivePG = "V" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 55 Then
					DivePG = "W" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 60 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 65 Then 
				' 65 ft row. Times up to 45 give lettered groups with no stop. Any longer time
				' gives "+" with stop 0 and warning 0.
				If DiveBT <= 6 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 10 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 14 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 16 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 18 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 19 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 21 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 23 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 24 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 26 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 28 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 30 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 31 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 33 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 35 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 37 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 39 Then
					DivePG = "R" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 41 Then
					DivePG = "S" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 43 Then
					DivePG = "T" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 45 Then
					DivePG = "U" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 50 Then
					DivePG = "+" 'Pressure Group Code
					Exit Sub
				End If
				
				DivePG = "+" 'Pressure Group Code
				Exit Sub
				
			ElseIf DiveDepth <= 70 Then 
				' 70 ft row. Times up to 33 give lettered groups with no stop. 34 to 40 gives stop
				' 3 with warning 0. 41 to 45 gives stop 8 with warning 3, and anything longer
				' gives stop 15 with warning 4.
				If DiveBT <= 5 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 9 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 12 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 16 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 18 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 19 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 21 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 22 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 24 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 26 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 27 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 29 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 31 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 33 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 35 Then
					DivePG = "Q" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 36 Then
					DivePG = "R" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 38 Then
					DivePG = "S" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 40 Then
					DivePG = "T" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 45 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 75 Then 
				' 75 ft row. Times up to 35 give lettered groups with no stop. Any longer time
				' gives "+" with stop 0 and warning 0.
				If DiveBT <= 5 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 9 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 11 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 12 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 14 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 17 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 18 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 20 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 21 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 23 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 24 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 25 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 27 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 29 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 31 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 32 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 34 Then
					DivePG = "R" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 35 Then
					DivePG = "S" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 40 Then
					DivePG = "+" 'Pressure Group Code
					Exit Sub
				End If
				
				DivePG = "+" 'Pressure Group Code
				Exit Sub
				
			ElseIf DiveDepth <= 80 Then 
				' 80 ft row. Times up to 38 give lettered groups with no stop. 39 to 45 gives stop
				' 3 with warning 0. 46 to 50 gives stop 8 with warning 3, and anything longer
				' gives stop 15 with warning 4.
				If DiveBT <= 4 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 8 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 10 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 11 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 14 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 16 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 18 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 20 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 21 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 23 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 25 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 26 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 28 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 30 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 32 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 34 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 36 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 38 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 40 Then
					DivePG = "R" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 42 Then
					DivePG = "S" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 44 Then
					DivePG = "T" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 45 Then
					DivePG = "U" 'Pressure Group
					DiveStop = 3 'Stop Time
					Exit Sub
				End If
				
				If DiveBT <= 50 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 85 Then 
				' 85 ft row. Times up to 27 give lettered groups with no stop. Any longer time
				' gives "+" with stop 0 and warning 0.
				If DiveBT <= 4 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 8 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 10 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 11 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 12 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 14 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 17 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 18 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 19 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 21 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 22 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 23 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 25 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 26 Then
					DivePG = "P" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 27 Then
					DivePG = "Q" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 32 Then
					DivePG = "+" 'Pressure Group Code
					Exit Sub
				End If
				
				DivePG = "+" 'Pressure Group Code
				Exit Sub
				
			ElseIf DiveDepth <= 90 Then 
				' 90 ft row. Times up to 21 give lettered groups with no stop. 22 to 25 gives stop
				' 3 with warning 0. 26 to 30 gives stop 8 with warning 3, and anything longer
				' gives stop 15 with warning 4.
				If DiveBT <= 4 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 7 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 9 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 10 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 11 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 12 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 16 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 17 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 18 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 19 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 21 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 22 Then
					DivePG = "N" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 23 Then
					DivePG = "O" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 24 Then
					DivePG = "P" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 25 Then
					DivePG = "Q" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 30 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 95 Then 
				' 95 ft row. Times up to 22 give lettered groups with no stop. Any longer time
				' gives "+" with stop 0 and warning 0.
				If DiveBT <= 4 Then
					DivePG = "A" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 7 Then
					DivePG = "B" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 9 Then
					DivePG = "C" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 10 Then
					DivePG = "D" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 11 Then
					DivePG = "E" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 12 Then
					DivePG = "F" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 13 Then
					DivePG = "G" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 14 Then
					DivePG = "H" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 15 Then
					DivePG = "I" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 16 Then
					DivePG = "J" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 17 Then
					DivePG = "K" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 18 Then
					DivePG = "L" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 20 Then
					DivePG = "M" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 21 Then
					DivePG = "N" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 22 Then
					DivePG = "O" 'Pressure Group
					Exit Sub
				End If
				
				If DiveBT <= 27 Then
					DivePG = "+" 'Pressure Group Code
					Exit Sub
				End If
				
				DivePG = "+" 'Pressure Group Code
				Exit Sub
				
			ElseIf DiveDepth <= 100 Then 
				' 100 ft row. Every lettered group, for times up to 20, carries stop 3 with
				' warning 0. 21 to 25 gives stop 8 with warning 3, and anything longer gives stop
				' 15 with warning 4.
				If DiveBT <= 3 Then
					DivePG = "A" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 6 Then
					DivePG = "B" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 8 Then
					DivePG = "C" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 9 Then
					DivePG = "D" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 10 Then
					DivePG = "E" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 11 Then
					DivePG = "F" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 12 Then
					DivePG = "G" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 13 Then
					DivePG = "H" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 14 Then
					DivePG = "I" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 15 Then
					DivePG = "J" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 16 Then
					DivePG = "K" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 17 Then
					DivePG = "L" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 18 Then
					DivePG = "M" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 19 Then
					DivePG = "N" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 20 Then
					DivePG = "O" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 25 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 110 Then 
				' 110 ft row. Every lettered group, for times up to 16, carries stop 3. 17 to 21
				' gives stop 8 with warning 3, and anything longer gives stop 15 with warning 4.
				If DiveBT <= 3 Then
					DivePG = "A" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 6 Then
					DivePG = "B" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 7 Then
					DivePG = "C" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 8 Then
					DivePG = "D" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 9 Then
					DivePG = "E" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 10 Then
					DivePG = "F" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 11 Then
					DivePG = "G" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 12 Then
					DivePG = "H" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 13 Then
					DivePG = "I" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 14 Then
					DivePG = "K" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 15 Then
					DivePG = "L" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 16 Then
					DivePG = "M" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 21 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 120 Then 
				' 120 ft row. Every lettered group, for times up to 13, carries stop 3. 14 to 18
				' gives stop 8 with warning 3, and anything longer gives stop 15 with warning 4.
				If DiveBT <= 3 Then
					DivePG = "A" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 5 Then
					DivePG = "B" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 6 Then
					DivePG = "C" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 7 Then
					DivePG = "D" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 8 Then
					DivePG = "E" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 9 Then
					DivePG = "F" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 10 Then
					DivePG = "G" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 11 Then
					DivePG = "H" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 12 Then
					DivePG = "J" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 13 Then
					DivePG = "K" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 18 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			ElseIf DiveDepth <= 130 Then 
				' 130 ft row. Every lettered group, for times up to 10, carries stop 3. 11 to 15
				' gives stop 8 with warning 3, and anything longer gives stop 15 with warning 4.
				If DiveBT <= 3 Then
					DivePG = "A" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 5 Then
					DivePG = "B" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 6 Then
					DivePG = "C" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 7 Then
					DivePG = "D" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 8 Then
					DivePG = "F" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 9 Then
					DivePG = "G" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 10 Then
					DivePG = "H" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 15 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			Else
				' This row has no depth bound, so every imperial depth past 130 uses it. Times up
				' to 8 give lettered groups starting at B, each with stop 3. 9 to 13 gives stop 8
				' with warning 3, and anything longer gives stop 15 with warning 4.
				If DiveBT <= 4 Then
					DivePG = "B" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 5 Then
					DivePG = "C" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 6 Then
					DivePG = "D" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 7 Then
					DivePG = "E" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 8 Then
					DivePG = "F" 'Pressure Group
					DiveStop = 3
					Exit Sub 'Stop Time
				End If
				
				If DiveBT <= 13 Then
					DiveStop = 8
					DivePG = ""
					DiveWarning = 3 'Default to PGC Limits
					Exit Sub
				End If
				
				DiveStop = 15
				DivePG = ""
				DiveWarning = 4 'Default to Recreational Limits
				Exit Sub
				
			End If
		End If
	End Sub
End Module
