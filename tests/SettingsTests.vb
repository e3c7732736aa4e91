Public Class SettingsTests
    Inherits GameTest

    <Fact>
    Public Sub DifficultyIsStoredAndTakenByTheNextGame()
        Start()
        ' Hard stores "2", and the next game takes top value 9 and dropspeed 40. Meltdown stores
        ' "5", giving 16 and 22.
        f.HardToolStripMenuItem.PerformClick()
        Assert.Equal("2", PolLine(2))
        f.Button256.PerformClick()
        Assert.Equal(9, f.maxnum)
        Assert.Equal(40, f.dropspeed)
        ' This click ends the Hard game, so the click after the Meltdown choice starts a new one.
        f.Button256.PerformClick()
        f.MeltdownToolStripMenuItem.PerformClick()
        Assert.Equal("5", PolLine(2))
        f.Button256.PerformClick()
        Assert.Equal(16, f.maxnum)
        Assert.Equal(22, f.dropspeed)
    End Sub

    <Fact>
    Public Sub CustomizeStoresSpeedAndTopValueForACustomGame()
        Start()
        f.CustomizeToolStripMenuItem.PerformClick()
        Dim custom = Forms.Form4
        Assert.True(custom.Visible)
        custom.RadioButton3.PerformClick()
        custom.MaskedTextBoxRand.Text = "4"
        custom.Button1.PerformClick()
        Assert.Equal("Select a number greater than 4 for cell value assignment", Messages.Single())
        Assert.Equal("0", PolLine(6))
        ' an empty box is refused the same way
        custom.MaskedTextBoxRand.Text = ""
        custom.Button1.PerformClick()
        Assert.Equal(2, Messages.Count)
        Assert.Equal(Messages(0), Messages(1))
        custom.MaskedTextBoxRand.Text = "20"
        custom.Button1.PerformClick()
        Assert.Equal({"3", "20"}, File.ReadAllLines("pol.dat").Skip(5))
        f.PlayCustomToolStripMenuItem.PerformClick()
        Assert.Equal("6", PolLine(2))
        f.Button256.PerformClick()
        Assert.Equal(20, f.maxnum)
        Assert.Equal(35, f.dropspeed)
    End Sub

    <Fact>
    Public Sub BoardSizeIsStoredAndTheBoardRelaid()
        Start()
        ' before the first game the drops have no speed yet: the timer stays off
        f.MediumToolStripMenuItem1.PerformClick()
        Assert.Equal("1", PolLine(3))
        Assert.False(f.Timer1.Enabled)
        f.Button256.PerformClick()
        ' The cell width follows the size: 30 for small, 37 for medium and 52 for extra large.
        Assert.Equal(37, f.cell(16).Width)
        SetCells(76, 4, 78, 4)
        Click(76)
        ' A pick at (5,1) and state 3 at (5,5) are set before the size change, to see what the
        ' re-lay keeps.
        f.board(5, 5, 1) = 3
        Tick()
        f.SmallToolStripMenuItem.PerformClick()
        Assert.Equal("0", PolLine(3))
        Assert.Equal(30, f.cell(16).Width)
        ' Cells sit edge to edge at the new width.
        Assert.Equal(f.cell(16).Left + 30, f.cell(17).Left)
        Assert.True(f.cell(16).Visible)
        ' Row 0 stays hidden while row 1 shows, so the double flip around the re-lay brings back
        ' each cell's earlier visibility.
        Assert.False(f.cell(1).Visible)
        ' settled cells are repainted; the pick and the hourglass stay
        Assert.Equal(0, f.board(1, 1, 1))
        Assert.Equal(2, f.board(5, 1, 1))
        Assert.True(f.board(5, 5, 1) >= 3)
        Assert.True(f.Timer1.Enabled)
        f.ExtraLargeToolStripMenuItem.PerformClick()
        Assert.Equal("3", PolLine(3))
        Assert.Equal(52, f.cell(16).Width)
    End Sub

    <Fact>
    Public Sub SoundAndMusicAreStoredAndTheMusicFollows()
        Start()
        f.TurnOnSoundToolStripMenuItem.PerformClick()
        Assert.Equal("Turn on Sound FX", f.TurnOnSoundToolStripMenuItem.Text)
        Assert.Equal("0", PolLine(4))
        f.Button256.PerformClick()
        f.TurnOnMusicToolStripMenuItem.PerformClick()
        Assert.Equal("2", PolLine(4))
        Tick()
        Assert.Equal("Play", f.thememci.Command)
        Assert.EndsWith(".mid", f.thememci.FileName)
        f.TurnOnSoundToolStripMenuItem.PerformClick()
        Assert.Equal("3", PolLine(4))
        f.TurnOnMusicToolStripMenuItem.PerformClick()
        Assert.Equal("1", PolLine(4))
        Tick()
        Assert.Equal("Close", f.thememci.Command)
    End Sub
End Class
