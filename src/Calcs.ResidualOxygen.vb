Partial Module Calcs

#Region "CONVERT OXYGEN"
    Public Sub ConvertO2()
        'FORMULA Oxygen = N x SF / OR     N = Number of Halflifes   SF = Surface Interval (minutes) OR =Half Life of Oxygen 
        '  N = 90   OR = 90  (EandC Textbook)
        aNumberOfHalfLifes = SerfaceTimeTotalMinutes / 90

        ' formula WOF to CF = OF / 2^N (number of HLFs
        Dive2StartO2Exp = Dive1O2Exp / 2 ^ aNumberOfHalfLifes

        ' Zero interval shows the first dive's text as typed, without the added one.
        If SerfaceTimeTotalMinutes = 0 Then
            ' Calculations for Residual Oxygen from Previous Dive copy second value from Dive1
            Form2.O21S.Text = Form1.Dive1O2ExpTextBox.Text  ' no surface interval 
        Else
            ' Truncates then adds one, so the shown figure is always above the decayed value: 100
            ' after 90 minutes decays to 50, shown as 51.
            Form2.O21S.Text = Fix(Dive2StartO2Exp) + 1
        End If


    End Sub
#End Region

End Module
