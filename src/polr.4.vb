' Runs the game form's input, sound and board logic: the Space key and cell clicks build a list of
' selected cells in selected() counted by curclicks, and bang() fires it. Each sound routine
' drives its own MCI control. drip(dropnum) moves one drop a row at a time down the shared board
' array, whose last index holds a cell value (0), a cell state (1, where 2 means selected and 3 or
' more blocks), the occupying drop number plus one (2) and a landing marker (3). A drop that
' cannot fall settles, scores through score and multiplier, and hands itself to place().
Partial Public Class polr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Space fires only while game = 1 and pause = 0. With more than one selection, the last stored
    ''' cell is copied into the next free slot before bang(); for example, with curclicks = 3,
    ''' selected(3) takes selected(2). With fewer selections, bang() runs on what is stored.
    ''' e.Handled keeps the key from being processed further.
    ''' </summary>
    Private Sub POLR_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (curclicks > 1) And (game = 1) And (pause = 0) Then
            If e.KeyCode = Keys.Space Then
                selected(curclicks) = selected(curclicks - 1)
                bang()
                e.Handled = True
            End If
        ElseIf ((game = 1) And (pause = 0)) Then
            If e.KeyCode = Keys.Space Then
                bang()
                e.Handled = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Cursor i is read from the embedded resource named "&lt;assembly
    ''' name&gt;.&lt;cursorFileName(i)&gt;" and stored at the same index, so both arrays need at
    ''' least NUM_OF_CURSORS entries.
    ''' </summary>
    Private Sub LoadCustomCursors()
        Dim AsmName As String = System.Reflection.Assembly.GetExecutingAssembly().GetName().Name
        Dim ism As System.IO.Stream
        Dim i As Integer
        For i = 0 To NUM_OF_CURSORS - 1
            ism = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(AsmName + "." + cursorFileName(i))
            customCursors(i) = New Cursor(ism)
        Next i
    End Sub
    ''' <summary>
    ''' Every effect stops and closes its control before reopening the file, so a repeated event
    ''' plays its sound again from the start. Paths are built from the current directory at call
    ''' time.
    ''' </summary>
    Public Sub dink()
        dinkmci.Command = "Stop"
        dinkmci.Command = "Close"
        dinkmci.FileName = My.Computer.FileSystem.CurrentDirectory & "\wav\dink.wav"
        dinkmci.Command = "Open"
        dinkmci.Command = "Play"
    End Sub
    Public Sub cluck()
        cluckmci.Command = "Stop"
        cluckmci.Command = "Close"
        cluckmci.FileName = My.Computer.FileSystem.CurrentDirectory & "\wav\cluck.wav"
        cluckmci.Command = "Open"
        cluckmci.Command = "Play"
    End Sub
    Public Sub levelup()
        levelmci.Command = "Stop"
        levelmci.Command = "Close"
        levelmci.FileName = My.Computer.FileSystem.CurrentDirectory & "\wav\levelup.wav"
        levelmci.Command = "Open"
        levelmci.Command = "Play"
    End Sub
    Public Sub theme()
        thememci.Command = "Stop"
        thememci.Command = "Close"
        ' With Wait off, the MCI commands return without waiting for the music to finish.
        thememci.Wait = False
        ' Int(Rnd() * soundtrackcount) picks a file numbered 0 to soundtrackcount - 1; with 4
        ' tracks and Rnd() = 0.8 it opens "3.mid".
        thememci.FileName = My.Computer.FileSystem.CurrentDirectory & "\mid\" & Int(Rnd() * soundtrackcount) & ".mid"
        thememci.Command = "Open"
        thememci.Command = "Play"
    End Sub
    ''' <summary>
    ''' Leaves the theme control closed, so theme() must reopen it before music plays again.
    ''' </summary>
    Public Sub themestop()
        thememci.Command = "Stop"
        thememci.Command = "Close"
    End Sub
    Public Sub drip()
        dripmci.Command = "Stop"
        dripmci.Command = "Close"
        dripmci.FileName = My.Computer.FileSystem.CurrentDirectory & "\wav\drip.wav"
        dripmci.Command = "Open"
        dripmci.Command = "Play"
    End Sub
    Public Sub hourglass()
        hourglassmci.Command = "Stop"
        hourglassmci.Command = "Close"
        hourglassmci.FileName = My.Computer.FileSystem.CurrentDirectory & "\wav\hourglass.wav"
        hourglassmci.Command = "Open"
        hourglassmci.Command = "Play"
    End Sub
    Public Sub dripclick()
        dripclickmci.Command = "Stop"
        dripclickmci.Command = "Close"
        dripclickmci.FileName = My.Computer.FileSystem.CurrentDirectory & "\wav\dripclick.wav"
        dripclickmci.Command = "Open"
        dripclickmci.Command = "Play"
    End Sub
    Public Sub miss()
        missmci.Command = "Stop"
        missmci.Command = "Close"
        missmci.FileName = My.Computer.FileSystem.CurrentDirectory & "\wav\miss.wav"
        missmci.Command = "Open"
        missmci.Command = "Play"
    End Sub
    Public Sub ending2()
        endingmci.Command = "Stop"
        endingmci.Command = "Close"
        endingmci.Wait = False
        endingmci.FileName = My.Computer.FileSystem.CurrentDirectory & "\wav\ending.wav"
        endingmci.Command = "Open"
        endingmci.Command = "Play"
    End Sub
    Public Sub caught()
        caughtmci.Command = "Stop"
        caughtmci.Command = "Close"
        caughtmci.FileName = My.Computer.FileSystem.CurrentDirectory & "\wav\caught.wav"
        caughtmci.Command = "Open"
        caughtmci.Command = "Play"
    End Sub
    Public Sub badcolor()
        badcolormci.Command = "Stop"
        badcolormci.Command = "Close"
        badcolormci.FileName = My.Computer.FileSystem.CurrentDirectory & "\wav\badcolor.wav"
        badcolormci.Command = "Open"
        badcolormci.Command = "Play"
    End Sub

    ''' <summary>
    ''' l is a cell number. The result depends on the cell's state and occupancy: it adds a
    ''' selection, fires, or only plays a sound.
    ''' </summary>
    Public Sub selectIt(ByVal l As Integer)
        Dim y As Integer
        Dim x As Integer
        ' While selectoverride = 1, clicks change nothing.
        If selectoverride = 1 Then
            Exit Sub
        End If
        ' Tutorial step 4 only whitens the cell and records no selection.
        If tutorial = 4 Then
            cell(l).BackColor = Color.White
            cell(l).ForeColor = Color.Black
            cell(l).Image = blankbox.Image
            Exit Sub
        End If
        ' Cells are numbered 15 per row: l = 37 gives y = 2, x = 7.
        y = Int(l / 15)
        x = l Mod 15


        ' A nonzero occupancy means a drop sits in the cell, which cannot be selected.
        If board(y, x, 2) = 0 Then

            ' Clicking a cell already selected stores it in the next free slot and fires without
            ' raising curclicks. With no stored selection, nothing happens.
            If board(y, x, 1) = 2 And curclicks > 0 Then
                selected(curclicks) = l
                bang()
            ElseIf board(y, x, 1) < 2 Then
                selected(curclicks) = l
                curclicks = curclicks + 1
                cell(l).BackColor = Color.White
                cell(l).ForeColor = Color.Black
                cell(l).Image = blankbox.Image
                If soundfx = True Then
                    cluck()
                End If
                board(y, x, 1) = 2
            ElseIf board(y, x, 1) > 2 Then
                If soundfx = True Then
                    dink()
                End If
            End If
        Else
            If soundfx = True Then
                dripclick()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Advances drop dropnum by one row. drops(n, 1) and drops(n, 2) are its row and column,
    ''' drops(n, 3) its accumulated value, and drops(n, 4) the flag read when it settles.
    ''' </summary>
    Public Sub drip(ByVal dropnum As Integer)
        Dim y As Integer
        Dim newy As Integer
        Dim newx As Integer
        Dim newwhere As Integer
        Dim lowest As Integer = 0
        Dim least As Integer = 0

        ' Leaving the bottom row ends the game. This check also guarantees that row y + 1 exists
        ' for the lookups below.
        y = drops(dropnum, 1) + 1
        'check for dmaned
        If y = boardHeight Then
            'he is dropped of the bottom
            gameend()
            Exit Sub
        End If

        'lowest possible
        y = drops(dropnum, 1)
        newx = drops(dropnum, 2)

        ' The drop's own cell is vacated first. It is restored only if the drop settles.
        board(y, newx, 1) = 0
        board(y, newx, 2) = 0


        ' Cells with state below 3 are open. The open cell with the lowest value wins, and lowest
        ' records the choice: 1 below, 2 left, 3 right, 4 to 7 for ties.
        If board(y + 1, newx, 1) < 3 Then

            lowest = 1
            least = board(y + 1, newx, 0)
            'yes can drop
        End If

        'look down left
        If newx > 0 Then

            If board(y + 1, newx - 1, 1) < 3 Then

                ' least = 0 stands for nothing chosen yet, so an open left cell wins when straight
                ' down is closed or holds 0. An equal value gives tie code 4.
                If (least > board(y + 1, newx - 1, 0)) Or (least = 0) Then
                    lowest = 2
                    least = board(y + 1, newx - 1, 0)
                ElseIf (least = board(y + 1, newx - 1, 0)) Then
                    'same height
                    lowest = 4
                End If
            End If
        End If

        'look down right
        If newx < (boardWidth - 1) Then
            newy = y + 1
            newwhere = newx + 1
            If board(newy, newwhere, 1) < 3 Then
                ' Right ties extend the code: 4 becomes 5 (all three), 1 becomes 6 (below and
                ' right), 2 becomes 7 (left and right). A strictly lower right cell overrides any
                ' tie.
                If (least > board(newy, newwhere, 0)) Or (least = 0) Then
                    lowest = 3
                    least = board(newy, newwhere, 0)
                ElseIf (least = board(newy, newwhere, 0)) Then
                    'same height
                    If lowest = 4 Then
                        lowest = 5
                    ElseIf lowest = 1 Then
                        lowest = 6
                    ElseIf lowest = 2 Then
                        lowest = 7
                    End If
                End If
            End If
        End If

        ' Example: values below 5, left 3, right 3. Below sets 1 with least 5, left is lower and
        ' sets 2 with least 3, right ties and gives 7, so the drop moves to x - 1 or x + 1.
        If lowest = 1 Then
            y = y + 1
            newx = newx
        End If
        If lowest = 2 Then
            y = y + 1
            newx = newx - 1
        End If
        If lowest = 3 Then
            y = y + 1
            newx = newx + 1
        End If
        If lowest = 4 Then
            y = y + 1
            ' Int(Rnd() * 2) is 0 or 1, giving column x - 1 or x.
            newx = newx - 1 + Int(Rnd() * 2)
        End If
        If lowest = 5 Then
            y = y + 1
            newx = newx - 1 + Int(Rnd() * 3)
        End If
        If lowest = 6 Then
            y = y + 1
            newx = newx + Int(Rnd() * 2)
        End If
        If lowest = 7 Then
            y = y + 1
            ' 2 * Int(Rnd() * 2) is 0 or 2, so the drop skips straight down and goes to x - 1 or x
            ' + 1.
            newx = newx - 1 + 2 * Int(Rnd() * 2)
        End If
        ' No open cell below, so the drop settles where it is.
        If lowest = 0 Then
            'CAN'T DROP
            'see if row dropper
            Dim newnum As Integer
            Dim xx As Integer

            y = drops(dropnum, 1)
            xx = drops(dropnum, 2)
            newnum = (y * 15) + xx

            ' The drop's accumulated value becomes the cell's value, and newnum recomputes the
            ' cell number at 15 per row.
            board(y, xx, 0) = drops(dropnum, 3)
            board(y, xx, 2) = 0

            'active state
            If polcolor = 0 Then
                If (soundfx = True) And (y <> 0) Then
                    'caught it
                    caught()
                End If
                ' With polcolor = 0, the plain value is added. Image size follows cellsize 0 to 3.
                score = score + drops(dropnum, 3)
                If cellsize = 3 Then
                    cell(newnum).Image = xlargedropgone1.Image
                ElseIf cellsize = 2 Then
                    cell(newnum).Image = largedropgone.Image
                ElseIf cellsize = 1 Then
                    cell(newnum).Image = dropgonepic.Image
                ElseIf cellsize = 0 Then
                    cell(newnum).Image = dropgonepicsmall.Image
                End If


                board(y, xx, 3) = 1
                ' This path returns right after place() and skips the state reset and
                ' drops(dropnum, 0) update done on the polcolor = 1 path.
                place(dropnum)
                Exit Sub
                'inactive
            ElseIf polcolor = 1 Then
                ' Settling on row 0 does not raise the multiplier. Otherwise it grows by one up to
                ' 10, and each step shows one more indicator.
                If (multiplier < 10) And (y <> 0) Then
                    multiplier = multiplier + 1
                    Select Case multiplier

                        Case 1
                            mult1.Visible = True
                        Case 2
                            mult2.Visible = True
                        Case 3
                            mult3.Visible = True
                        Case 4
                            mult4.Visible = True
                        Case 5
                            mult5.Visible = True
                        Case 6
                            mult6.Visible = True
                        Case 7
                            mult7.Visible = True
                        Case 8
                            mult8.Visible = True
                        Case 9
                            mult9.Visible = True
                        Case 10
                            mult10.Visible = True
                    End Select

                End If

                ' When flag 4 is 1, the score gains multiplier × value: multiplier 3 and value 5
                ' add 15. Otherwise the value is subtracted, the cell is marked 100 and all
                ' indicators and the multiplier reset.
                If drops(dropnum, 4) = 1 Then
                    'up = good
                    score = score + (multiplier * drops(dropnum, 3))
                    drops(dropnum, 4) = 0
                    If cellsize = 2 Then
                        cell(newnum).Image = largedropgone.Image
                    Else
                        cell(newnum).Image = dropgonepic.Image
                    End If

                    board(y, xx, 3) = 1
                Else
                    score = score - drops(dropnum, 3)

                    cell(newnum).Image = gonebad.Image
                    board(y, xx, 3) = 100
                    mult1.Visible = False
                    mult2.Visible = False
                    mult3.Visible = False
                    mult4.Visible = False
                    mult5.Visible = False
                    mult6.Visible = False
                    mult7.Visible = False
                    mult8.Visible = False
                    mult9.Visible = False
                    mult10.Visible = False
                    multiplier = 0

                End If
            End If
            board(y, xx, 1) = 0
            place(dropnum)
            drops(dropnum, 0) = 0
        ElseIf board(y, newx, 2) > 0 Then
            drops(board(y, newx, 2) - 1, 3) = drops(board(y, newx, 2) - 1, 3) + drops(dropnum, 3)
            board(y, newx, 1) = 0
            place(dropnum)
            drops(dropnum, 0) = 1
        Else
            ' The drop moves: it takes the new cell's value into its own, and its occupancy is
            ' stored as dropnum + 1 so that 0 keeps meaning empty. Landing on a selected cell
            ' fires bang().
            drops(dropnum, 1) = y
            drops(dropnum, 2) = newx
            drops(dropnum, 3) = drops(dropnum, 3) + board(y, newx, 0)
            board(y, newx, 2) = dropnum + 1
            If board(y, newx, 1) = 2 Then
                bang()
            End If
        End If
    End Sub

End Class
