Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The program opens on Form1; its Load shows Form2.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DALRETIX.Form1
        End Sub

    End Class

End Namespace
