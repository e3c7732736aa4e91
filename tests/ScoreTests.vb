''' <summary>
''' Covers the high-score tables, the registration dialog, the About box and the help page. Dialog1
''' names a new score, and writescore then createhighscores store entries in scores.dat in score
''' order. readhighscores reloads the table and returns False, after one warning and a reset, when
''' the file was edited. Entry slots follow mode * 30 + difficulty * 5 + rank.
''' </summary>
Public Class ScoreTests
    Inherits GameTest

    ' High scores are for the full version only: these tests begin behind that check.

    <Fact>
    Public Sub ANewHighScoreIsNamedSavedAndShown()
        Start()
        ' With the starting settings (Classic, difficulty 0), Dialog1's OK stores 120 under the
        ' typed name in slot 0, which shows on label easyname1.
        f.score = 120
        Forms.Dialog1.Show()
        Forms.Dialog1.TextBoxName.Text = "Ann"
        Forms.Dialog1.OK_Button.PerformClick()
        Assert.Contains("Ann", File.ReadAllLines("scores.dat"))
        Assert.True(f.readhighscores())
        Assert.Equal(120, f.scores(0))
        Assert.True(Forms.highscores.Visible)
        Assert.Equal("Ann   120", Forms.highscores.easyname1.Text)
        Assert.Equal("POLR Classic High Scores", Forms.highscores.Text)
    End Sub

    <Fact>
    Public Sub ScoresKeepTheirOrderAndATamperedFileIsReset()
        Start()
        ' Color mode at difficulty 2 fills slots 1 * 30 + 2 * 5 = 40 to 44, shown on labels hard1
        ' to hard5.
        f.polcolor = 1
        f.difficulty = 2
        f.score = 50
        f.writescore("Ann")
        f.score = 80
        f.writescore("Bob")
        f.score = 80
        f.writescore("Cid")
        f.createhighscores()
        Assert.True(f.readhighscores())
        ' An equal score goes below the one already stored: Cid's 80 lands under Bob's 80, Ann's
        ' 50 follows, and the empty slots hold nobody with 0.
        Assert.Equal({"Bob", "Cid", "Ann", "nobody"}, f.scorenames.Skip(40).Take(4))
        Assert.Equal({80, 80, 50, 0}, f.scores.Skip(40).Take(4))
        f.score = 0
        ' A score of 0 does not beat the empty slots' 0, so it is no high score.
        Assert.False(f.ishighscore())
        f.loadscorestoform(1)
        Assert.Equal("Cid   80", Forms.highscores.hard2.Text)
        Assert.Equal("POLR Color High Scores", Forms.highscores.Text)

        Dim lines = File.ReadAllLines("scores.dat")
        ' Changing one stored line makes the next read fail with a single warning and reset the
        ' table, so the read after it succeeds on a table of nobody.
        lines(81) = "500"
        File.WriteAllLines("scores.dat", lines)
        Assert.False(f.readhighscores())
        Assert.Equal("High Score tampering detected.  High scores have been reset.", Messages.Single())
        Assert.True(f.readhighscores())
        Assert.All(f.scorenames.Take(60), Sub(name) Assert.Equal("nobody", name))
    End Sub

    <Fact>
    Public Sub ResetHighScoresLeavesATableOfNobody()
        Start()
        f.score = 70
        f.writescore("Ann")
        f.createhighscores()
        f.ResetHighScoresToolStripMenuItem.PerformClick()
        Assert.True(f.readhighscores())
        Assert.Equal("nobody", f.scorenames(0))
        Assert.Equal(0, f.scores(0))
    End Sub

    <Fact>
    Public Sub TheTablesAreForTheFullVersionOnly()
        Start()
        f.showscores.PerformClick()
        f.ShowPOLRColorHighScoresToolStripMenuItem.PerformClick()
        ' Both tables are refused with one message each while the full version is not registered.
        Assert.Equal(2, Messages.Count)
        Assert.StartsWith("This feature is available only in the full version", Messages(0))
    End Sub

    <Fact>
    Public Sub ARegistrationCodeIsStoredAndCheckedAtTheNextStart()
        Start()
        f.RegisterFullVersionToolStripMenuItem.PerformClick()
        Assert.True(Forms.Formmd5.Visible)
        Forms.Formmd5.TextBoxCode.Text = "0123456789ABCDEF"
        Forms.Formmd5.OK_Button.PerformClick()
        Assert.Equal("0123456789ABCDEF", PolLine(1))
        Assert.Single(Messages)
        Restart()
        Assert.False(f.fulver)
        Assert.True(f.RegisterFullVersionToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub AboutShowsTheNameAndVersion()
        Start()
        f.AboutPOLRToolStripMenuItem.PerformClick()
        Assert.True(Forms.AboutBox1.Visible)
        Assert.Equal("Version 1.0.0.0", Forms.AboutBox1.LabelVersion.Text)
    End Sub

    <Fact>
    Public Sub HowToPlayOpensThePageInTheCurrentFolder()
        Start()
        ' Mono finds the page here but can't hand a document to a browser: Access denied (5);
        ' without the page it says the file is missing (2).
        Dim missing = Assert.Throws(Of ComponentModel.Win32Exception)(Sub() f.HowToPlayToolStripMenuItem.PerformClick())
        Assert.Equal(2, missing.NativeErrorCode)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "polrwelcome.htm"), "polrwelcome.htm")
        Dim found = Assert.Throws(Of ComponentModel.Win32Exception)(Sub() f.HowToPlayToolStripMenuItem.PerformClick())
        Assert.Equal(5, found.NativeErrorCode)
    End Sub
End Class
