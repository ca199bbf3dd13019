#Region "Imports"

#End Region

Partial Module Calcs

#Region "Globals"

    ''' <summary>
    ''' Entered or stored UserName
    ''' </summary>
    ''' <remarks></remarks>
    Public DeviceOwnerName As String

    ''' <summary>
    ''' Entered or stored UserEmail
    ''' </summary>
    ''' <remarks></remarks>
    Public DeviceOwnerEMail As String

    ''' <summary>
    ''' Stored User Name used to generate SerialNumber
    ''' </summary>
    ''' <remarks></remarks>
    Public UserName As String

    ''' <summary>
    ''' Stored User E-Mail used to generate SerialNumber
    ''' </summary>
    ''' <remarks></remarks>
    Public EMail As String

    ''' <summary>
    ''' Stored User SerialNumber
    ''' </summary>
    ''' <remarks></remarks>
    Public SerialNumber As String

    ''' <summary>
    ''' Program Registration Status
    ''' </summary>
    ''' <remarks></remarks>
    Public Registered As Boolean

    ''' <summary>
    ''' Program is running in Metric or Imperial format
    ''' </summary>
    ''' <remarks></remarks>
    Public IsMetric As Boolean

    ''' <summary>
    ''' This baby makes Visual Basic 
    ''' weaknesses readable.
    ''' </summary>
    ''' <remarks></remarks>
    Public UserNameAndEmail As String

    ''' <summary>
    ''' Devices, usernames and emails are
    ''' linked to a serial number
    ''' </summary>
    Public GeneratedSerialNumber As String

    ''' <summary>
    ''' Length of input string
    ''' </summary>
    ''' <remarks></remarks>
    Public NameLength As Integer

    ''' <summary>
    ''' Counter used in longer String Calculations
    ''' </summary>
    ''' <remarks></remarks>
    Public MyCount As Integer

    ''' <summary>
    ''' Array of Characters for which a (current) number is associated with.
    ''' </summary>
    ''' <remarks></remarks>
    Public TheCharacterIs() As String

    ''' <summary>
    ''' Array of (reversed) numbers for the characters of TheCharacterIs()
    ''' based on the position of the numbers in KeyNumbers() and KeyCharacters()
    ''' </summary>
    ''' <remarks></remarks>
    Public CharacterNumberIs() As Integer

    ''' <summary>
    ''' Array of numbers for characters of TheCharacterIs()
    ''' based on the calculated value of CharacterNumberIs
    ''' </summary>
    ''' <remarks></remarks>
    Public NewCharacterNumberIs() As Integer

    ''' <summary>
    ''' The +10 Character of CharacterNumberIs() and NewCharacterNumberIs()
    ''' </summary>
    ''' <remarks></remarks>
    Public NewCharacterIs() As String

    ''' <summary>
    ''' Value used to devide NewCharacterNumberIs() counter values by
    ''' </summary>
    ''' <remarks></remarks>
    Public DevideBy As Integer

#Region "Dive Partial Calcs"

    ''' <summary>
    ''' Point for NextDive Button (MouseUp=Default "_Button"() Position in Form)
    ''' </summary>
    ''' <remarks></remarks>
    Public NextDiveButtonUpPosition As Point

    ''' <summary>
    ''' Point for NextDive Button (MouseClick=Transparent "MousePosition"() Position in Form)
    ''' </summary>
    ''' <remarks></remarks>
    Public NextDiveButtonDownPosition As Point

    ''' <summary>
    ''' Point for PreviousDive Button (MouseUp=Default "_Button"() Position in Form)
    ''' </summary>
    ''' <remarks></remarks>
    Public PreviousDiveButtonUpPosition As Point

    ''' <summary>
    ''' Point for PreviousDive Button (MouseClick=Transparent "MousePosition"() Position in Form)
    ''' </summary>
    ''' <remarks></remarks>
    Public PreviousDiveButtonDownPosition As Point

    ''' <summary>
    ''' Point for BigButton Button (MouseUp=Default "_Button"() Position in Form)
    ''' </summary>
    ''' <remarks></remarks>
    Public BigButtonUpPosition As Point

    ''' <summary>
    ''' Point for BigButton Button (MouseClick=Transparent "MousePosition"() Position in Form)
    ''' </summary>
    ''' <remarks></remarks>
    Public BigButtonDownPosition As Point

    ''' <summary>
    ''' Point for NewDiveButton Button (MouseUp=Default "_Button"() Position in Form)
    ''' </summary>
    ''' <remarks></remarks>
    Public NewDiveButtonUpPosition As Point

    ''' <summary>
    ''' Point for NewDiveButton Button (MouseClick=Transparent "MousePosition"() Position in Form)
    ''' </summary>
    ''' <remarks></remarks>
    Public NewDiveButtonDownPosition As Point

    ''' <summary>
    ''' Point for ResetButton Button (MouseUp=Default "_Button"() Position in Form)
    ''' </summary>
    ''' <remarks></remarks>
    Public ResetButtonUpPosition As Point

    ''' <summary>
    ''' Point for ResetButton Button (MouseClick=Transparent "MousePosition"() Position in Form)
    ''' </summary>
    ''' <remarks></remarks>
    Public ResetButtonDownPosition As Point

    ''' <summary>
    ''' Depth of the dive
    ''' </summary>
    ''' <remarks></remarks>
    Public DiveDepth As Single

    ''' <summary>
    ''' RNT minutes of the dive
    ''' </summary>
    Public DiveRNT As Single

    ''' <summary>
    ''' Total RNT of both dives
    ''' </summary>
    ''' <remarks></remarks>
    Public DiveBTL As Single 'Total RNT

    ''' <summary>
    ''' RNT + SerfaceTimeTotalMinutes(Second Dive only) minutes of the dive
    ''' </summary>
    ''' <remarks></remarks>
    Public DiveBTLB As Single  'RNT + SurfaceTime

    ''' <summary>
    ''' Equivalent Air Depth
    ''' </summary>
    ''' <remarks></remarks>
    Public DiveEAD As Single

    ''' <summary>
    ''' % Oxygen of the dive
    ''' </summary>
    ''' <remarks></remarks>
    Public DiveFO2 As Single    'Fraction (%) Oxygen

    ''' <summary>
    ''' Oxygen Partial Pressure of the dive
    ''' </summary>
    ''' <remarks></remarks>
    Public DiveO2pp As Single

    ''' <summary>
    ''' Oxygen Exposure of the dive
    ''' </summary>
    ''' <remarks></remarks>
    Public DiveO2Exp As Single

    ''' <summary>
    ''' Bottom Time (bottom only) of the dive
    ''' </summary>
    ''' <remarks></remarks>
    Public DiveBT As Single

    ''' <summary>
    ''' Letter pressure group of the dive
    ''' </summary>
    ''' <remarks></remarks>
    Public DivePG As String   'PressureGroup

    ''' <summary>
    ''' Required Stop time of the dive
    ''' </summary>
    ''' <remarks></remarks>
    Public DiveStop As Single

    ''' <summary>
    ''' Dive warning of the dive
    ''' </summary>
    ''' <remarks></remarks>
    Public DiveWarning As Single

    ''' <summary>
    ''' Your first dive = Air (True = "On Air" is checked)
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive1OnAir As Boolean

    ''' <summary>
    ''' Depth of the first dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive1Depth As Single

    ''' <summary>
    ''' Equivalent Air Depth of the first dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive1EAD As Single

    ''' <summary>
    ''' Fraction (%) Oxygen of the first dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive1FO2 As Single

    ''' <summary>
    ''' Oxygen Partial Pressure of the first dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive1O2pp As Single

    ''' <summary>
    ''' Oxygen Exposure of the first dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive1O2Exp As Single

    ''' <summary>
    ''' First dive RNT Limit for a No Stop dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive1NoStopLimit As Single    'RNTLimit

    ''' <summary>
    ''' First dive RNT Limit for a Stop dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive1WithStopLimit As Single  'RNTLimit

    ''' <summary>
    ''' First dive Actual Bottom Time (RNT minutes + required Stop minutes) of the dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive1ABT As Single       'Actual BottomTime

    ''' <summary>
    ''' Required Stop time of the first dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive1Stop As Single

    ''' <summary>
    ''' Letter pressure group of the first dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive1PG As String             'PressureGroup

    ''' <summary>
    ''' Number pressure group of the first dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive1PGIndex As Single

    ''' <summary>
    ''' Your second dive = Air (True = "On Air" is checked)
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive2OnAir As Boolean

    ''' <summary>
    ''' Depth of the second dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive2Depth As Single

    ''' <summary>
    ''' Equivalent Air Depth of the second dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive2EAD As Single

    ''' <summary>
    ''' Fraction (%) Oxygen of the second dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive2FO2 As Single

    ''' <summary>
    ''' Oxygen Partial Pressure of the second dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive2O2pp As Single               'Maximum Oxygen Partial Pressure

    ''' <summary>
    ''' Oxygen Exposure of the second dive without Surface Interval
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive2StartO2Exp As Single

    ''' <summary>
    ''' Oxygen Exposure of the second dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive2O2Exp As Single             'Maximum Oxygen Exposure

    ''' <summary>
    ''' Required Stop time of the second dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive2Stop As Single

    ''' <summary>
    ''' Letter pressure group of the second dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive2PG As String      'Pressure Group

    ''' <summary>
    ''' Letter pressure group at the start of the second dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive2StartPG As String    'Pressure Group

    ''' <summary>
    ''' Your BTLB - Surface Time in minutes of the dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive2BTLB As Single    'Total Bottom Time (RNT + Surface Time)

    ''' <summary>
    ''' Your 2 ½ hour counter in minutes of the dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive2BTL As Single     'Total Bottom Time (RNT)

    ''' <summary>
    ''' Numbers of Halflifes for maximal depth of both dives
    ''' </summary>
    ''' <remarks></remarks>
    Public aNumberOfHalfLifes As Single

    ''' <summary>
    ''' Maximal Dive Depth
    ''' </summary>
    ''' <remarks></remarks>
    Public aDiveMaxDepth As Integer

    ''' <summary>
    ''' RNT minutes of the second dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive2RNT As Single

    ''' <summary>
    ''' Your BT immediately after a Decompression Stop in minutes of the dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive2ABT As Single              'Actual BottomTime

    ''' <summary>
    ''' Total Bottom Time
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive2TBT As Single  'Temporary Bottom Time

    ''' <summary>
    ''' your B.T. minutes of the dive
    ''' </summary>
    ''' <remarks></remarks>
    Public DiveBTMinutes As Single

    Public MaxO2ppMinutes As Single

    ''' <summary>
    ''' Dive warning of the first dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive1Warning As Single

    ''' <summary>
    ''' Dive warning of the second dive
    ''' </summary>
    ''' <remarks></remarks>
    Public Dive2Warning As Single

    ''' <summary>
    ''' Hours of surfacetime between dives
    ''' </summary>
    ''' <remarks></remarks>
    Public SerfaceTimeHours As Single

    ''' <summary>
    ''' Minutes of surfacetime between dives
    ''' </summary>
    ''' <remarks></remarks>
    Public SerfaceTimeMinutes As Single

    ''' <summary>
    ''' Total minutes of surfacetime between dives
    ''' </summary>
    ''' <remarks></remarks>
    Public SerfaceTimeTotalMinutes As Single

