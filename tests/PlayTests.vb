''' <summary>
''' Plays games through the form's own buttons, menu items and cells, checking scoring, the sequence
''' rules, how drops fall and land, pausing and Color mode. Most tests start a game and then
''' overwrite chosen cells by index, where index i is row i \ 15, column i Mod 15. The assertions
''' read board layer 0 as a cell's value and layer 2 as a drop mark. Layer 1 is a state: 2 for a
''' pick, and 3 or more after a good sequence. Ticks go straight to Timer1, so timing depends only
''' on tick counts and dropcount.
''' </summary>
Public Class PlayTests
    Inherits GameTest

    Private Sub NewGame()
        Start()
        f.NewGameToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Button256 toggles between starting and ending a game. Ending a game locks every cell from 0
    ''' to 239 and shows Game Over.
    ''' </summary>
    <Fact>
    Public Sub NewGameAndEndGame()
        Start()
        f.NewGameToolStripMenuItem.PerformClick()
        Assert.Equal(1, f.game)
        Assert.Equal("End Game", f.Button256.Text)
        Assert.True(f.cell(16).Visible)
        f.ToolStripMenuEndGame.PerformClick()
        Assert.Equal(0, f.game)
        Assert.Equal("Game Over", f.gameOverLabel.Text)
        Assert.False(f.cell(0).Enabled)
        Assert.False(f.cell(239).Enabled)
        ' The unregistered version asks for registration at each game end.
        Assert.True(Forms.Formmd5.Visible)
        f.Button256.PerformClick()
        Assert.Equal(1, f.game)
        f.Button256.PerformClick()
        Assert.Equal(0, f.game)
    End Sub

    <Fact>
    Public Sub ClickingAMatchSequenceScoresAndAWrongOneIsUndone()
        NewGame()
        ' Cells 76 and 78 are (5,1) and (5,3), and 90 and 92 are (6,0) and (6,2). The match 4 and
        ' 4 scores 8 and leaves both cells at state 3. The pair 3 then 5 is no match, so the score
        ' stays 8 and both cells go back to state 0.
        SetCells(76, 4, 78, 4, 90, 3, 92, 5)
        Click(76, 78, 78)
        Assert.Equal(8, f.score)
        Assert.Equal(3, f.board(5, 1, 1))
        Assert.Equal(3, f.board(5, 3, 1))
        Click(90, 92, 92)
        Assert.Equal(8, f.score)
        Assert.Equal(0, f.board(6, 0, 1))
        Assert.Equal(0, f.board(6, 2, 1))
    End Sub

    <Fact>
    Public Sub SpaceFiresTheSequence()
        NewGame()
        ' Space ends the sequence in place of a second click on 78, and 6 + 6 scores 12.
        SetCells(76, 6, 78, 6)
        Click(76, 78)
        PressSpace()
        Assert.Equal(12, f.score)
        Assert.Equal(3, f.board(5, 3, 1))
    End Sub

    <Fact>
    Public Sub SequenceRules()
        NewGame()
        ' addition: 2 + 3 builds 5, scoring 5 + 2 + 3
        SetCells(16, 2, 17, 3, 18, 5)
        Click(16, 17, 18, 18)
        Assert.Equal(10, f.score)
        ' combination: 2 + 3, 5, 1 + 4 build 5
        SetCells(31, 2, 32, 3, 33, 5, 34, 1, 35, 4, 36, 5)
        ' Starting from 10, the combination sums 2 + 3 + 5 + 1 + 4 + 5 = 20, giving 30. Cell 36 is
        ' (2,6).
        Click(31, 32, 33, 34, 35, 36, 36)
        Assert.Equal(30, f.score)
        Assert.Equal(3, f.board(2, 6, 1))
        ' past the building number, short of it, and a single cell all fail
        SetCells(46, 4, 47, 3, 48, 5)
        Click(46, 47, 48, 48)
        SetCells(61, 2, 62, 5)
        Click(61, 62, 62)
        Click(76, 76)
        Assert.Equal(30, f.score)
        ' Cells 46 and 62 are (3,1) and (4,2). Both are back at state 0 after their failed
        ' sequences.
        Assert.Equal(0, f.board(3, 1, 1))
        Assert.Equal(0, f.board(4, 2, 1))
        ' a cell with a drop on it voids the sequence
        SetCells(91, 5, 93, 5)
        Click(91)
        ' The drop mark on (6,1), cell 91, is set after that cell was picked, so the sequence is
        ' voided when it fires, not when it is clicked.
        f.board(6, 1, 2) = 1
        Click(93, 93)
        Assert.Equal(30, f.score)
    End Sub

    <Fact>
    Public Sub ASequenceLeavesNoOldPickBehind()
        NewGame()
        SetCells(16, 2, 17, 3, 18, 5)
        Click(16, 17, 18, 18)
        ' After a good sequence every slot of selected is back to 0, so no earlier pick leaks into
        ' the next sequence.
        Assert.All(f.selected, Sub(pick) Assert.Equal(0, pick))
    End Sub

    <Fact>
    Public Sub TicksMakeTheDropsFallAndSum()
        NewGame()
        ' Drop 0 starts at (0,7) holding 0. Row 1 offers 9, 1, 9 at columns 6 to 8, so the first
        ' tick moves it straight down onto the 1 with value 0 + 1. After dropspeed - 1 more ticks
        ' it is still in row 1. The next tick takes it to row 2, where columns 6 to 8 hold 2, 9,
        ' 9, so it moves to column 6 with 1 + 2 = 3.
        OnlyDrop(0, 7, 0)
        SetCells(21, 9, 22, 1, 23, 9, 36, 2, 37, 9, 38, 9)
        Tick()
        Assert.Equal(1, f.drops(0, 1))
        Assert.Equal(7, f.drops(0, 2))
        Assert.Equal(1, f.drops(0, 3))
        Tick(f.dropspeed - 1)
        Assert.Equal(1, f.drops(0, 1))
        Tick()
        Assert.Equal(2, f.drops(0, 1))
        Assert.Equal(6, f.drops(0, 2))
        Assert.Equal(3, f.drops(0, 3))
    End Sub

    <Fact>
    Public Sub ACaughtDropScoresAndADropInTheBottomRowEndsTheGame()
        NewGame()
        ' All three cells below (5,7), at (6,6) to (6,8), are in state 3, so none lets the drop
        ' pass. It is caught: 12 goes to the score, the cell takes the value 12, and the drop mark
        ' is cleared.
        OnlyDrop(5, 7, 12)
        For c As Integer = 6 To 8
            f.board(6, c, 1) = 3
        Next
        Tick()
        Assert.Equal(12, f.score)
        Assert.Equal(12, f.board(5, 7, 0))
        Assert.Equal(0, f.board(5, 7, 2))
        ' Row 15 is the bottom row. Setting dropcount to 0 makes the next tick move the drops, and
        ' a drop found there ends the game.
        OnlyDrop(15, 7, 4)
        f.dropcount = 0
        Tick()
        Assert.Equal(0, f.game)
    End Sub

    <Fact>
    Public Sub DripcolorMovesADropToTheLowestCellBelowAndLandsItQuietly()
        NewGame()
        OnlyDrop(3, 7, 4)
        ' Cells 66 to 68 are (4,6) to (4,8), holding 5, 2, 6. The 2 straight below is the lowest,
        ' so the drop moves to (4,7) with 4 + 2 = 6.
        SetCells(66, 5, 67, 2, 68, 6)
        f.dripcolor(0)
        Assert.Equal({4, 7, 6}, {f.drops(0, 1), f.drops(0, 2), f.drops(0, 3)})
        Assert.Equal(1, f.board(4, 7, 2))
        ' straight down is blocked: the lower of the two diagonals wins
        f.board(5, 7, 1) = 3
        ' With (5,7) in state 3, the diagonals are cell 81 = (5,6) holding 2 and cell 83 = (5,8)
        ' holding 5. The drop takes the 2 and reaches 6 + 2 = 8 at column 6.
        SetCells(81, 2, 83, 5)
        f.dripcolor(0)
        Assert.Equal({5, 6, 8}, {f.drops(0, 1), f.drops(0, 2), f.drops(0, 3)})
        ' Blocking row 6 from column 5 to 7 leaves the drop nowhere to go from (5,6), so it lands
        ' there. The cell takes 8, and no message box is shown.
        For c As Integer = 5 To 7
            f.board(6, c, 1) = 3
        Next
        f.dripcolor(0)
        Assert.Equal(8, f.board(5, 6, 0))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Bang2AndBang3FindLowerRowsAndPassTutorialStepTen()
        NewGame()
        ' these two play their sounds from wav files, which are not here
        f.soundfx = False
        f.tutorial = 10
        ' the row above holds other values, so a row read with the wrong divisor fails
        SetCells(61, 1, 62, 1, 63, 1, 76, 2, 77, 3, 78, 5)
        Click(76, 77, 78)
        ' The fourth pick slot is set directly to the building cell 78 before bang2 runs. Success
        ' scores 2 + 3 + 5 = 10 and, at tutorial step 10, enables Next with its praise text.
        f.selected(3) = 78
        f.bang2()
        Assert.Equal(10, f.score)
        Assert.True(f.board(5, 1, 1) >= 3)
        Assert.True(f.nextButton.Enabled)
        Assert.StartsWith("Great!  That was a good addition sequence", f.tutorialRichTextBox.Text)
        f.nextButton.Enabled = False
        SetCells(76, 1, 77, 1, 78, 1, 91, 2, 92, 3, 93, 5)
        ' The same check one row lower: cells 91 to 93 are (6,1) to (6,3), and the score reaches
        ' 10 + 10 = 20.
        Click(91, 92, 93)
        f.selected(3) = 93
        f.bang3()
        Assert.Equal(20, f.score)
        Assert.True(f.board(6, 3, 1) >= 3)
        Assert.True(f.nextButton.Enabled)
        ' a failed bang3 puts its cells back with no dialog of its own
        f.tutorial = 0
        SetCells(106, 4, 108, 5)
        Click(106, 108)
        ' The picks are 106 = (7,1) holding 4 and 108 holding 5, with 108 repeated in the third
        ' slot. 4 does not build 5, so the score stays 20 and (7,1) returns to state 0.
        f.selected(2) = 108
        f.bang3()
        Assert.Equal(20, f.score)
        Assert.Equal(0, f.board(7, 1, 1))
        ' Each of the two good sequences showed the same message once.
        Assert.Equal({"Great Job.  you built 5's.", "Great Job.  you built 5's."}, Messages)
    End Sub

    <Fact>
    Public Sub PauseHoldsTheDropsAndResumes()
        NewGame()
        OnlyDrop(0, 7, 0)
        f.ButtonPauseGame.PerformClick()
        Assert.Equal("Resume", f.ButtonPauseGame.Text)
        Assert.Equal("Resume", f.PauseToolStripMenuItem.Text)
        ' While paused, a tick leaves drop 0 in row 0. After resuming through the menu item, both
        ' captions read Pause again, and a tick with dropcount 0 moves the drop to row 1.
        Tick()
        Assert.Equal(0, f.drops(0, 1))
        f.PauseToolStripMenuItem.PerformClick()
        Assert.Equal("Pause", f.ButtonPauseGame.Text)
        f.dropcount = 0
        Tick()
        Assert.Equal(1, f.drops(0, 1))
    End Sub

    <Fact>
    Public Sub ColorModeStoresItsLineAndScoresWithTheMultiplier()
        Start()
        f.POLColorModeToolStripMenuItem.PerformClick()
        ' Only the pol.dat line, polcolor and the caption change here. The stand panel is checked
        ' only after Button256 starts a game.
        Assert.Equal("1", PolLine(5))
        Assert.Equal(1, f.polcolor)
        Assert.Equal("POLR Color Game", f.Text)
        f.Button256.PerformClick()
        Assert.True(f.stand.Visible)
        ' drop 0 caught on a cell whose value ends in 0, its own colour
        OnlyDrop(5, 7, 10)
        f.board(5, 7, 0) = 20
        For c As Integer = 6 To 8
            f.board(6, c, 1) = 3
        Next
        ' The catch needs two ticks here, with dropcount set before each one. After them, the
        ' multiplier is 1, its label shows, and the score is 10.
        f.dropcount = 1
        Tick()
        f.dropcount = 0
        Tick()
        Assert.Equal(1, f.multiplier)
        Assert.True(f.mult1.Visible)
        Assert.Equal(10, f.score)
        ' the next sequence scores its sum times the multiplier; a catch on another colour
        ' takes its value off and clears the multiplier
        SetCells(91, 3, 93, 3)
        ' 3 + 3 = 6 times multiplier 1 gives 10 + 6 = 16.
        Click(91, 93, 93)
        Assert.Equal(16, f.score)
        OnlyDrop(8, 7, 4)
        ' Drop 4 is caught on a cell holding 5, a different last digit. The score drops to 16 - 4
        ' = 12 and the multiplier returns to 0.
        f.board(8, 7, 0) = 5
        For c As Integer = 6 To 8
            f.board(9, c, 1) = 3
        Next
        f.dropcount = 0
        Tick()
        Assert.Equal(0, f.multiplier)
        Assert.Equal(12, f.score)
        f.ToolStripMenuEndGame.PerformClick()
        f.POLRClassicToolStripMenuItem.PerformClick()
        Assert.Equal("0", PolLine(5))
        Assert.False(f.stand.Visible)
    End Sub
End Class
