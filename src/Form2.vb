' Plans the second dive of a two-dive sequence using values left by the first dive on Form1. Each
' handler reads one picker into a shared variable and copies it into the generic Dive* variables.
' It then calls the shared calculation routines and copies their results back into Dive2*
' variables and this form's controls. The depth handler must run before the bottom-time handler,
' because it sets Dive2EAD and Dive2RNT, which the bottom-time handler reads. Every edit ends by
' re-running CheckWhatsEnabeledForm2 or DoNextMaxDepth.
Imports System.ComponentModel

Public Class Form2


    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckWhatsEnabeledForm2()
    End Sub
    ''' <summary>
    ''' Closing this window also closes Form1, so the second-dive screen cannot be closed and leave
    ''' the first form open.
    ''' </summary>
    Private Sub Form2_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        Form1.Close()
        Form1.Hide()
    End Sub
    Private Sub SIHours_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIHours.SelectedIndexChanged
        ' The selected index is used directly as the hour count, so item 0 must stand for zero
        ' hours. This handler has no Focused guard, so it also runs when code sets SIHours.Text,
        ' as the reset does.
        SerfaceTimeHours = SIHours.SelectedIndex
        ReSetNextDive()
        ConvertPG()
        ConvertO2()
        ' ConvertO2 leaves the carried-over oxygen exposure in O21S, and this form shows it as the
        ' starting exposure for dive 2.
        Dive2O2ExpTextBox.Text = O21S.Text
        DoNextMaxDepth()

    End Sub
    Private Sub ResetButton02_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ResetButton02.MouseDown
        ' Moving the button while the mouse is held down makes it look pressed. MouseUp moves it
        ' back.
        ResetButton02.Location = ResetButtonDownPosition
    End Sub
    Private Sub ResetButton02_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ResetButton02.MouseUp
        ResetButton02.Location = ResetButtonUpPosition
        ' This assignment can fire SIHours_SelectedIndexChanged. The minutes handler ignores
        ' unfocused changes, so SerfaceTimeMinutes is zeroed here by hand.
        SIHours.Text = 0
        SIMinutes.Text = 0
        SerfaceTimeMinutes = 0
        ReSetNextDive()
        ConvertPG()
        ConvertO2()
        Dive2O2ExpTextBox.Text = O21S.Text
        ' A "?" on Form1 means no mix was picked for dive 1, so dive 2 defaults to Air.
        If Form1.Dive1FO2TextBox.Text = "?" Then
            Dive2FO2TextBox.Text = "Air"
        Else
            Dive2FO2TextBox.Text = Form1.Dive1FO2TextBox.Text
        End If
        Dive2FO2TextBox.Focus()
        DoNextMaxDepth()
    End Sub
    Private Sub SIMinutes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIMinutes.SelectedIndexChanged
        ' The Focused check means only user picks recompute. Text set by the reset button does not
        ' trigger a recalculation.
        If SIMinutes.Focused Then
            SerfaceTimeMinutes = SIMinutes.SelectedIndex
            ReSetNextDive()
            ConvertPG()
            ConvertO2()
            Dive2O2ExpTextBox.Text = O21S.Text
            DoNextMaxDepth()
        End If
    End Sub
    Private Sub Depth2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Depth2.SelectedIndexChanged
        If Depth2.Focused Then
            ' The shared routines read and write the generic Dive* variables, so inputs are copied
            ' in and results copied out right away. DiveDepth is then replaced by the EAD, so the
            ' RNT and BTL lookups use the equivalent air depth.
            Dive2Depth = CType(Depth2.Text, Single)
            DiveFO2 = Dive2FO2
            DiveDepth = Dive2Depth
            DoEAD()
            Dive2EAD = DiveEAD
            Dive2O2pp = DiveO2pp
            DiveDepth = Dive2EAD
            CalculateRNTandBTL()
            Dive2RNT = DiveRNT
            Dive2BTL = DiveBTL
            Dive2BTLB = DiveBTLB
            DoMaxO2ppTime()
            ' A new depth invalidates any earlier bottom time, so ABT, stop, total time and
            ' warning are cleared. The group falls back to the surface-interval group in PG1S.
            Dive2ABT = 0
            ABT2.Text = Dive2ABT
            Dive2O2ExpTextBox.Text = O21S.Text
            Dive2O2ExpTextBox.BackColor = Me.BackColor
            Dive2Stop = 0
            Stop2.Text = CStr(Dive2Stop)
            Stop2.ForeColor = System.Drawing.Color.Green
            Dive2PG = PG1S.Text
            PG2.Text = Dive2PG
            PG2.BackColor = PG1S.BackColor
            BTL2B.Text = Dive2BTLB
            BTL2.Text = Dive2BTL
            RNT.Text = Dive2RNT
            TBT.Text = 0
            ABT2B.Text = 0
            Dive2Warning = 0
            WarningMesageDive2.Visible = False
            ' Warning 5 is raised only when dive 1 has a recorded depth and dive 2 is deeper than
            ' it.
            If Dive1Depth > 0 Then
                If Dive2Depth > Dive1Depth Then
                    Dive2Warning = 5
                End If
            End If
            If Dive2Warning > 0 Then
                WarningMesageDive2.Visible = True
            End If
            If Dive2Warning = 5 Then
                WarningMesageDive2.Text = "Your Next Dive Should Be To A Depth Less Than The Last One"
            End If
            CheckWhatsEnabeledForm2()
        End If
    End Sub
    Private Sub ABT2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ABT2.SelectedIndexChanged
        If ABT2.Focused Then
            Dive2O2ExpTextBox.Text = 0
            Dive2ABT = ABT2.Text
            ABT2B.Text = Dive2ABT
            WarningMesageDive2.Visible = False
            Dive2Warning = 0
            Stop2.ForeColor = System.Drawing.Color.Green
            ' Total bottom time is residual nitrogen time plus actual time. For example, RNT 10 +
            ' ABT 30 gives 40, and that value is looked up at the EAD.
            Dive2TBT = Dive2RNT + Dive2ABT
            TBT.Text = Dive2TBT
            DiveDepth = Dive2EAD
            DiveBT = Dive2TBT
            CalcDivePG()
            Dive2PG = DivePG
            Dive2Stop = DiveStop
            Dive2Warning = DiveWarning
            DoDive2O2Exposure()
            ' Warning codes 3 and 4 mark the group red. An empty group shows green.
            If Dive2Warning > 2 Then
                PG2.BackColor = System.Drawing.Color.Red
            Else
                If Dive2PG = "" Then
                    PG2.BackColor = System.Drawing.Color.Green
                Else
                    PG2.BackColor = Me.BackColor
                End If
            End If
            ' A stop of 1–3 shows in black, and anything above 3 shows in red.
            If Dive2Stop > 0 Then
                Stop2.ForeColor = System.Drawing.Color.Black
            End If
            If Dive2Stop > 3 Then
                Stop2.ForeColor = System.Drawing.Color.Red
            End If
            Stop2.Text = CStr(Dive2Stop)
            PG2.Text = Dive2PG
            If Dive2Warning > 0 Then
                WarningMesageDive2.Visible = True
            End If
            If Dive2Warning = 1 Then
                WarningMesageDive2.Text = "If You Plan to Do Another Dive Then Your Minnimum Surface Interval is 1 Hour"
            End If
            If Dive2Warning = 2 Then
                WarningMesageDive2.Text = "If You Plan to Do Another Dive Then Your Minnimum Surface Interval is 3 Hours"
            End If
            If Dive2Warning = 3 Then
                WarningMesageDive2.Text = "Dont Dive For 6 Hours"
            End If
            If Dive2Warning = 4 Then
                WarningMesageDive2.Text = "Dont Dive For 24 Hours"
            End If
            CheckWhatsEnabeledForm2()
        End If
    End Sub
    Private Sub PreviousDiveButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PreviousDiveButton.MouseDown
        PreviousDiveButton.Location = PreviousDiveButtonDownPosition
    End Sub
    Private Sub PreviousDiveButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PreviousDiveButton.MouseUp
        PreviousDiveButton.Location = PreviousDiveButtonUpPosition
        Form1.Show()
        Form1.BringToFront()
        Me.Hide()
    End Sub


    Private Sub Dive2FO2TextBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dive2FO2TextBox.SelectedIndexChanged
        If Dive2FO2TextBox.Focused Then
            If Dive2FO2TextBox.Text = "Air" Then
                Dive2FO2 = 21
            Else
                ' A typed percentage such as "32" becomes 0.32 after the division below. "Air"
                ' becomes 0.21.
                Dive2FO2 = Dive2FO2TextBox.Text
            End If
            Dive2FO2 /= 100
            CheckWhatsEnabeledForm2()
        End If
    End Sub
End Class
