Public Class Formmd5

    ''' <summary>
    ''' Stores the code as pol.dat line 1. POLR_Load checks it at the next start.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        polr.writepolline(1, TextBoxCode.Text)
        MessageBox.Show("Your registration code has been stored. POLR will check it the next time it starts.")
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub
End Class
