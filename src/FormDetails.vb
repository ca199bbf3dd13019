' Edits the shared Calcs user details and unit choice, and saves them to a text file whenever the
' form loses activation. Handlers copy edits into Calcs only while their control has focus, so
' values assigned in code by Load or by FormAbout are not written back. Deactivate then rewrites
' the file from Calcs and shows the about form's restart notice.
Imports System.IO


Public Class FormDetails

    Private Sub FormDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NameTextBox.Text = Calcs.UserName
        EMTextBox.Text = Calcs.EMail
        SNTextBox.Text = Calcs.SerialNumber
        If Calcs.IsMetric = True Then
            MIRadioButton1.Checked = True
        Else
            MIRadioButton2.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Only the serial box writes back to Calcs, so name and e-mail edits do not reach the saved
    ''' file.
    ''' </summary>
    Private Sub SNTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SNTextBox.TextChanged
        ' IF THE TEXTBOX IS FOCUSED
        If SNTextBox.Focused = True Then
            Calcs.SerialNumber = SNTextBox.Text
        End If
    End Sub

    Private Sub FormDetails_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        FormAbout.SNLabel.Text = Calcs.SerialNumber
        ' Deleting the file before opening it in append mode means each save starts a fresh file.
        ' The path is relative, so the file goes in the current working directory.
        If File.Exists("VelvovexRDPSerial.txt") Then File.Delete("VelvovexRDPSerial.txt")
        Dim MyFileQQ As New StreamWriter("VelvovexRDPSerial.txt", True)
        With MyFileQQ
            .WriteLine(Calcs.UserName)
            .WriteLine(Calcs.EMail)
            .WriteLine(Calcs.SerialNumber)
            ' The Boolean is written as its text form, True or False.
            .WriteLine(Calcs.IsMetric)
            .WriteLine("Blank Line for future options")
            .WriteLine("Blank Line for future options")
            .WriteLine("Blank Line for future options")
            .WriteLine("Blank Line for future options")
            .WriteLine("This File Is For Sam's RDP")
            .WriteLine("Contact Me At: sam@divetools.example")
            .Close()
        End With
        FormAbout.ReStartLabel.Visible = True
    End Sub

    Private Sub MIRadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MIRadioButton1.CheckedChanged

        ' IF THE RADIO BUTTON IS FOCUSED
        If MIRadioButton1.Focused = True Then
            If MIRadioButton1.Checked = True Then
                Calcs.IsMetric = True
            Else
                Calcs.IsMetric = False
            End If
        End If
    End Sub

    Private Sub MIRadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MIRadioButton2.CheckedChanged

        ' IF THE RADIO BUTTON IS FOCUSED
        If MIRadioButton2.Focused = True Then
            ' Button 2 stands for imperial, so its checked state sets IsMetric the opposite way.
            If MIRadioButton2.Checked = True Then
                Calcs.IsMetric = False
            Else
                Calcs.IsMetric = True
            End If
        End If

    End Sub
End Class
