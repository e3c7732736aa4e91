Partial Public Class polr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the form's Load. Each of the 240 cells gets its own index as Tag and the same click
    ''' handler, so one handler serves the whole grid and the index matches cell(i).
    ''' </summary>
    Private Sub joincells(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i As Integer = 0 To 239
            cell(i).Tag = i
            AddHandler cell(i).Click, AddressOf cell_Click
        Next
    End Sub

    ''' <summary>
    ''' The Tag set in joincells tells which cell was clicked, so selectIt always receives an index
    ''' from 0 to 239 whatever button raised the event.
    ''' </summary>
    Private Sub cell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        selectIt(sender.Tag)
    End Sub

    ''' <summary>
    ''' The theme flags are one-shot requests. Each flag at 1 is put back to 0 before its call, so a
    ''' request starts or stops the theme once, on the next tick.
    ''' SoundAndMusicAreStoredAndTheMusicFollows sees the music command change only after a Tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If themestarted = 1 Then
            themestarted = 0
            theme()
        End If
        If themestopped = 1 Then
            themestopped = 0
            themestop()
        End If
        ' render runs on every tick, whether the game is paused or not.
        render()
    End Sub

    ''' <summary>
    ''' The button and the menu item share this handler and set both captions together, so they
    ''' always show the same word. pause is 0 while running and 1 while held.
    ''' </summary>
    Private Sub ButtonPauseGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPauseGame.Click, PauseToolStripMenuItem.Click
        If pause = 0 Then
            pause = 1
            ButtonPauseGame.Text = "Resume"
            PauseToolStripMenuItem.Text = "Resume"
        Else
            pause = 0
            ButtonPauseGame.Text = "Pause"
            PauseToolStripMenuItem.Text = "Pause"
        End If
    End Sub

    Private Sub CustomizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomizeToolStripMenuItem.Click
        Form4.Show()
    End Sub

    ''' <summary>
    ''' Both mode items land here: Color mode is polcolor 1, stored as pol.dat line 5.
    ''' </summary>
    Private Sub POLRClassicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles POLRClassicToolStripMenuItem.Click, POLColorModeToolStripMenuItem.Click
        ' Only the Color item gives polcolor 1. Any other sender counts as Classic.
        If sender Is POLColorModeToolStripMenuItem Then
            polcolor = 1
            Me.Text = "POLR Color Game"
        Else
            polcolor = 0
            Me.Text = "POLR Classic Game"
        End If
        ' The check marks and the stand panel are all derived from polcolor, so the two items can
        ' never both be checked, and stand shows only in Color mode.
        POLColorModeToolStripMenuItem.Checked = (polcolor = 1)
        POLRClassicToolStripMenuItem.Checked = (polcolor = 0)
        stand.Visible = (polcolor = 1)
        writepolline(5, polcolor)
    End Sub

    Private Sub ResetHighScoresToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetHighScoresToolStripMenuItem.Click
        ' Slots 0 to 59 cover both tables: 2 modes × 6 difficulties × 5 ranks, the same layout
        ' loadscorestoform reads as mode * 30 + d * 5 + k. createhighscores then stores the
        ' emptied table.
        For i As Integer = 0 To 59
            scorenames(i) = "nobody"
            scores(i) = 0
        Next
        createhighscores()
    End Sub

    ''' <summary>
    ''' The board follows the window. The first resizes come from InitializeComponent, before the
    ''' form has a window and its cells are in place.
    ''' </summary>
    Private Sub polr_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        If IsHandleCreated Then ResizeBoard()
    End Sub
End Class
