''' <summary>
''' Walks the tutorial forward and back with the form's next and previous buttons. Along the way it
''' checks the step counter, which buttons are enabled, and the feedback text after good and bad
''' practice sequences. At the last step it checks that the tutorial closes back into a new game.
''' </summary>
Public Class TutorialTests
    Inherits GameTest

    ''' <summary>
    ''' Presses next n times, one step each, so NextStep(3) from step 1 reaches step 4.
    ''' </summary>
    Private Sub NextStep(Optional ByVal n As Integer = 1)
        For i As Integer = 1 To n
            f.nextButton.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub TheTutorialWalksThroughItsStepsAndEnds()
        Start()
        Assert.True(f.nextButton.Enabled)
        Assert.False(f.previousbutton.Enabled)
        NextStep()
        Assert.Equal(1, f.tutorial)
        Assert.Equal(1, f.game)
        OnlyDrop(0, 7, 0)
        f.dropcount = 0
        Tick()
        Assert.Equal(0, f.drops(0, 1))
        ' clicks are ignored until step 4, which only paints them
        Click(20)
        Assert.Equal(0, f.curclicks)
        NextStep(3)
        Click(20)
        Assert.Equal(Drawing.Color.White, f.cell(20).BackColor)
        Assert.Equal(0, f.curclicks)
        Assert.True(f.previousbutton.Enabled)
        ' Going back from 4 to 3 and then forward again leaves step 4, so the next three presses
        ' reach step 7.
        f.previousbutton.PerformClick()
        Assert.Equal(3, f.tutorial)
        NextStep()

        ' step 7: match practice
        NextStep(3)
        Assert.Equal(7, f.tutorial)
        ' Practice steps keep next disabled until a correct sequence is entered.
        Assert.False(f.nextButton.Enabled)
        SetCells(76, 4, 78, 5)
        ' Cells valued 4 and 5 fail the match step, while 4 and 4 pass it.
        Click(76, 78, 78)
        Assert.StartsWith(" That was not a valid sequence", f.tutorialRichTextBox.Text)
        Assert.False(f.nextButton.Enabled)
        SetCells(91, 4, 93, 4)
        Click(91, 93, 93)
        Assert.StartsWith("Great!", f.tutorialRichTextBox.Text)
        Assert.True(f.nextButton.Enabled)

        ' step 10: addition practice
        NextStep(3)
        Assert.Equal(10, f.tutorial)
        Assert.False(f.nextButton.Enabled)
        SetCells(106, 5, 108, 5)
        Click(106, 108, 108)
        ' At the addition step an equal pair (5, 5) is refused, but 2, 3, 5 passes because 2 + 3 =
        ' 5.
        Assert.StartsWith("Good try.  that was a valid sequence, however it was a match sequence", f.tutorialRichTextBox.Text)
        Assert.False(f.nextButton.Enabled)
        SetCells(121, 2, 122, 3, 124, 5)
        Click(121, 122, 124, 124)
        Assert.StartsWith("Great!  That was a good addition sequence", f.tutorialRichTextBox.Text)
        Assert.True(f.nextButton.Enabled)

        NextStep()
        Assert.Equal(11, f.tutorial)
        Assert.Equal(0, f.hinder)
        ' Next from step 11 resets both tutorial and game to 0.
        NextStep()
        Assert.Equal(0, f.tutorial)
        Assert.Equal(0, f.game)
        Assert.False(Forms.Formmd5.Visible)
        Assert.Contains("New Game", f.tutorialRichTextBox.Text)
    End Sub
End Class
