' Fills a grid of buttons from the board array, and lets one button or menu item either end the
' running game or start a new one.
Partial Public Class polr
    Inherits System.Windows.Forms.Form

    Sub initCells()
        Dim row As Integer
        Dim col As Integer
        Dim idx As Integer
        Dim c As Button
        ' Buttons 0 to 14 form row 0, which is cleared and hidden.
        For idx = 0 To 14
            c = cell(idx)
            c.Text = ""
            c.Enabled = True
            c.Visible = False
        Next
        For row = 1 To boardHeight - 1
            For col = 0 To boardWidth - 1
                ' Cells run 15 per row, so row 2, column 3 is button 33.
                idx = row * 15 + col
                c = cell(idx)
                c.Visible = True
                c.Text = board(row, col, 0)
                c.Enabled = True
            Next
        Next
    End Sub

    Private Sub Button256_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button256.Click, NewGameToolStripMenuItem.Click
        tutpic4.Visible = False
        tutpic5.Visible = False
        ' When game is 1, the same control ends the game instead of starting one.
        If game = 1 Then
            Button256.Enabled = False
            gameend()
            Button256.Enabled = True
        Else
            Button256.Enabled = False
            startgame()
            Button256.Enabled = True
        End If
    End Sub
End Class
