''' <summary>
''' Checks start-up in an empty folder: the first start writes a default pol.dat and a 121-line
''' scores.dat that reads back. A later start applies the difficulty and mode edited into pol.dat.
''' Exiting and window resizing are checked too.
''' </summary>
Public Class StartTests
    Inherits GameTest

    <Fact>
    Public Sub FirstStartWritesTheFilesAndTheNextStartReadsTheSettings()
        Start()
        Assert.Equal({"0000000000", "0", "3", "1", "0", "0", "7"}, File.ReadAllLines("pol.dat"))
        Assert.Equal(121, File.ReadAllLines("scores.dat").Length)
        Assert.True(f.readhighscores())
        Assert.Equal(5, f.MenuStrip1.Items.Count)
        Assert.True(f.EasyToolStripMenuItem.Checked)
        Assert.Equal("Turn off Sound FX", f.TurnOnSoundToolStripMenuItem.Text)
        Assert.Equal("POLR Classic Game", f.Text)

        File.WriteAllLines("pol.dat", {"0000000000", "2", "3", "1", "1", "0", "7"})
        Restart()
        Assert.True(f.HardToolStripMenuItem.Checked)
        Assert.False(f.EasyToolStripMenuItem.Checked)
        Assert.Equal(1, f.polcolor)
        Assert.Equal("POLR Color Game", f.Text)
        Assert.True(f.stand.Visible)
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Start()
        f.ExitToolStripMenuItem.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub ResizingTheWindowRelaysTheBoard()
        Start()
        f.Button256.PerformClick()
        ' At height 700 Label1 sits at 650, and the tutorial box sits above the Next button with
        ' 70 pixels to the bottom.
        f.Height = 700
        Assert.Equal(650, f.Label1.Top)
        Assert.Equal(700 - f.tutorialRichTextBox.Height - f.nextButton.Height - 70, f.tutorialRichTextBox.Top)
    End Sub
End Class
