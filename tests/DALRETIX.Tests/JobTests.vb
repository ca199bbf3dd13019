Imports DALRETIX.Tests.Program

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One test a job of the program, each through the started program as a user works it, reading
''' back what the screen shows. Every run is unregistered.
''' </summary>
Public Class JobTests

    ''' <summary>A first dive on air to the given depth for the given minutes.</summary>
    Private Shared Sub FirstDive(ByVal depth As String, ByVal minutes As String)
        ' Depth is picked before minutes, the order a user follows; the tests expect ABT1 to be
        ' enabled once a depth is chosen and disabled after a reset.
        Pick(Form1.Depth1, depth)
        ' Pick looks the item up by its exact text, so the minutes must match an ABT1 entry; text
        ' that matches nothing gives index -1, which clears the selection instead of picking.
        Pick(Form1.ABT1, minutes)
    End Sub

    ''' <summary>
    ''' The assembly turns off parallel runs because each Program rewrites the shared serial file,
    ''' resets every shared field of Calcs and replaces the ControlPanel registry key.
    ''' </summary>
    <Fact>
    Sub Start_OpensBothFormsInMetresWithTheOwnerAndUnregistered()
        ' A metric serial file and owner details are written, so the start can be checked for
        ' metre lists and for the owner labels.
        Using app As New Program("", True, {"Sam Diver", "sam@example.com"})
            app.Run(Sub()
                        Assert.True(Form1.Visible)
                        Assert.True(Form2.Visible)
                        Assert.Equal(34, Form1.Depth1.Items.Count)
                        ' The metre list runs 0, 10 and so on up to 42 in 34 entries; the imperial
                        ' start in the change-details test expects 87 entries instead.
                        Assert.Equal({0, 10, 42}, {Form1.Depth1.Items(0), Form1.Depth1.Items(1), Form1.Depth1.Items(33)})
                        Assert.Equal(34, Form2.Depth2.Items.Count)
                        ' The owner value is a fixed 640-byte block filled with zeros, so the
                        ' unused characters come back as NUL and are trimmed before comparing.
                        Assert.Equal("Sam Diver", Form1.OwnerLabel.Text.TrimEnd(ChrW(0)))
                        Assert.Equal("sam@example.com", Form1.EMLabel.Text.TrimEnd(ChrW(0)))
                        Assert.False(Calcs.Registered)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub FirstDiveGas_IsCopiedToTheNextDiveAndQuestionMarkLocksTheDepth()
        ' The defaults write a metric file with an empty serial and no owner, so the ControlPanel
        ' key is deleted and not written again.
        Using app As New Program()
            app.Run(Sub()
                        Pick(Form1.Dive1FO2TextBox, "32")
                        Assert.Equal("32", Form2.Dive2FO2TextBox.Text)
                        Assert.True(Form1.Depth1.Enabled)
                        ' Choosing "?" on the first dive sets the next dive's gas back to Air and
                        ' disables Depth1.
                        Pick(Form1.Dive1FO2TextBox, "?")
                        Assert.Equal("Air", Form2.Dive2FO2TextBox.Text)
                        Assert.False(Form1.Depth1.Enabled)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub FirstDiveDepth_ShowsTheLimitsAtTheEquivalentAirDepthAndTheNextMaximum()
        Using app As New Program()
            app.Run(Sub()
                        Pick(Form1.Dive1FO2TextBox, "32")
                        FirstDive("12", "20")
                        ' Choosing a new depth after a complete 12 m dive checks that the later
                        ' results are cleared and worked out again.
                        Pick(Form1.Depth1, "30")
                        ' The new depth clears the exposure on both forms.
                        Assert.Equal({"0", "0"}, {Form1.Dive1O2ExpTextBox.Text, Form2.O21S.Text})
                        ' 30 m on 32 % is about 24.4 m of air: the 25 m limits.
                        Assert.Equal("23", Form1.BTLimitNoStop1.Text)
                        ' The 24.4 m matches the usual equivalent-air-depth rule, (1 − 0.32) × (30
                        ' + 10) / 0.79 − 10 = 24.4, which moves up to the 25 m row.
                        Assert.Equal("29", Form1.BTLimitWithStop1.Text)
                        Assert.True(Form1.ABT1.Enabled)
                        ' Form2 also shows the largest depth for the next dive once the first dive
                        ' has a depth.
                        Assert.Equal("<= 20", Form2.MaxDepthLabel.Text)
                        Assert.True(Form2.MaxDepthLabel.Visible)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub FirstDiveBottomTime_ShowsGroupStopWarningAndExposureOnBothForms()
        Using app As New Program()
            app.Run(Sub()
                        ' 40 % at 42 m is past 1.6 bar: "+" in red, and the group still shows.
                        Pick(Form1.Dive1FO2TextBox, "40")
                        ' The partial pressure is 0.40 × (42 + 10) / 10 = 2.08 bar, which is more
                        ' than 1.6 bar.
                        FirstDive("42", "10")
                        Assert.Equal("+", Form1.Dive1O2ExpTextBox.Text)
                        Assert.Equal(Color.Red, Form1.Dive1O2ExpTextBox.BackColor)
                        Assert.Equal("E", Form1.PG1.Text)
                        ' Depth goes back to 0 before the gas changes to Air, so the 10 m dive
                        ' that follows starts from an air first dive.
                        Pick(Form1.Depth1, "0")
                        Pick(Form1.Dive1FO2TextBox, "Air")
                        FirstDive("10", "150")
                        Assert.Equal("W", Form1.PG1.Text)
                        ' A 150-minute dive at 10 m expects a 3-minute stop, shown in black text,
                        ' as well as the surface-interval warning.
                        Assert.Equal("3", Form1.Stop1.Text)
                        Assert.Equal(Color.Black, Form1.Stop1.ForeColor)
                        Assert.True(Form1.WarningMesageDive1.Visible)
                        Assert.EndsWith("Surface Interval is 1 Hour", Form1.WarningMesageDive1.Text)
                        ' 150 minutes at 0.42 bar: 16.7 points, shown as 17.
                        Assert.Equal("17", Form1.Dive1O2ExpTextBox.Text)
                        ' The tests expect fractions to round up: 16.7 shows as 17 here and 9.3
                        ' shows as 10 on the next dive.
                        Assert.Equal("17", Form2.O21S.Text)
                        Assert.Equal("W", Form2.PG1S.Text)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub PriorGroupOrExposure_ClearsTheDivesLocksDepthAndCarriesOn()
        Using app As New Program()
            app.Run(Sub()
                        ' This sets up a complete first dive, so the test can check that a prior
                        ' exposure then clears it.
                        FirstDive("10", "150")
                        ' "+" is a prior exposure over 100.
                        Pick(Form1.Dive1O2ExpTextBox, "+")
                        Assert.Equal({"0", "0", "0", "?"}, {Form1.Depth1.Text, Form1.ABT1.Text, Form1.Stop1.Text, Form1.Dive1FO2TextBox.Text})
                        Assert.Equal("+", Form2.O21S.Text)
                        Pick(Form1.PG1, "C")
                        Assert.False(Form1.Depth1.Enabled)
                        ' The "?" gas still leaves Dive1FO2 at 0.21, compared as a Single literal
                        ' because Assert.Equal compares Singles exactly.
                        Assert.Equal(0.21!, Calcs.Dive1FO2)
                        Assert.Equal("C", Form2.PG1S.Text)
                        Assert.Equal("C", Form2.PG2.Text)
                        ' A numeric prior exposure also reaches Form2, and Depth1 stays locked.
                        Pick(Form1.Dive1O2ExpTextBox, "40")
                        Assert.Equal("40", Form2.O21S.Text)
                        Assert.False(Form1.Depth1.Enabled)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub ResetFirstDive_PutsEverythingBack()
        Using app As New Program()
            app.Run(Sub()
                        Pick(Form1.Dive1FO2TextBox, "32")
                        FirstDive("10", "150")
                        ' Press calls the protected OnMouseDown and then OnMouseUp through
                        ' reflection, because the buttons are PictureBoxes and have no click
                        ' method to call.
                        Press(Form1.ResetButton01)
                        ' The location assert fixes where the picture button sits, so moving it
                        ' fails the test.
                        Assert.Equal(New Point(203, 4), Form1.ResetButton01.Location)
                        Assert.Equal({"", "0", "0", "0", "0", "0", "Air", "0"},
                                     {Form1.PG1.Text, Form1.Depth1.Text, Form1.ABT1.Text, Form1.Stop1.Text,
                                      Form1.BTLimitNoStop1.Text, Form1.BTLimitWithStop1.Text, Form1.Dive1FO2TextBox.Text, Form1.Dive1O2ExpTextBox.Text})
                        ' The reset also clears the group that Form2 copied from the first dive.
                        Assert.Equal("", Form2.PG1S.Text)
                        Assert.False(Form1.ABT1.Enabled)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub NextAndPreviousDive_NextStaysOffUnregisteredAndPreviousShowsForm1()
        Using app As New Program()
            app.Run(Sub()
                        ' Setting only a prior group would normally open the next dive, but the
                        ' button stays off because the run is unregistered.
                        Pick(Form1.PG1, "C")
                        Assert.False(Form1.NextDiveButton.Enabled)
                        Press(Form2.PreviousDiveButton)
                        ' Form2 opens alongside Form1 at start, and Previous must hide Form2 and
                        ' bring Form1 back.
                        Assert.Equal(New Point(4, 208), Form2.PreviousDiveButton.Location)
                        Assert.True(Form1.Visible)
                        Assert.False(Form2.Visible)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub SurfaceInterval_LowersTheGroupAndDecaysTheExposure()
        Using app As New Program()
            app.Run(Sub()
                        FirstDive("10", "150")
                        ' One hour of surface interval means 60 minutes, which lowers the group
                        ' from W and decays the 16.7 points.
                        Pick(Form2.SIHours, "1")
                        ' W after 60 minutes is I; 16.7 points after 60 minutes is 10.5, shown as 11.
                        Assert.Equal("I", Form2.PG1S.Text)
                        Assert.Equal("I", Form2.PG2.Text)
                        Assert.Equal("11", Form2.O21S.Text)
                        Assert.Equal("11", Form2.Dive2O2ExpTextBox.Text)
                        ' The maximum-depth hint is hidden once a surface interval is set.
                        Assert.False(Form2.MaxDepthLabel.Visible)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub NextDiveGas_IsUsedForTheNextDive()
        Using app As New Program()
            app.Run(Sub()
                        ' A prior group C without any first dive is enough for Form2 to work out
                        ' the next dive.
                        Pick(Form1.PG1, "C")
                        Pick(Form2.Dive2FO2TextBox, "36")
                        ' The equivalent air depth is (1 − 0.36) × (30 + 10) / 0.79 − 10 = 22.4 m.
                        Pick(Form2.Depth2, "30")
                        ' 30 m on 36 % is about 22.4 m of air.
                        Assert.Equal({"10", "21", "15"}, {Form2.RNT.Text, Form2.BTL2.Text, Form2.BTL2B.Text})
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub NextDiveDepth_ShowsResidualTimeLimitsAndTheDeeperWarning()
        Using app As New Program()
            app.Run(Sub()
                        FirstDive("22", "20")
                        Pick(Form2.Depth2, "30")
                        ' Residual time is 14, BTL2 is 6 and BTL2B is 0, together with the warning
                        ' that the second dive is deeper than the first.
                        Assert.Equal({"14", "6", "0"}, {Form2.RNT.Text, Form2.BTL2.Text, Form2.BTL2B.Text})
                        Assert.True(Form2.WarningMesageDive2.Visible)
                        Assert.Equal("Your Next Dive Should Be To A Depth Less Than The Last One", Form2.WarningMesageDive2.Text)
                        Assert.True(Form2.ABT2.Enabled)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub NextDiveBottomTime_ShowsTotalGroupStopAndExposure()
        Using app As New Program()
            app.Run(Sub()
                        FirstDive("22", "20")
                        Pick(Form2.Depth2, "30")
                        ' Total bottom time adds the 5 minutes picked to the 14 residual minutes,
                        ' giving 19; the 0.84 bar is 0.21 × (30 + 10) / 10.
                        Pick(Form2.ABT2, "5")
                        ' I at 30 m carries 14 minutes: 19 in all, group M with a stop.
                        Assert.Equal("19", Form2.TBT.Text)
                        Assert.Equal("5", Form2.ABT2B.Text)
                        Assert.Equal("M", Form2.PG2.Text)
                        Assert.Equal("3", Form2.Stop2.Text)
                        ' 4 points from the first dive and 19 minutes at 0.84 bar: 9.3, shown as 10.
                        Assert.Equal("10", Form2.Dive2O2ExpTextBox.Text)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub ResetNextDive_PutsTheIntervalAndNextDiveBack()
        Using app As New Program()
            app.Run(Sub()
                        FirstDive("10", "150")
                        ' The interval, minutes and depth are all set, so the reset has something
                        ' to clear on each of them.
                        Pick(Form2.SIHours, "1")
                        Pick(Form2.SIMinutes, "30")
                        Pick(Form2.Depth2, "12")
                        Press(Form2.ResetButton02)
                        Assert.Equal(New Point(203, 4), Form2.ResetButton02.Location)
                        Assert.Equal("0", Form2.SIHours.Text)
                        ' After the reset the group and exposure return to their values straight
                        ' after the dive, W and 17, not the decayed ones.
                        Assert.Equal("W", Form2.PG1S.Text)
                        Assert.Equal("17", Form2.O21S.Text)
                        Assert.Equal({"0", "0", "0", "0"}, {Form2.Depth2.Text, Form2.ABT2.Text, Form2.RNT.Text, Form2.BTL2.Text})
                        Assert.Equal("Air", Form2.Dive2FO2TextBox.Text)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub About_ShowsRegistrationUnitOwnerAndSerial()
        ' A serial that matches nothing and an imperial unit are written, so About has a different
        ' value to show on each label.
        Using app As New Program("NOT-A-SERIAL", False, {"Sam Diver", "sam@example.com"})
            app.Run(Sub()
                        Press(Form1.AboutButton)
                        Assert.Equal(New Point(4, 271), Form1.AboutButton.Location)
                        Assert.True(About.Visible)
                        Assert.Equal("Not Registered", About.REGLabel.Text)
                        Assert.Equal("Imperial", About.MetImpLabel.Text)
                        Assert.Equal("Sam Diver", About.UserNameLabel.Text.TrimEnd(ChrW(0)))
                        Assert.Equal("sam@example.com", About.EMLabel.Text.TrimEnd(ChrW(0)))
                        Assert.Equal("NOT-A-SERIAL", About.SNLabel.Text)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub ChangeDetails_WritesTheFileWhenLeftAndTheNextStartUsesIt()
        ' Owner is Nothing, so the ControlPanel key stays deleted and only the file is checked.
        Using app As New Program("", True)
            app.Run(Sub()
                        Press(Form1.AboutButton)
                        Press(About.ChangeButton)
                        Assert.Equal(New Point(4, 271), About.ChangeButton.Location)
                        Assert.True(Details.Visible)
                        ' Each control is focused before its value is set, the same way a user
                        ' would type into it.
                        Details.SNTextBox.Focus()
                        Details.SNTextBox.Text = "TYPED"
                        Details.MIRadioButton2.Focus()
                        Details.MIRadioButton2.Checked = True
                        ' Deactivating the Details window is the point at which the test expects
                        ' the file to be written.
                        Leave(Details)
                    End Sub)
            ' The second step runs on the same program, which stays started between calls to Run.
            app.Run(Sub() Assert.True(About.ReStartLabel.Visible))
        End Using
        Dim lines As String() = File.ReadAllLines("VelvovexRDPSerial.txt")
        ' WriteAllLines puts the serial on index 2 and the unit, written by Boolean.ToString, on
        ' index 3.
        Assert.Equal({"TYPED", "False"}, {lines(2), lines(3)})
        ' A serial of Nothing skips writing the file, so this start reads what Details saved; the
        ' shared fields and the registry are still reset.
        Using app As New Program(Nothing)
            app.Run(Sub()
                        ' An imperial start fills the depth list with 87 entries.
                        Assert.Equal(87, Form1.Depth1.Items.Count)
                        Press(Form1.AboutButton)
                        Assert.Equal("TYPED", About.SNLabel.Text)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub Registration_AnUnmatchedSerialLeavesNextDiveOff()
        Using app As New Program("NOT-A-SERIAL", True, {"Sam Diver", "sam@example.com"})
            app.Run(Sub()
                        Assert.False(Calcs.Registered)
                        Pick(Form1.PG1, "C")
                        ' Even with a prior group set, an unregistered serial keeps the next dive
                        ' turned off.
                        Assert.False(Form1.NextDiveButton.Enabled)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub Closing_EitherWindowClosesTheOtherAndEndsTheProgram()
        ' There is no Using block here, because the step itself ends the program by closing Form2.
        Dim app As New Program()
        Dim first As DALRETIX.Form1 = Nothing
        app.Run(Sub()
                    ' Form1 is captured on the program's thread so that it can be checked after
                    ' that thread has ended.
                    first = Form1
                    Form2.Close()
                End Sub)
        ' Ended waits up to ten seconds for the program's thread to finish.
        Assert.True(app.Ended())
        Assert.True(first.IsDisposed)
    End Sub

End Class
