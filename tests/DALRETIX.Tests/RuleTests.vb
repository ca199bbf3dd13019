Imports DALRETIX.Tests.Program

''' <summary>
''' The rules the jobs rest on, each kind of branch once: the table lookups of Calcs called as the
''' forms call them, and the rules that need the forms through the started program.
''' </summary>
Public Class RuleTests

    ''' <summary>Group, stop and warning of CalcDivePG for a depth and a bottom time.</summary>
    Private Shared Function Dive(ByVal metric As Boolean, ByVal depth As Single, ByVal minutes As Single) As String
        Calcs.IsMetric = metric
        Calcs.DiveDepth = depth
        Calcs.DiveBT = minutes
        Calcs.CalcDivePG()
        Return Calcs.DivePG & "/" & Calcs.DiveStop & "/" & Calcs.DiveWarning
    End Function

    <Fact>
    Sub CalcDivePG_GivesGroupStopBandAndNoDiveBandsInMetresAndFeet()
        Assert.Equal("T/3/0", Dive(True, 18, 51))
        ' A plain group right after a stop result carries no stop or warning over.
        Assert.Equal("K/0/0", Dive(True, 18, 30))
        Assert.Equal("/8/3", Dive(True, 18, 60))
        Assert.Equal("/15/4", Dive(True, 18, 70))
        Assert.Equal("/0/0", Dive(True, 0, 30))
        Assert.Equal("L/0/0", Dive(False, 60, 30))
        Assert.Equal("U/3/0", Dive(False, 60, 50))
        Assert.Equal("/8/3", Dive(False, 60, 58))
        Assert.Equal("/15/4", Dive(False, 60, 61))
        ' A longer time never gives a lower group: G past F at 80 ft, H past G at 75 ft.
        Assert.Equal("G/0/0", Dive(False, 80, 16))
        Assert.Equal("H/0/0", Dive(False, 75, 18))
    End Sub

    <Fact>
    Sub DoStopLimits_PastTheLastRowKeepsThePreviousLimits()
        Calcs.IsMetric = True
        Calcs.DiveDepth = 42
        Calcs.Do_StopLimits()
        Calcs.DiveDepth = 43
        Calcs.Do_StopLimits()
        Assert.Equal({0.0!, 8.0!}, {Calcs.Dive1NoStopLimit, Calcs.Dive1WithStopLimit})
        Calcs.IsMetric = False
        Calcs.DiveDepth = 35
        Calcs.Do_StopLimits()
        Calcs.DiveDepth = 141
        Calcs.Do_StopLimits()
        Assert.Equal({139.0!, 205.0!}, {Calcs.Dive1NoStopLimit, Calcs.Dive1WithStopLimit})
    End Sub

    <Fact>
    Sub CalculateRNTandBTL_DepthZeroTakesOnlyGroupAsFirstRow()
        Calcs.IsMetric = True
        Calcs.DiveDepth = 0
        Calcs.Dive2StartPG = "A"
        Calcs.CalculateRNTandBTL()
        Assert.Equal({10.0!, 209.0!, 145.0!}, {Calcs.DiveRNT, Calcs.DiveBTL, Calcs.DiveBTLB})
        ' Group C's first row starts above zero, so the earlier figures stay.
        Calcs.Dive2StartPG = "C"
        Calcs.CalculateRNTandBTL()
        Assert.Equal({10.0!, 209.0!, 145.0!}, {Calcs.DiveRNT, Calcs.DiveBTL, Calcs.DiveBTLB})
        ' A group with more nitrogen never gets more time than the group before it.
        Assert.Equal("29/178/127", Limits(False, "D", 30))
        Assert.Equal("15/85/67", Limits(False, "B", 45))
        Assert.Equal("18/4/0", Limits(False, "L", 95))
        Assert.Equal("17/3/0", Limits(False, "L", 100))
        Assert.Equal("35/112/88", Limits(True, "G", 12))
    End Sub

    ''' <summary>Residual time and both limits of CalculateRNTandBTL for a group and a depth.</summary>
    Private Shared Function Limits(ByVal metric As Boolean, ByVal group As String, ByVal depth As Single) As String
        Calcs.IsMetric = metric
        Calcs.Dive2StartPG = group
        Calcs.DiveDepth = depth
        Calcs.CalculateRNTandBTL()
        Return Calcs.DiveRNT & "/" & Calcs.DiveBTL & "/" & Calcs.DiveBTLB
    End Function

    <Fact>
    Sub DoO2Exposure_TopBandCountsAndPast1Point6Blocks()
        ' 1.6 bar allows 45 minutes: 30 minutes there is two thirds of the limit.
        Calcs.DiveBT = 30
        Calcs.DiveO2pp = 1.55
        Calcs.DoO2Exposure()
        Assert.Equal(66.667, Calcs.DiveO2Exp, 3)
        Calcs.DiveO2pp = 1.61
        Calcs.DoO2Exposure()
        Assert.Equal(101, Calcs.DiveO2Exp)
    End Sub

    <Fact>
    Sub DoMaxO2ppTime_CutsOnlyTheLimitsAboveTheOxygenTime()
        Calcs.Dive2O2pp = 1.28
        Calcs.Dive2StartO2Exp = 30
        Calcs.Dive2RNT = 20
        Calcs.Dive2BTL = 200
        Calcs.Dive2BTLB = 50
        Calcs.DoMaxO2ppTime()
        ' 70 points left at 0.56 a minute is 126 minutes, less the 20 already carried.
        Assert.Equal({106.0!, 50.0!}, {Calcs.Dive2BTL, Calcs.Dive2BTLB})
        ' At 1.55 the 1.6 band's rate leaves 70 / 2.222 - 20, 11 minutes.
        Calcs.Dive2O2pp = 1.55
        Calcs.DoMaxO2ppTime()
        Assert.Equal({11.0!, 11.0!}, {Calcs.Dive2BTL, Calcs.Dive2BTLB})
        Calcs.Dive2O2pp = 1.7
        Calcs.DoMaxO2ppTime()
        Assert.Equal({0.0!, 0.0!}, {Calcs.Dive2BTL, Calcs.Dive2BTLB})
    End Sub

    <Fact>
    Sub ConvertPG_ClearsTheGroupPastItsLimitAndLocksTheNextDepth()
        Using app As New Program()
            app.Run(Sub()
                        Pick(Form1.PG1, "A")
                        Pick(Form2.SIHours, "3")
                        Assert.Equal("A", Form2.PG1S.Text)
                        Assert.True(Form2.Depth2.Enabled)
                        Pick(Form2.SIMinutes, "01")
                        Assert.Equal("", Form2.PG1S.Text)
                        Assert.Equal(Color.Lime, Form2.PG1S.BackColor)
                        Assert.Equal("", Form2.PG2.Text)
                        Assert.False(Form2.Depth2.Enabled)
                        ' K after 75 minutes is C: B only past 76.
                        Pick(Form1.PG1, "K")
                        Pick(Form2.SIHours, "1")
                        Pick(Form2.SIMinutes, "15")
                        Assert.Equal("C", Form2.PG1S.Text)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub ConvertO2_HalvesEveryNinetyMinutesAndShowsTheTypedValueWithNoInterval()
        Using app As New Program()
            app.Run(Sub()
                        Pick(Form1.Dive1O2ExpTextBox, "40")
                        Pick(Form2.SIHours, "1")
                        Pick(Form2.SIMinutes, "30")
                        Assert.Equal("21", Form2.O21S.Text)
                        Pick(Form2.SIHours, "0")
                        Pick(Form2.SIMinutes, "00")
                        Assert.Equal("40", Form2.O21S.Text)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub EnablingRules_EachInputOpensTheNextAndLocksTheOneBefore()
        Using app As New Program()
            app.Run(Sub()
                        Assert.False(Form1.ABT1.Enabled)
                        Assert.False(Form2.Depth2.Enabled)
                        Pick(Form1.Depth1, "22")
                        Assert.True(Form1.ABT1.Enabled)
                        Assert.False(Form1.Dive1FO2TextBox.Enabled)
                        Pick(Form1.Depth1, "0")
                        Assert.False(Form1.ABT1.Enabled)
                        Assert.True(Form1.Dive1FO2TextBox.Enabled)
                        Pick(Form1.PG1, "C")
                        Assert.True(Form2.Depth2.Enabled)
                        Pick(Form2.Depth2, "22")
                        Assert.True(Form2.ABT2.Enabled)
                        Assert.False(Form2.Dive2FO2TextBox.Enabled)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub SerialFile_FeetAreReadBackAndAMissingOwnerStaysUnregistered()
        Using app As New Program("", False)
            app.Run(Sub()
                        Assert.Equal(87, Form1.Depth1.Items.Count)
                        Assert.Equal({35, 100, 102, 140}, {Form1.Depth1.Items(1), Form1.Depth1.Items(66), Form1.Depth1.Items(67), Form1.Depth1.Items(86)})
                        Assert.Equal(87, Form2.Depth2.Items.Count)
                        Assert.Equal("Not Entered", Form1.OwnerLabel.Text)
                        Assert.Equal("Not Entered", Form1.EMLabel.Text)
                        Assert.False(Calcs.Registered)
                    End Sub)
        End Using
    End Sub

End Class
