''' <summary>
''' Shows the registration state, unit system and user details held in the shared Calcs values, and
''' opens the details form so the user can change them. Load reads Calcs only when the form loads,
''' so the labels can go stale. The details form later updates SNLabel and ReStartLabel directly.
''' </summary>
Public Class FormAbout
    Private Sub FormAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' IF REGISTERED 
        If Calcs.Registered = True Then
            REGLabel.Text = "Registered"
            REGLabel.ForeColor = System.Drawing.Color.Green
        Else
            REGLabel.Text = "Not Registered"
            REGLabel.ForeColor = System.Drawing.Color.Red
        End If
        ' IF METRIC
        If Calcs.IsMetric = True Then
            MetImpLabel.Text = "Metric"
        Else
            MetImpLabel.Text = "Imperial"
        End If
        ' LABELS
        UserNameLabel.Text = Calcs.UserName
        EMLabel.Text = Calcs.EMail
        SNLabel.Text = Calcs.SerialNumber
    End Sub

    Private Sub ChangeButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChangeButton.MouseDown
        ' Moving the button to the down position on press and back on release makes it look
        ' pressed. The release also opens the details form.
        ChangeButton.Location = Calcs.BigButtonDownPosition
    End Sub
    Private Sub ChangeButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChangeButton.MouseUp
        ChangeButton.Location = Calcs.BigButtonUpPosition
        ' A form's Load handler runs only on its first show, so these assignments refresh the
        ' boxes on a details form that is already loaded.
        FormDetails.NameTextBox.Text = Calcs.UserName
        FormDetails.EMTextBox.Text = Calcs.EMail
        FormDetails.SNTextBox.Text = Calcs.SerialNumber
        FormDetails.Show()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub
End Class
