Public Class Dialog1

    ''' <summary>
    ''' Enters the name in the table of the game that just ended, saves it and shows the table.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        polr.writescore(TextBoxName.Text)
        polr.createhighscores()
        polr.loadscorestoform(polr.polcolor)
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub
End Class
