Partial Public Class polr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the text of tutorial step tutorial and sets what that step allows: hinder holds the
    ''' drops, selectoverride ignores clicks and bangoverride blocks sequences. From 0 the tutorial
    ''' starts a game at step 1; the last step ends it and sets tutorial back to 0.
    ''' </summary>
    Public Sub tutorialmode()
        ' Only a call with tutorial at 0 starts a game. Calls for later steps keep the game that
        ' is already running.
        If tutorial = 0 Then
            tutorial = 1
            startgame()
        End If
        ' Every step begins fully locked with Next available. The cases below lift only what their
        ' step needs, so a step that names nothing, such as 1 to 3, 5, 6 or 8, leaves the board
        ' read-only while the drops are held.
        hinder = 1
        selectoverride = 1
        bangoverride = 1
        nextButton.Enabled = True
        ' Each step repaints the board from the current values. Picks and hourglasses made in an
        ' earlier step carry over into this one.
        refreshgrid()
        Select Case tutorial
            Case 1
                tutorialRichTextBox.Text = "Welcome to POLR!" & vbNewLine & "The board is a grid of squares. Each square starts with a value from 1 to the maximum random value, shown as its number and its colour." & vbNewLine & "Press Next to go on."
            Case 2
                tutorialRichTextBox.Text = "The drops come in from a hidden row just above the board and first show in the top row. Drops fall one row at a time, always towards the lowest value below them."
            Case 3
                tutorialRichTextBox.Text = "A falling drop gathers the value of every square it passes. When no square below lets it pass, the drop is caught and its value is added to your score. If a drop reaches the bottom row, the game is over."
            Case 4
                ' Step 4 lifts only the click lock. bangoverride stays 1, so the cells turn white
                ' but no sequence can fire yet.
                selectoverride = 0
                tutorialRichTextBox.Text = "You play by clicking squares. Click a few squares now: each one you click turns white."
            Case 5
                tutorialRichTextBox.Text = "Squares you click make a sequence. The last square of a sequence holds the building number. You end a sequence by clicking its last square again, or by pressing Space."
            Case 6
                tutorialRichTextBox.Text = "The simplest sequence is a match sequence: click a square, then a second square with the same value, which is the building number, and click the second one again."
            Case 7
                ' Steps 7 and 10 unlock clicks and sequences and disable Next. The player must
                ' complete the sequence asked for to go on:
                ' Bang2AndBang3FindLowerRowsAndPassTutorialStepTen sees a good addition sequence
                ' at step 10 enable Next again.
                selectoverride = 0
                bangoverride = 0
                nextButton.Enabled = False
                tutorialRichTextBox.Text = "Now make a match sequence: click 2 squares with the same value, then click the second one again."
            Case 8
                ' Step 8 falls back to the full lock set above, so the board stays still while the
                ' addition rule is explained.
                tutorialRichTextBox.Text = "Next comes the addition sequence: click squares whose values add up to the building number, then click the building square and click it again." & vbNewLine & "For example 2 and 3, then a 5."
            Case 9
                ' Step 9 allows free practice with the drops still held, and Next stays enabled so
                ' the player can move on at any time.
                selectoverride = 0
                bangoverride = 0
                tutorialRichTextBox.Text = "If a group of values goes past the building number, or the values end short of it, the sequence is not valid and the squares go back as they were. Try a few addition sequences, then press Next."
            Case 10
                selectoverride = 0
                bangoverride = 0
                nextButton.Enabled = False
                tutorialRichTextBox.Text = "Now make an addition sequence: click squares that add up to the building number, then the building square, and click it again."
            Case 11
                ' Step 11 is the only step that clears hinder, so it is the only step in which the
                ' drops fall.
                hinder = 0
                selectoverride = 0
                bangoverride = 0
                tutorialRichTextBox.Text = "A combination sequence joins several groups that each add up to the building number, for example 2 and 3, then 5, then 1 and 4, and last the 5 you are building." & vbNewLine & "Every square of a good sequence becomes an hourglass. The drops are falling now: play on, and press Next when you are done."
            Case Else
                ' Any step past 11 lands here. Setting tutorial back to 0 means the next call to
                ' tutorialmode starts again at step 1 with a fresh startgame.
                gameend()
                tutorial = 0
                previousbutton.Enabled = False
                tutorialRichTextBox.Text = "That is the end of the tutorial. Press New Game to start a real game, or Next to see the tutorial again."
        End Select
    End Sub

    Private Sub previousbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles previousbutton.Click
        ' Going back is allowed only above step 1. For example, from step 3 tutorial becomes 2,
        ' the button stays enabled, and step 2 is shown again with its own locks. From step 2 it
        ' reaches 1 and the button disables itself.
        If tutorial > 1 Then
            tutorial -= 1
            previousbutton.Enabled = (tutorial > 1)
            tutorialmode()
        End If
    End Sub
End Class