#End Region

#End Region

#Region "Sub and Functions"

    ''' <summary>
    ''' Putting the depth metric values
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub MetricDepth()
        ' Clear comes first because every Insert below uses a fixed index. Running this again on a
        ' filled list would push the old entries down and leave the range in twice. Clearing also
        ' drops the current selection, so a depth has to be picked again after a unit change.
        Form1.Depth1.Items.Clear()
        ' Items are added as Integer values, not strings, so the selected item comes back as a
        ' boxed Integer. Zero is the only entry below 10 m. Inserts must run in ascending index
        ' order, because an index past the current count throws ArgumentOutOfRangeException.
        Form1.Depth1.Items.Insert(0, 0)
        ' From index 1 the depth rises 1 m per entry, so depth = index + 9. Index 1 is 10 and
        ' index 33 is 42, giving 34 entries in all.
        Form1.Depth1.Items.Insert(1, 10)
        Form1.Depth1.Items.Insert(2, 11)
        Form1.Depth1.Items.Insert(3, 12)
        Form1.Depth1.Items.Insert(4, 13)
        Form1.Depth1.Items.Insert(5, 14)
        Form1.Depth1.Items.Insert(6, 15)
        Form1.Depth1.Items.Insert(7, 16)
        Form1.Depth1.Items.Insert(8, 17)
        Form1.Depth1.Items.Insert(9, 18)
        Form1.Depth1.Items.Insert(10, 19)
        Form1.Depth1.Items.Insert(11, 20)
        Form1.Depth1.Items.Insert(12, 21)
        Form1.Depth1.Items.Insert(13, 22)
        Form1.Depth1.Items.Insert(14, 23)
        Form1.Depth1.Items.Insert(15, 24)
        Form1.Depth1.Items.Insert(16, 25)
        Form1.Depth1.Items.Insert(17, 26)
        Form1.Depth1.Items.Insert(18, 27)
        Form1.Depth1.Items.Insert(19, 28)
        Form1.Depth1.Items.Insert(20, 29)
        Form1.Depth1.Items.Insert(21, 30)
        Form1.Depth1.Items.Insert(22, 31)
        Form1.Depth1.Items.Insert(23, 32)
        Form1.Depth1.Items.Insert(24, 33)
        Form1.Depth1.Items.Insert(25, 34)
        Form1.Depth1.Items.Insert(26, 35)
        Form1.Depth1.Items.Insert(27, 36)
        Form1.Depth1.Items.Insert(28, 37)
        Form1.Depth1.Items.Insert(29, 38)
        Form1.Depth1.Items.Insert(30, 39)
        Form1.Depth1.Items.Insert(31, 40)
        Form1.Depth1.Items.Insert(32, 41)
        Form1.Depth1.Items.Insert(33, 42)
        ' The unit image beside the first dive's depth list must match the values just loaded.
        Form1.Dive1DepthUnit.Image = My.Resources.Meter
        ' The second dive's list is filled with the same values as Depth1. The range is written
        ' out twice, so a change to one list has to be made to the other as well.
        Form2.Depth2.Items.Clear()
        ' Same rules as Depth1: ascending indexes only, zero first, then 10 to 42 in 1 m steps.
        Form2.Depth2.Items.Insert(0, 0)
        Form2.Depth2.Items.Insert(1, 10)
        Form2.Depth2.Items.Insert(2, 11)
        Form2.Depth2.Items.Insert(3, 12)
        Form2.Depth2.Items.Insert(4, 13)
        Form2.Depth2.Items.Insert(5, 14)
        Form2.Depth2.Items.Insert(6, 15)
        Form2.Depth2.Items.Insert(7, 16)
        Form2.Depth2.Items.Insert(8, 17)
        Form2.Depth2.Items.Insert(9, 18)
        Form2.Depth2.Items.Insert(10, 19)
        Form2.Depth2.Items.Insert(11, 20)
        Form2.Depth2.Items.Insert(12, 21)
        Form2.Depth2.Items.Insert(13, 22)
        Form2.Depth2.Items.Insert(14, 23)
        Form2.Depth2.Items.Insert(15, 24)
        Form2.Depth2.Items.Insert(16, 25)
        Form2.Depth2.Items.Insert(17, 26)
        Form2.Depth2.Items.Insert(18, 27)
        Form2.Depth2.Items.Insert(19, 28)
        Form2.Depth2.Items.Insert(20, 29)
        Form2.Depth2.Items.Insert(21, 30)
        Form2.Depth2.Items.Insert(22, 31)
        Form2.Depth2.Items.Insert(23, 32)
        Form2.Depth2.Items.Insert(24, 33)
        Form2.Depth2.Items.Insert(25, 34)
        Form2.Depth2.Items.Insert(26, 35)
        Form2.Depth2.Items.Insert(27, 36)
        Form2.Depth2.Items.Insert(28, 37)
        Form2.Depth2.Items.Insert(29, 38)
        Form2.Depth2.Items.Insert(30, 39)
        Form2.Depth2.Items.Insert(31, 40)
        Form2.Depth2.Items.Insert(32, 41)
        Form2.Depth2.Items.Insert(33, 42)
        Form2.Dive2DepthUnit.Image = My.Resources.Meter
    End Sub

    ''' <summary>
    ''' Putting the depth imperial values
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ImperialDepth()
        ' A given index means a different depth here than in the metric list. For example, index
        ' 11 is 45 ft but 20 m, so an index kept across a unit change points at another depth.
        ' Clear comes first because every Insert below uses a fixed index. Running this again on a
        ' filled list would push the old entries down and leave the range in twice. Clearing also
        ' drops the current selection.
        Form1.Depth1.Items.Clear()
        ' Inserts must run in ascending index order. Insert needs an index no greater than the
        ' current item count, so skipping or reordering an index throws
        ' ArgumentOutOfRangeException.
        Form1.Depth1.Items.Insert(0, 0)
        ' Zero is the only entry below 35 ft. From index 1 to 66 the depth rises 1 ft per entry,
        ' so depth = index + 34. Index 1 is 35 and index 66 is 100.
        Form1.Depth1.Items.Insert(1, 35)
        Form1.Depth1.Items.Insert(2, 36)
        Form1.Depth1.Items.Insert(3, 37)
        Form1.Depth1.Items.Insert(4, 38)
        Form1.Depth1.Items.Insert(5, 39)
        Form1.Depth1.Items.Insert(6, 40)
        Form1.Depth1.Items.Insert(7, 41)
        Form1.Depth1.Items.Insert(8, 42)
        Form1.Depth1.Items.Insert(9, 43)
        Form1.Depth1.Items.Insert(10, 44)
        Form1.Depth1.Items.Insert(11, 45)
        Form1.Depth1.Items.Insert(12, 46)
        Form1.Depth1.Items.Insert(13, 47)
        Form1.Depth1.Items.Insert(14, 48)
        Form1.Depth1.Items.Insert(15, 49)
        Form1.Depth1.Items.Insert(16, 50)
        Form1.Depth1.Items.Insert(17, 51)
        Form1.Depth1.Items.Insert(18, 52)
        Form1.Depth1.Items.Insert(19, 53)
        Form1.Depth1.Items.Insert(20, 54)
        Form1.Depth1.Items.Insert(21, 55)
        Form1.Depth1.Items.Insert(22, 56)
        Form1.Depth1.Items.Insert(23, 57)
        Form1.Depth1.Items.Insert(24, 58)
        Form1.Depth1.Items.Insert(25, 59)
        Form1.Depth1.Items.Insert(26, 60)
        Form1.Depth1.Items.Insert(27, 61)
        Form1.Depth1.Items.Insert(28, 62)
        Form1.Depth1.Items.Insert(29, 63)
        Form1.Depth1.Items.Insert(30, 64)
        Form1.Depth1.Items.Insert(31, 65)
        Form1.Depth1.Items.Insert(32, 66)
        Form1.Depth1.Items.Insert(33, 67)
        Form1.Depth1.Items.Insert(34, 68)
        Form1.Depth1.Items.Insert(35, 69)
        Form1.Depth1.Items.Insert(36, 70)
        Form1.Depth1.Items.Insert(37, 71)
        Form1.Depth1.Items.Insert(38, 72)
        Form1.Depth1.Items.Insert(39, 73)
        Form1.Depth1.Items.Insert(40, 74)
        Form1.Depth1.Items.Insert(41, 75)
        Form1.Depth1.Items.Insert(42, 76)
        Form1.Depth1.Items.Insert(43, 77)
        Form1.Depth1.Items.Insert(44, 78)
        Form1.Depth1.Items.Insert(45, 79)
        Form1.Depth1.Items.Insert(46, 80)
        Form1.Depth1.Items.Insert(47, 81)
        Form1.Depth1.Items.Insert(48, 82)
        Form1.Depth1.Items.Insert(49, 83)
        Form1.Depth1.Items.Insert(50, 84)
        Form1.Depth1.Items.Insert(51, 85)
        Form1.Depth1.Items.Insert(52, 86)
        Form1.Depth1.Items.Insert(53, 87)
        Form1.Depth1.Items.Insert(54, 88)
        Form1.Depth1.Items.Insert(55, 89)
        Form1.Depth1.Items.Insert(56, 90)
        Form1.Depth1.Items.Insert(57, 91)
        Form1.Depth1.Items.Insert(58, 92)
        Form1.Depth1.Items.Insert(59, 93)
        Form1.Depth1.Items.Insert(60, 94)
        Form1.Depth1.Items.Insert(61, 95)
        Form1.Depth1.Items.Insert(62, 96)
        Form1.Depth1.Items.Insert(63, 97)
        Form1.Depth1.Items.Insert(64, 98)
        Form1.Depth1.Items.Insert(65, 99)
        Form1.Depth1.Items.Insert(66, 100)
        ' From index 67 the step becomes 2 ft, so depth = 100 + 2 × (index − 66). Index 67 is 102
        ' and index 86 is 140, giving 87 entries in all.
        Form1.Depth1.Items.Insert(67, 102)
        Form1.Depth1.Items.Insert(68, 104)
        Form1.Depth1.Items.Insert(69, 106)
        Form1.Depth1.Items.Insert(70, 108)
        Form1.Depth1.Items.Insert(71, 110)
        Form1.Depth1.Items.Insert(72, 112)
        Form1.Depth1.Items.Insert(73, 114)
        Form1.Depth1.Items.Insert(74, 116)
        Form1.Depth1.Items.Insert(75, 118)
        Form1.Depth1.Items.Insert(76, 120)
        Form1.Depth1.Items.Insert(77, 122)
        Form1.Depth1.Items.Insert(78, 124)
        Form1.Depth1.Items.Insert(79, 126)
        Form1.Depth1.Items.Insert(80, 128)
        Form1.Depth1.Items.Insert(81, 130)
        Form1.Depth1.Items.Insert(82, 132)
        Form1.Depth1.Items.Insert(83, 134)
        Form1.Depth1.Items.Insert(84, 136)
        Form1.Depth1.Items.Insert(85, 138)
        Form1.Depth1.Items.Insert(86, 140)
        ' The unit image beside the first dive's depth list must match the values just loaded.
        Form1.Dive1DepthUnit.Image = My.Resources.Feet
        ' The second dive's list is filled with the same values as Depth1. The range is written
        ' out twice, so a change to one list has to be made to the other as well.
        Form2.Depth2.Items.Clear()
        ' Same rules as Depth1: ascending indexes only, zero first, 35 to 100 in 1 ft steps, then
        ' 102 to 140 in 2 ft steps.
        Form2.Depth2.Items.Insert(0, 0)
        Form2.Depth2.Items.Insert(1, 35)
        Form2.Depth2.Items.Insert(2, 36)
        Form2.Depth2.Items.Insert(3, 37)
        Form2.Depth2.Items.Insert(4, 38)
        Form2.Depth2.Items.Insert(5, 39)
        Form2.Depth2.Items.Insert(6, 40)
        Form2.Depth2.Items.Insert(7, 41)
        Form2.Depth2.Items.Insert(8, 42)
        Form2.Depth2.Items.Insert(9, 43)
        Form2.Depth2.Items.Insert(10, 44)
        Form2.Depth2.Items.Insert(11, 45)
        Form2.Depth2.Items.Insert(12, 46)
        Form2.Depth2.Items.Insert(13, 47)
        Form2.Depth2.Items.Insert(14, 48)
        Form2.Depth2.Items.Insert(15, 49)
        Form2.Depth2.Items.Insert(16, 50)
        Form2.Depth2.Items.Insert(17, 51)
        Form2.Depth2.Items.Insert(18, 52)
        Form2.Depth2.Items.Insert(19, 53)
        Form2.Depth2.Items.Insert(20, 54)
        Form2.Depth2.Items.Insert(21, 55)
        Form2.Depth2.Items.Insert(22, 56)
        Form2.Depth2.Items.Insert(23, 57)
        Form2.Depth2.Items.Insert(24, 58)
        Form2.Depth2.Items.Insert(25, 59)
        Form2.Depth2.Items.Insert(26, 60)
        Form2.Depth2.Items.Insert(27, 61)
        Form2.Depth2.Items.Insert(28, 62)
        Form2.Depth2.Items.Insert(29, 63)
        Form2.Depth2.Items.Insert(30, 64)
        Form2.Depth2.Items.Insert(31, 65)
        Form2.Depth2.Items.Insert(32, 66)
        Form2.Depth2.Items.Insert(33, 67)
        Form2.Depth2.Items.Insert(34, 68)
        Form2.Depth2.Items.Insert(35, 69)
        Form2.Depth2.Items.Insert(36, 70)
        Form2.Depth2.Items.Insert(37, 71)
        Form2.Depth2.Items.Insert(38, 72)
        Form2.Depth2.Items.Insert(39, 73)
        Form2.Depth2.Items.Insert(40, 74)
        Form2.Depth2.Items.Insert(41, 75)
        Form2.Depth2.Items.Insert(42, 76)
        Form2.Depth2.Items.Insert(43, 77)
        Form2.Depth2.Items.Insert(44, 78)
        Form2.Depth2.Items.Insert(45, 79)
        Form2.Depth2.Items.Insert(46, 80)
        Form2.Depth2.Items.Insert(47, 81)
        Form2.Depth2.Items.Insert(48, 82)
        Form2.Depth2.Items.Insert(49, 83)
        Form2.Depth2.Items.Insert(50, 84)
        Form2.Depth2.Items.Insert(51, 85)
        Form2.Depth2.Items.Insert(52, 86)
        Form2.Depth2.Items.Insert(53, 87)
        Form2.Depth2.Items.Insert(54, 88)
        Form2.Depth2.Items.Insert(55, 89)
        Form2.Depth2.Items.Insert(56, 90)
        Form2.Depth2.Items.Insert(57, 91)
        Form2.Depth2.Items.Insert(58, 92)
        Form2.Depth2.Items.Insert(59, 93)
        Form2.Depth2.Items.Insert(60, 94)
        Form2.Depth2.Items.Insert(61, 95)
        Form2.Depth2.Items.Insert(62, 96)
        Form2.Depth2.Items.Insert(63, 97)
        Form2.Depth2.Items.Insert(64, 98)
        Form2.Depth2.Items.Insert(65, 99)
        Form2.Depth2.Items.Insert(66, 100)
        Form2.Depth2.Items.Insert(67, 102)
        Form2.Depth2.Items.Insert(68, 104)
        Form2.Depth2.Items.Insert(69, 106)
        Form2.Depth2.Items.Insert(70, 108)
        Form2.Depth2.Items.Insert(71, 110)
        Form2.Depth2.Items.Insert(72, 112)
        Form2.Depth2.Items.Insert(73, 114)
        Form2.Depth2.Items.Insert(74, 116)
        Form2.Depth2.Items.Insert(75, 118)
        Form2.Depth2.Items.Insert(76, 120)
        Form2.Depth2.Items.Insert(77, 122)
        Form2.Depth2.Items.Insert(78, 124)
        Form2.Depth2.Items.Insert(79, 126)
        Form2.Depth2.Items.Insert(80, 128)
        Form2.Depth2.Items.Insert(81, 130)
        Form2.Depth2.Items.Insert(82, 132)
        Form2.Depth2.Items.Insert(83, 134)
        Form2.Depth2.Items.Insert(84, 136)
        Form2.Depth2.Items.Insert(85, 138)
        Form2.Depth2.Items.Insert(86, 140)
        Form2.Dive2DepthUnit.Image = My.Resources.Feet
    End Sub

#End Region

End Module
