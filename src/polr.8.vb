Partial Public Class polr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws one frame and advances every per-frame counter: score flash, speed and randomness
    ''' notices, cursor, drip timing, vanish states, hourglass timers and drop animations. Each call
    ''' is one step of all of these, so calling it more often speeds every animation up. It can also
    ''' end the game through gameend.
    ''' </summary>
    Public Sub render()
        ' n1 serves two purposes within one call. In a drop cell it is the drop index, board(r, c,
        ' 2) - 1. In a timing cell it is the hourglass step, cellstate - 3. Both uses share this
        ' single variable, so any new code that reads it must set it first. Otherwise it sees
        ' whatever value the last cell to write it left behind, which may be a drop index or a
        ' step count from another cell.
        Dim n1 As Integer

        ' A score change restarts the six-frame display. A second change during the display
        ' replaces the shown value rather than adding to it.
        If oldscore <> score Then
            ' Setting pbp to 0 here, before the display block below reads it, makes the new
            ' difference appear on this same call rather than one call later. A change seen
            ' halfway through a display, with pbp at 3 for example, therefore starts over and gets
            ' the full run of visible frames again.
            pbp = 0
            ' scorediff is the raw change and may be negative. A score going from 50 to 35 gives
            ' -15, which is shown as it is. Only the change since the previous call is measured,
            ' because oldscore is set to score at the end of every call.
            scorediff = score - oldscore
        End If

        ' scorediff keeps this block running after the score settles. Frames with pbp 0 to 4 show
        ' the difference; pbp 5 clears it and zeroes scorediff, so the block stops on the next
        ' call. Example: a score going from 100 to 130 shows 30 for five frames.
        If oldscore <> score Or scorediff <> 0 Then
            ' Cases 0 to 4 all write the same value, so each visible frame rewrites the label with
            ' the current scorediff. A pbp above 5 matches no case and writes nothing, and the Mod
            ' below then brings it back into the range 0 to 5.
            Select Case pbp
                Case 0
                    ' The number is converted to text on assignment. So 30 appears as "30" and -15
                    ' as "-15", with no plus sign or other formatting added.
                    Pleasewaitlabel.Text = scorediff
                Case 1
                    Pleasewaitlabel.Text = scorediff
                Case 2
                    Pleasewaitlabel.Text = scorediff
                Case 3
                    Pleasewaitlabel.Text = scorediff
                Case 4
                    Pleasewaitlabel.Text = scorediff
                Case 5
                    ' On the sixth frame the label is written and then emptied at once, so this
                    ' frame never shows the value. Zeroing scorediff is what lets the outer If
                    ' become false on later calls, once oldscore has caught up with score.
                    Pleasewaitlabel.Text = scorediff
                    scorediff = 0
                    Pleasewaitlabel.Text = ""
            End Select
            ' pbp cycles 0, 1, 2, 3, 4, 5 and back to 0. After the clearing frame it already
            ' stands at 0, which is the same value a new score change would set, so the next
            ' display always starts from its first frame.
            pbp = (pbp + 1) Mod 6
        End If
        ' This must come after both checks above. Moving it earlier would make every score change
        ' look like no change.
        oldscore = score


        ' Any nonzero value starts the notice. Each call adds one, and the label hides once the
        ' count wraps to 0 at 20, so an integer start of 1 keeps it up for 18 frames. randincrease
        ' below follows the same rule.
        If speedincreased Then
            ' Example: a count starting at 15 produces 16, 17, 18, 19 and then 0, so the label
            ' shows for four calls and is hidden on the fifth. If it holds -1, the first call
            ' gives (1 + -1) Mod 20 = 0, so the label is set visible and hidden again within that
            ' one call.
            speedincreased = (1 + speedincreased) Mod 20
            ' Visible is set on every counting call, not just the first. So the label stays up for
            ' the whole count even if other code hides it in between.
            SpeedLabel.Visible = True
            If speedincreased = 0 Then
                SpeedLabel.Visible = False
            End If
        End If
        If randincrease Then
            ' This uses the same arithmetic as the speed notice. A count that starts at 19 ends on
            ' the very next call, because 20 Mod 20 is 0, so the label is set visible and hidden
            ' in the same call and never appears.
            randincrease = (1 + randincrease) Mod 20
            RandLabel.Visible = True
            If randincrease = 0 Then
                RandLabel.Visible = False
            End If
        End If
       

        ' The score label is rewritten on every call, paused or not, so it always matches score.
        ' The difference label beside it can stay up for up to five more frames after the score
        ' stops changing.
        LabelScore.Text = "Score: " & score
        ' Shows one wand image per call. The Mod keeps wandnumber in 0 to NUM_OF_CURSORS - 1, so
        ' customCursors needs at least that many entries.
        Cursor = customCursors(wandnumber)
        wandnumber = (wandnumber + 1) Mod NUM_OF_CURSORS


        Dim I As Integer

        ' Example: dropspeed 40 falls in 37 to 43, so I = 6 and the reset threshold is 43 + 30 =
        ' 73. dropspeed 65 gives I = 12 and a threshold of 103. The six ranges join with no gaps
        ' from 24 up to 70.
        Select Case dropspeed
            Case 61 To 70
                I = 12
            Case 51 To 60
                I = 10
            Case 44 To 50
                I = 9
            Case 37 To 43
                I = 6
            Case 30 To 36
                I = 4
            Case 24 To 29
                I = 2
            ' Any dropspeed below 24 or above 70, zero and negative values included, gives I = 0.
            ' That is the shortest hourglass, which resets once cellstate passes 43.
            Case Else
                I = 0
        End Select

        ' Cells, timers and vanish states change only while pause is 0 and game is 1. The score
        ' flash, notices and cursor above still update in any state.
        If (pause = 0) And (game = 1) Then
            ' Sounds play only on the call where dropcount has wrapped to 0 and hinder is 0. First
            ' comes one general drip, then one drip per cell holding a drop, scanning from row
            ' boardHeight - 1 back to row 0. board(r, c, 2) holds the drop index plus one, so the
            ' index passed is that value minus one.
            If dropcount = 0 And game = 1 And hinder = 0 Then
                ' Only this single general drip is gated by soundfx.
                If soundfx Then
                    drip()
                End If

                ' dropn is written fresh before each per-drop call below, so it never carries a
                ' value from one cell to the next.
                Dim dropn As Integer

                ' Rows are scanned from the bottom up and columns left to right. When several
                ' drops are on the board, the lowest ones are passed to drip first.
                For r As Integer = boardHeight - 1 To 0 Step -1
                    For c As Integer = 0 To boardWidth - 1
                        ' Only values above zero pass the test. So an empty cell (0) is skipped,
                        ' and so is a negative entry.
                        Dim dripPoints As Integer = board(r, c, 2)
                        If dripPoints > 0 Then
                            dropn = board(r, c, 2) - 1
                            ' This per-drop call sits outside the soundfx check. It therefore runs
                            ' for every drop cell on a drip frame whether soundfx is set or not.
                            drip(dropn)

                        End If

                    Next
                Next
            End If

            ' cellvalue, cellstate and n are shared across all cells, and each is overwritten at
            ' the start of every cell before it is read.
            Dim cellvalue As Integer
            Dim cellstate As Integer
            Dim n As Integer

            ' Cells are stored row-major as n = r * boardWidth + c. With boardWidth 8, row 2,
            ' column 3 is cell(19). cell must hold at least boardHeight * boardWidth buttons.
            For r As Integer = 0 To boardHeight - 1

                ' Within each row, the columns run left to right, so cells are visited in
                ' increasing n: 0, 1, 2 and so on up to boardHeight * boardWidth - 1.
                For c As Integer = 0 To boardWidth - 1


                    n = r * boardWidth + c
                    Dim m1 As Button
                    ' m1 and cell(n) refer to the same button, so a write through either name
                    ' changes the same control.
                    m1 = cell(n)
                    ' Both values are read once, before the vanish step runs. Later tests in this
                    ' pass therefore use the values as they were on entry, even after board(r, c,
                    ' 1) has been changed further down.
                    cellvalue = board(r, c, 0)
                    cellstate = board(r, c, 1)
                    Dim skip As Integer
                    ' A VB local declared without an initializer inside a loop keeps its value
                    ' from the previous pass. Without this line, skip would stay 1 after the first
                    ' vanishing cell and block painting of every cell after it.
                    skip = 0


                    ' A nonzero board(r, c, 3) marks a vanishing cell. skip = 1 stops the colour,
                    ' timer and drop painting below from overwriting its image this frame. States
                    ' 1 to 3 pick the frame for the current cellsize. A cellsize outside 0 to 3
                    ' leaves the button's previous image.
                    If board(r, c, 3) Then
                        skip = 1
                        If board(r, c, 3) = 1 Then
                            If cellsize = 3 Then
                                m1.Image = xlargedropgone1.Image
                            ElseIf cellsize = 2 Then
                                m1.Image = largedropgone.Image
                            ElseIf cellsize = 1 Then
                                m1.Image = dropgonepic.Image
                            ElseIf cellsize = 0 Then
                                m1.Image = dropgonepicsmall.Image
                            End If
                        End If

                        ' States 1, 2 and 3 are not changed until the step further down. So only
                        ' one of these three picture blocks runs for a cell in a pass, unlike the
                        ' 100 to 102 chain, which cascades.
                        If board(r, c, 3) = 2 Then
                            If cellsize = 3 Then
                                m1.Image = xlargedropgone2.Image
                            ElseIf cellsize = 2 Then
                                m1.Image = largedropgone2.Image
                            ElseIf cellsize = 1 Then
                                m1.Image = dropgonepic2.Image
                            ElseIf cellsize = 0 Then
                                m1.Image = dropgonepicsmall2.Image
                            End If
                        End If

                        If board(r, c, 3) = 3 Then
                            If cellsize = 3 Then
                                m1.Image = xlargedropgone3.Image
                            ElseIf cellsize = 2 Then
                                m1.Image = largedropgone3.Image
                            ElseIf cellsize = 1 Then
                                m1.Image = dropgone3.Image
                            ElseIf cellsize = 0 Then
                                m1.Image = dropgonepicsmall3.Image
                            End If
                        End If

                        ' These three checks are separate Ifs, not ElseIf. A cell set to 100 is
                        ' bumped to 101, then to 102, within this same pass. So it plays badcolor
                        ' and returns to 0 in a single frame, with gonebad left as its image.
                        If board(r, c, 3) = 100 Then
                            ' gonebad has no per-size versions, so the same picture is used at
                            ' every cellsize.
                            m1.Image = gonebad.Image
                            board(r, c, 3) = board(r, c, 3) + 1
                        End If

                        If board(r, c, 3) = 101 Then
                            m1.Image = gonebad.Image
                            board(r, c, 3) = board(r, c, 3) + 1
                        End If

                        If board(r, c, 3) = 102 Then
                            If soundfx Then
                                ' Since 100 and 101 both fall straight through to 102, badcolor
                                ' plays on the very frame a cell is set to 100, as long as soundfx
                                ' is on. A cell set directly to 101 or 102 takes the same path
                                ' from that point on.
                                badcolor()

                            End If
                            m1.Image = gonebad.Image
                            ' The vanish state is now 0, but skip stays 1 for this pass. Ordinary
                            ' painting of this cell therefore resumes only on the next call.
                            board(r, c, 3) = 0
                        End If

                        ' Ordinary vanish states step 1, 2, 3, and then (3 + 1) Mod 4 = 0. The
                        ' animation lasts three frames and the cell is painted normally again on
                        ' the fourth. This runs after the 100 to 102 checks, which always leave
                        ' the cell at 0, so it never touches that sequence.
                        If board(r, c, 3) < 100 And board(r, c, 3) > 0 Then
                            ' A state above 102, or below 0, matches none of these tests and is
                            ' never changed here. Such a cell would stay skipped and show its last
                            ' picture on every frame.
                            board(r, c, 3) = (1 + board(r, c, 3)) Mod 4
                        End If

                    End If

                    ' Only a cell whose vanish state was 0 when the pass reached it gets past this
                    ' test. A cell that left the vanish sequence during this pass waits until the
                    ' next call.
                    If skip = 0 Then
                        If board(r, c, 2) Then
                            ' n1 is not reset per cell. It is set here only for a cell holding a
                            ' drop, and read below as that drop's index into dropani and drops.
                            n1 = board(r, c, 2) - 1
                        End If

                        ' Background and colour image are painted only while board(r, c, 1) is 0.
                        ' For an empty cell, the no-drop branch below then sets it to 1, so later
                        ' frames leave the button's colour alone until the timer resets it to 0.
                        ' Cells holding a drop keep 0 and are repainted every frame.
                        If cellstate = 0 Then
                            ' Black is the default text colour. Only remainders 2, 3, 5, 7 and 8
                            ' switch it to white below, so remainders 0, 1, 4, 6 and 9, and row 0,
                            ' all keep black.
                            m1.ForeColor = Color.Black

                            ' Row 0 is always drawn as a grey blank and never shows a number,
                            ' whatever its value.
                            If r = 0 Then
                                m1.BackColor = Color.Gray ' "Gray"
                                ' blankbox is used for row 0 at every cellsize, whereas the
                                ' numbered rows below pick one of four sized pictures.
                                m1.Image = (blankbox.Image)

                            Else
                                ' VB Mod keeps the sign of the dividend. A negative cellvalue
                                ' therefore gives a negative remainder, matches no case, and keeps
                                ' the cell's previous image and colour. Example: 27 Mod 10 = 7
                                ' picks DarkRed.
                                Select Case cellvalue Mod 10
                                    Case 0
                                        ' Each remainder has four pictures, one per cellsize: 3
                                        ' uses the xl set, 2 the plain set, 1 the m set and 0 the
                                        ' s set. Any other cellsize leaves the picture unchanged,
                                        ' but the back colour is still set.
                                        If cellsize = 3 Then
                                            m1.Image = (blankboxxl0.Image)
                                        ElseIf cellsize = 2 Then
                                            m1.Image = (blankbox0.Image)
                                        ElseIf cellsize = 1 Then
                                            m1.Image = (blankboxm0.Image)
                                        ElseIf cellsize = 0 Then
                                            m1.Image = (blankboxs0.Image)
                                        End If
                                        m1.BackColor = Color.DodgerBlue '"DodgerBlue"
                                    Case 1
                                        ' In FromArgb the first argument, 255, is the alpha, so
                                        ' the colour is fully opaque. The other three arguments
                                        ' give the red, green and blue parts.
                                        m1.BackColor = Color.FromArgb(255, 145, 214, 219)
                                        If cellsize = 3 Then
                                            m1.Image = (blankboxxl1.Image)
                                        ElseIf cellsize = 2 Then
                                            m1.Image = (blankbox1.Image)
                                        ElseIf cellsize = 1 Then
                                            m1.Image = (blankboxm1.Image)
                                        ElseIf cellsize = 0 Then
                                            m1.Image = (blankboxs1.Image)
                                        End If

                                    ' Example: cellvalue 42 gives 42 Mod 10 = 2, so the cell gets
                                    ' the blue background and white text. The text written later
                                    ' still shows the full 42, because only the colour depends on
                                    ' the last digit.
                                    Case 2
                                        If cellsize = 3 Then
                                            m1.Image = (blankboxxl2.Image)
                                        ElseIf cellsize = 2 Then
                                            m1.Image = (blankbox2.Image)
                                        ElseIf cellsize = 1 Then
                                            m1.Image = (blankboxm2.Image)
                                        ElseIf cellsize = 0 Then
                                            m1.Image = (blankboxs2.Image)
                                        End If
                                        m1.BackColor = Color.FromArgb(255, 1, 20, 252) '"Blue"
                                        m1.ForeColor = Color.White
                                    Case 3
                                        If cellsize = 3 Then
                                            m1.Image = (blankboxxl3.Image)
                                        ElseIf cellsize = 2 Then
                                            m1.Image = (blankbox3.Image)
                                        ElseIf cellsize = 1 Then
                                            m1.Image = (blankboxm3.Image)
                                        ElseIf cellsize = 0 Then
                                            m1.Image = (blankboxs3.Image)
                                        End If
                                        m1.BackColor = Color.Indigo '"Indigo"
                                        m1.ForeColor = Color.White
                                    ' Values 4, 14 and 104 all share this yellow look, since only
                                    ' the remainder picks the case.
                                    Case 4
                                        If cellsize = 3 Then
                                            m1.Image = (blankboxxl4.Image)
                                        ElseIf cellsize = 2 Then
                                            m1.Image = (blankbox4.Image)
                                        ElseIf cellsize = 1 Then
                                            m1.Image = (blankboxm4.Image)
                                        ElseIf cellsize = 0 Then
                                            m1.Image = (blankboxs4.Image)
                                        End If
                                        m1.BackColor = Color.Yellow


                                    Case 5
                                        ' Here the back colour is set before the picture, unlike
                                        ' most cases. The order makes no difference, because each
                                        ' line sets a separate property.
                                        m1.BackColor = Color.FromArgb(255, 45, 67, 100)
                                        m1.ForeColor = Color.White
                                        If cellsize = 3 Then
                                            m1.Image = (blankboxxl5.Image)
                                        ElseIf cellsize = 2 Then
                                            m1.Image = (blankbox5.Image)
                                        ElseIf cellsize = 1 Then
                                            m1.Image = (blankboxm5.Image)
                                        ElseIf cellsize = 0 Then
                                            m1.Image = (blankboxs5.Image)
                                        End If
                                    Case 6
                                        m1.BackColor = Color.PaleVioletRed '"PaleVioletRed"
                                        If cellsize = 3 Then
                                            m1.Image = (blankboxxl6.Image)
                                        ElseIf cellsize = 2 Then
                                            m1.Image = (blankbox6.Image)
                                        ElseIf cellsize = 1 Then
                                            m1.Image = (blankboxm6.Image)
                                        ElseIf cellsize = 0 Then
                                            m1.Image = (blankboxs6.Image)
                                        End If
                                    Case 7
                                        m1.BackColor = Color.DarkRed '"DarkRed"
                                        m1.ForeColor = Color.White
                                        If cellsize = 3 Then
                                            m1.Image = (blankboxxl7.Image)
                                        ElseIf cellsize = 2 Then
                                            m1.Image = (blankbox7.Image)
                                        ElseIf cellsize = 1 Then
                                            m1.Image = (blankboxm7.Image)
                                        ElseIf cellsize = 0 Then
                                            m1.Image = (blankboxs7.Image)
                                        End If
                                    Case 8
                                        ' This very dark custom colour is one of the five
                                        ' remainders that switch the text to white.
                                        m1.BackColor = Color.FromArgb(255, 32, 32, 49)
                                        m1.ForeColor = Color.White
                                        If cellsize = 3 Then
                                            m1.Image = (blankboxxl8.Image)
                                        ElseIf cellsize = 2 Then
                                            m1.Image = (blankbox8.Image)
                                        ElseIf cellsize = 1 Then
                                            m1.Image = (blankboxm8.Image)
                                        ElseIf cellsize = 0 Then
                                            m1.Image = (blankboxs8.Image)
                                        End If
                                    Case 9
                                        ' Remainder 9 is the last case. With the Mod above, every
                                        ' cellvalue of zero or more lands in exactly one of these
                                        ' ten cases.
                                        m1.BackColor = Color.Green '"Green"
                                        If cellsize = 3 Then
                                            m1.Image = (blankboxxl9.Image)
                                        ElseIf cellsize = 2 Then
                                            m1.Image = (blankbox9.Image)
                                        ElseIf cellsize = 1 Then
                                            m1.Image = (blankboxm9.Image)
                                        ElseIf cellsize = 0 Then
                                            m1.Image = (blankboxs9.Image)
                                        End If

                        
                                End Select

                            End If

                        End If
                        ' A 0 in board(r, c, 2) means the cell holds no drop. Only then does
                        ' board(r, c, 1) act as the cell's state: 0 repaints, 1 is left as is, 2
                        ' is a white blank, and 3 and above count the hourglass.
                        If board(r, c, 2) = 0 Then
                            ' In this branch the vanish state is always 0, since any nonzero state
                            ' set skip earlier. The outcome therefore depends on cellstate alone.
                            If cellstate = 0 And board(r, c, 3) = 0 Then
                                board(r, c, 1) = 1
                                If r <> 0 Then
                                    ' The number is written only on the frame that moves the cell
                                    ' from 0 to 1. A value changed while the cell sits at 1 is not
                                    ' shown until something puts it back to 0.
                                    m1.Text = (cellvalue)
                                End If
                            ElseIf cellstate = 2 Then
                                ' State 2 is never changed here. The white blank is repainted on
                                ' every frame and the text is left alone, so the cell stays white
                                ' until other code writes board(r, c, 1). Because this test comes
                                ' before the hourglass tests, 2 is never counted as a timer step.
                                m1.Image = (blankbox.Image)
                                m1.BackColor = Color.White

                            ElseIf cellstate > (43 + (5 * I)) Then
                                cell(n).Image = (blankbox.Image)
                                ' Returning board(r, c, 1) to 0 makes the next call repaint the
                                ' colour picture and move the state back to 1. On this call only
                                ' the blank and the number appear.
                                board(r, c, 1) = 0
                                m1.Image = (blankbox.Image)
                                ' Unlike the state 0 path, this write has no row 0 check. It reads
                                ' the board directly instead of cellvalue, but both hold the same
                                ' number at this point.
                                m1.Text = board(r, c, 0)
                            ElseIf cellstate >= 3 Then
                                ' The number stays hidden for the whole count and comes back only
                                ' on the reset frame.
                                m1.Text = ""
                                ' The stored state goes up by one on each call, but n1 below uses
                                ' the value from the start of this pass. So the first counting
                                ' frame has n1 = 0. Example: a cell set to 3 shows picture 0 now
                                ' and holds 4 for the next call.
                                board(r, c, 1) = board(r, c, 1) + 1

                                ' From here on, n1 holds the hourglass step for this cell, no
                                ' longer a drop index.
                                n1 = cellstate - 3


                                ' The four cellsize blocks share one schedule and differ only in
                                ' their picture set. A step that matches no case keeps the picture
                                ' from an earlier frame. With I = 0 the pictures fall on the even
                                ' steps 0 to 40 except 34, so most pictures hold for two frames
                                ' and picture 16 holds for four, steps 32 to 35.
                                Select Case cellsize
                                    Case 0

                                        ' With I = 6 the matched steps are 0, 2, 4, 12, 14, 16,
                                        ' 18, 26, 28, 30, 32, 40, 42, 44, 46, 54, 56, 60, 62 and
                                        ' 70. Picture 2 therefore holds for eight frames, and the
                                        ' last picture appears at step 70, which is cellstate 73,
                                        ' one call before the reset.
                                        Select Case n1
                                            Case 0
                                                m1.Image = (hourglasssmall0.Image)
                                            Case 2
                                                m1.Image = (hourglasssmall1.Image)
                                            Case 4
                                                m1.Image = (hourglasssmall2.Image)
                                            Case (6 + I)
                                                m1.Image = (hourglasssmall3.Image)
                                            Case (8 + I)
                                                m1.Image = (hourglasssmall4.Image)
                                            Case (10 + I)
                                                m1.Image = (hourglasssmall5.Image)
                                            Case (12 + I)
                                                m1.Image = (hourglasssmall6.Image)
                                            Case (14 + 2 * I)
                                                m1.Image = (hourglasssmall7.Image)
                                            Case (16 + 2 * I)
                                                m1.Image = (hourglasssmall8.Image)
                                            Case (18 + 2 * I)
                                                m1.Image = (hourglasssmall9.Image)
                                            Case (20 + 2 * I)
                                                m1.Image = (hourglasssmall10.Image)
                                            Case (22 + 3 * I)
                                                m1.Image = (hourglasssmall11.Image)
                                            Case (24 + 3 * I)
                                                m1.Image = (hourglasssmall12.Image)
                                            Case (26 + 3 * I)
                                                m1.Image = (hourglasssmall13.Image)
                                            Case (28 + 3 * I)
                                                m1.Image = (hourglasssmall14.Image)
                                            Case (30 + 4 * I)
                                                m1.Image = (hourglasssmall15.Image)
                                            Case (32 + 4 * I)
                                                m1.Image = (hourglasssmall16.Image)
                                            Case (36 + 4 * I)
                                                m1.Image = (hourglasssmall17.Image)
                                            Case (38 + 4 * I)
                                                m1.Image = (hourglasssmall18.Image)
                                            Case (40 + 5 * I)
                                                m1.Image = (hourglasssmall19.Image)
                                        End Select
                                    Case 1

                                        ' The case values here are the same expressions as in the
                                        ' small block. A change to the schedule must be made in
                                        ' all four size blocks, or the sizes will run out of step
                                        ' with each other.
                                        Select Case n1
                                            Case 0
                                                m1.Image = (hourglassmed0.Image)
                                            Case 2
                                                m1.Image = (hourglassmed1.Image)
                                            Case 4
                                                m1.Image = (hourglassmed2.Image)
                                            Case (6 + I)
                                                m1.Image = (hourglassmed3.Image)
                                            Case (8 + I)
                                                m1.Image = (hourglassmed4.Image)
                                            Case (10 + I)
                                                m1.Image = (hourglassmed5.Image)
                                            Case (12 + I)
                                                m1.Image = (hourglassmed6.Image)
                                            Case (14 + 2 * I)
                                                m1.Image = (hourglassmed7.Image)
                                            Case (16 + 2 * I)
                                                m1.Image = (hourglassmed8.Image)
                                            Case (18 + 2 * I)
                                                m1.Image = (hourglassmed9.Image)
                                            Case (20 + 2 * I)
                                                m1.Image = (hourglassmed10.Image)
                                            Case (22 + 3 * I)
                                                m1.Image = (hourglassmed11.Image)
                                            Case (24 + 3 * I)
                                                m1.Image = (hourglassmed12.Image)
                                            Case (26 + 3 * I)
                                                m1.Image = (hourglassmed13.Image)
                                            Case (28 + 3 * I)
                                                m1.Image = (hourglassmed14.Image)
                                            Case (30 + 4 * I)
                                                m1.Image = (hourglassmed15.Image)
                                            Case (32 + 4 * I)
                                                m1.Image = (hourglassmed16.Image)
                                            Case (36 + 4 * I)
                                                m1.Image = (hourglassmed17.Image)
                                            Case (38 + 4 * I)
                                                m1.Image = (hourglassmed18.Image)
                                            Case (40 + 5 * I)
                                                m1.Image = (hourglassmed19.Image)
                                        End Select


                                    Case 2

                                        ' With I = 12 the matched steps are 0, 2, 4, 18, 20, 22,
                                        ' 24, 38, 40, 42, 44, 58, 60, 62, 64, 78, 80, 84, 86 and
                                        ' 100. Step 100 is cellstate 103, the last value not above
                                        ' the threshold 43 + 60, so the final picture always gets
                                        ' exactly one frame before the reset.
                                        Select Case n1
                                            Case 0
                                                m1.Image = (hourglass0.Image)
                                            Case 2
                                                m1.Image = (hourglass1.Image)
                                            Case 4
                                                m1.Image = (hourglass2.Image)
                                            Case (6 + I)
                                                m1.Image = (hourglass3.Image)
                                            Case (8 + I)
                                                m1.Image = (hourglass4.Image)
                                            Case (10 + I)
                                                m1.Image = (hourglass5.Image)
                                            Case (12 + I)
                                                m1.Image = (hourglass6.Image)
                                            Case (14 + 2 * I)
                                                m1.Image = (hourglass7.Image)
                                            Case (16 + 2 * I)
                                                m1.Image = (hourglass8.Image)
                                            Case (18 + 2 * I)
                                                m1.Image = (hourglass9.Image)
                                            Case (20 + 2 * I)
                                                m1.Image = (hourglass10.Image)
                                            Case (22 + 3 * I)
                                                m1.Image = (hourglass11.Image)
                                            Case (24 + 3 * I)
                                                m1.Image = (hourglass12.Image)
                                            Case (26 + 3 * I)
                                                m1.Image = (hourglass13.Image)
                                            Case (28 + 3 * I)
                                                m1.Image = (hourglass14.Image)
                                            Case (30 + 4 * I)
                                                m1.Image = (hourglass15.Image)
                                            Case (32 + 4 * I)
                                                m1.Image = (hourglass16.Image)
                                            Case (36 + 4 * I)
                                                m1.Image = (hourglass17.Image)
                                            Case (38 + 4 * I)
                                                m1.Image = (hourglass18.Image)
                                            Case (40 + 5 * I)
                                                m1.Image = (hourglass19.Image)
                                        End Select
                                    Case 3

                                        ' A cellsize outside 0 to 3 matches none of the size
                                        ' blocks. The count still advances and resets, but the
                                        ' picture never changes.
                                        Select Case n1
                                            Case 0
                                                m1.Image = (hourglassxl0.Image)
                                            Case 2
                                                m1.Image = (hourglassxl1.Image)
                                            Case 4
                                                m1.Image = (hourglassxl2.Image)
                                            Case (6 + I)
                                                m1.Image = (hourglassxl3.Image)
                                            Case (8 + I)
                                                m1.Image = (hourglassxl4.Image)
                                            Case (10 + I)
                                                m1.Image = (hourglassxl5.Image)
                                            Case (12 + I)
                                                m1.Image = (hourglassxl6.Image)
                                            Case (14 + 2 * I)
                                                m1.Image = (hourglassxl7.Image)
                                            Case (16 + 2 * I)
                                                m1.Image = (dropanixl3.Image)
                                            Case (18 + 2 * I)
                                                m1.Image = (hourglassxl9.Image)
                                            Case (20 + 2 * I)
                                                m1.Image = (hourglassxl10.Image)
                                            Case (22 + 3 * I)
                                                m1.Image = (hourglassxl11.Image)
                                            Case (24 + 3 * I)
                                                m1.Image = (hourglassxl12.Image)
                                            Case (26 + 3 * I)
                                                m1.Image = (hourglassxl13.Image)
                                            Case (28 + 3 * I)
                                                m1.Image = (hourglassxl14.Image)
                                            Case (30 + 4 * I)
                                                m1.Image = (hourglassxl15.Image)
                                            Case (32 + 4 * I)
                                                m1.Image = (hourglassxl16.Image)
                                            Case (36 + 4 * I)
                                                m1.Image = (hourglassxl17.Image)
                                            Case (38 + 4 * I)
                                                m1.Image = (hourglassxl18.Image)
                                            Case (40 + 5 * I)
                                                m1.Image = (hourglassxl19.Image)
                                        End Select

                                End Select

                            End If

                        ElseIf board(r, c, 2) Then
                            If r <> 0 Then
                                ' Row 0 never shows a drop's text. In other rows the text comes
                                ' from column 3 of that drop's entry in drops, converted to text
                                ' on assignment.
                                m1.Text = (drops(board(r, c, 2) - 1, 3))
                            End If
                            ' polcolor 0 animates every drop. polcolor 1 paints each drop by its
                            ' colour index, or as a diamond. Any other value leaves the picture
                            ' and text colour as they were.
                            If polcolor = 0 Then
                                m1.ForeColor = Color.LightBlue '"LightBlue"
                                ' T sets how many calls each picture is held. With T = 2 the
                                ' counter would run from 0 to 39, and each picture would stay up
                                ' for two calls.
                                Dim T As Integer: T = 1 'how many cycles to change pic
                                ' dropani(n1) is a per-drop frame counter kept in 0 to 20 * T - 1.
                                ' The cases play pictures 0 up to 10 and back down to 1, holding
                                ' each for T frames, so with T = 1 one full swing takes 20 frames.
                                ' The picture set here is picked by boardSize rather than
                                ' cellsize.
                                If boardSize = 3 Then
                                    ' Example with T = 1: dropani 13 selects picture 7 on the way
                                    ' back down, and the counter then becomes 14.
                                    Select Case dropani(n1)
                                        Case (0) To (T - 1)
                                            m1.Image = (dropanixl0.Image)
                                        Case (1 * T) To (2 * T - 1)
                                            m1.Image = (dropanixl1.Image)
                                        Case (2 * T) To (3 * T - 1)
                                            m1.Image = (dropanixl2.Image)
                                        Case (3 * T) To (4 * T - 1)
                                            m1.Image = (dropanixl3a.Image)
                                        Case (4 * T) To (5 * T - 1)
                                            m1.Image = (dropanixl4.Image)
                                        Case (5 * T) To (6 * T - 1)
                                            m1.Image = (dropanixl5.Image)
                                        Case (6 * T) To (7 * T - 1)
                                            m1.Image = (dropanixl6.Image)
                                        Case (7 * T) To (8 * T - 1)
                                            m1.Image = (dropanixl7.Image)
                                        Case (8 * T) To (9 * T - 1)
                                            m1.Image = (dropanixl8.Image)
                                        Case (9 * T) To (10 * T - 1)
                                            m1.Image = (dropanixl9.Image)
                                        Case (10 * T) To (11 * T - 1)
                                            m1.Image = (dropanixl10.Image)
                                        Case (11 * T) To (12 * T - 1)
                                            m1.Image = (dropanixl9.Image)
                                        Case (12 * T) To (13 * T - 1)
                                            m1.Image = (dropanixl8.Image)
                                        Case (13 * T) To (14 * T - 1)
                                            m1.Image = (dropanixl7.Image)
                                        Case (14 * T) To (15 * T - 1)
                                            m1.Image = (dropanixl6.Image)
                                        Case (15 * T) To (16 * T - 1)
                                            m1.Image = (dropanixl5.Image)
                                        Case (16 * T) To (17 * T - 1)
                                            m1.Image = (dropanixl4.Image)
                                        Case (17 * T) To (18 * T - 1)
                                            m1.Image = (dropanixl3a.Image)
                                        Case (18 * T) To (19 * T - 1)
                                            m1.Image = (dropanixl2.Image)
                                        Case (19 * T) To (20 * T - 1)
                                            m1.Image = (dropanixl1.Image)
                                        Case (20 * T) To (21 * T - 1)
                                            m1.Image = (dropanixl0.Image)
                                    End Select
                                    ' The counter advances once per painted cell. If several cells
                                    ' hold the same drop index, that drop moves several steps per
                                    ' call. A drop in a vanishing cell is not painted and does not
                                    ' advance.
                                    dropani(n1) = (1 + dropani(n1)) Mod (20 * T)
                                ElseIf boardSize = 2 Then
                                    Select Case dropani(n1)
                                        Case (0) To (T - 1)
                                            m1.Image = (dropani0.Image)
                                        Case (1 * T) To (2 * T - 1)
                                            m1.Image = (dropani1.Image)
                                        Case (2 * T) To (3 * T - 1)
                                            m1.Image = (dropani2.Image)
                                        Case (3 * T) To (4 * T - 1)
                                            m1.Image = (dropani3.Image)
                                        Case (4 * T) To (5 * T - 1)
                                            m1.Image = (dropani4.Image)
                                        Case (5 * T) To (6 * T - 1)
                                            m1.Image = (dropani5.Image)
                                        Case (6 * T) To (7 * T - 1)
                                            m1.Image = (dropani6.Image)
                                        Case (7 * T) To (8 * T - 1)
                                            m1.Image = (dropani7.Image)
                                        Case (8 * T) To (9 * T - 1)
                                            m1.Image = (dropani8.Image)
                                        Case (9 * T) To (10 * T - 1)
                                            m1.Image = (dropani9.Image)
                                        Case (10 * T) To (11 * T - 1)
                                            m1.Image = (dropani10.Image)
                                        Case (11 * T) To (12 * T - 1)
                                            m1.Image = (dropani9.Image)
                                        Case (12 * T) To (13 * T - 1)
                                            m1.Image = (dropani8.Image)
                                        Case (13 * T) To (14 * T - 1)
                                            m1.Image = (dropani7.Image)
                                        Case (14 * T) To (15 * T - 1)
                                            m1.Image = (dropani6.Image)
                                        Case (15 * T) To (16 * T - 1)
                                            m1.Image = (dropani5.Image)
                                        Case (16 * T) To (17 * T - 1)
                                            m1.Image = (dropani4.Image)
                                        Case (17 * T) To (18 * T - 1)
                                            m1.Image = (dropani3.Image)
                                        Case (18 * T) To (19 * T - 1)
                                            m1.Image = (dropani2.Image)
                                        Case (19 * T) To (20 * T - 1)
                                            m1.Image = (dropani1.Image)
                                        Case (20 * T) To (21 * T - 1)
                                            m1.Image = (dropani0.Image)
                                    End Select
                                    dropani(n1) = (1 + dropani(n1)) Mod (20 * T)
                                ElseIf boardSize = 1 Then
                                    Select Case dropani(n1)
                                        Case (0) To (T - 1)
                                            m1.Image = (dropanim0.Image)
                                        Case (1 * T) To (2 * T - 1)
                                            m1.Image = (dropanim1.Image)
                                        Case (2 * T) To (3 * T - 1)
                                            m1.Image = (dropanim2.Image)
                                        Case (3 * T) To (4 * T - 1)
                                            m1.Image = (dropanim3.Image)
                                        Case (4 * T) To (5 * T - 1)
                                            m1.Image = (dropanim4.Image)
                                        Case (5 * T) To (6 * T - 1)
                                            m1.Image = (dropanim5.Image)
                                        Case (6 * T) To (7 * T - 1)
                                            m1.Image = (dropanim6.Image)
                                        Case (7 * T) To (8 * T - 1)
                                            m1.Image = (dropanim7.Image)
                                        Case (8 * T) To (9 * T - 1)
                                            m1.Image = (dropanim8.Image)
                                        Case (9 * T) To (10 * T - 1)
                                            m1.Image = (dropanim9.Image)
                                        Case (10 * T) To (11 * T - 1)
                                            m1.Image = (dropanim10.Image)
                                        Case (11 * T) To (12 * T - 1)
                                            m1.Image = (dropanim9.Image)
                                        Case (12 * T) To (13 * T - 1)
                                            m1.Image = (dropanim8.Image)
                                        Case (13 * T) To (14 * T - 1)
                                            m1.Image = (dropanim7.Image)
                                        Case (14 * T) To (15 * T - 1)
                                            m1.Image = (dropanim6.Image)
                                        Case (15 * T) To (16 * T - 1)
                                            m1.Image = (dropanim5.Image)
                                        Case (16 * T) To (17 * T - 1)
                                            m1.Image = (dropanim4.Image)
                                        Case (17 * T) To (18 * T - 1)
                                            m1.Image = (dropanim3.Image)
                                        Case (18 * T) To (19 * T - 1)
                                            m1.Image = (dropanim2.Image)
                                        Case (19 * T) To (20 * T - 1)
                                            m1.Image = (dropanim1.Image)
                                        Case (20 * T) To (21 * T - 1)
                                            m1.Image = (dropanim0.Image)
                                    End Select
                                    dropani(n1) = (1 + dropani(n1)) Mod (20 * T)
                                ElseIf boardSize = 0 Then
                                    ' Any boardSize outside 0 to 3 matches none of these blocks,
                                    ' so both the picture and the counter stay as they were.
                                    Select Case dropani(n1)
                                        Case (0) To (T - 1)
                                            m1.Image = (dropanis0.Image)
                                        Case (1 * T) To (2 * T - 1)
                                            m1.Image = (dropanis1.Image)
                                        Case (2 * T) To (3 * T - 1)
                                            m1.Image = (dropanis2.Image)
                                        Case (3 * T) To (4 * T - 1)
                                            m1.Image = (dropanis3.Image)
                                        Case (4 * T) To (5 * T - 1)
                                            m1.Image = (dropanis4.Image)
                                        Case (5 * T) To (6 * T - 1)
                                            m1.Image = (dropanis5.Image)
                                        Case (6 * T) To (7 * T - 1)
                                            m1.Image = (dropanis6.Image)
                                        Case (7 * T) To (8 * T - 1)
                                            m1.Image = (dropanis7.Image)
                                        Case (8 * T) To (9 * T - 1)
                                            m1.Image = (dropanis8.Image)
                                        Case (9 * T) To (10 * T - 1)
                                            m1.Image = (dropanis9.Image)

                                        Case (10 * T) To (11 * T - 1)
                                        m1.Image = (dropanis10.Image)
                                        Case (11 * T) To (12 * T - 1)

                                        m1.Image = (dropanis9.Image)
                                        Case (12 * T) To (13 * T - 1)

                                        m1.Image = (dropanis8.Image)
                                        Case (13 * T) To (14 * T - 1)

                                        m1.Image = (dropanis7.Image)
                                        Case (14 * T) To (15 * T - 1)

                                        m1.Image = (dropanis6.Image)
                                        Case (15 * T) To (16 * T - 1)

                                        m1.Image = (dropanis5.Image)
                                        Case (16 * T) To (17 * T - 1)

                                        m1.Image = (dropanis4.Image)
                                        Case (17 * T) To (18 * T - 1)

                                        m1.Image = (dropanis3.Image)
                                        Case (18 * T) To (19 * T - 1)

                                        m1.Image = (dropanis2.Image)
                                        Case (19 * T) To (20 * T - 1)

                                        m1.Image = (dropanis1.Image)
                                        Case (20 * T) To (21 * T - 1)

                                        m1.Image = (dropanis0.Image)
                                    End Select
                                    ' dropani changes only while polcolor is 0. Switching to
                                    ' polcolor 1 freezes each drop at its current point in the
                                    ' swing, and it carries on from there when polcolor returns to
                                    ' 0.
                                    dropani(n1) = (1 + dropani(n1)) Mod (20 * T)
                                End If
                            ElseIf polcolor = 1 Then


                                ' Mod binds tighter than =, so this compares the drop index with
                                ' the cell value Mod 10. On a match outside row 0 the drop shows a
                                ' diamond and drops(n1, 4) is set to 1. Otherwise it is set back
                                ' to 0, so in this mode the flag follows the most recent paint of
                                ' that drop.
                                If (n1 = (board(r, c, 0)) Mod 10) And r <> 0 Then
                                    ' Example: drop index 3 in a cell holding 23 matches, since 23
                                    ' Mod 10 = 3, but in a cell holding 24 it does not. Unlike the
                                    ' animation, the diamond picture follows cellsize rather than
                                    ' boardSize.
                                    Select Case cellsize
                                        Case 0
                                            m1.Image = (diamondsmall.Image)
                                        Case 1
                                            m1.Image = (diamondmedium.Image)
                                        Case 2
                                            m1.Image = (diamondlarge.Image)
                                        Case 3
                                            m1.Image = (xldiamond.Image)
                                    End Select
                                    drops(n1, 4) = 1
                                    ' After a diamond, the next ordinary paint resets the text
                                    ' colour only for indexes 1 to 5, 7 and 8. Indexes 0, 6 and 9
                                    ' keep this light colour.
                                    m1.ForeColor = Color.LightGoldenrodYellow
                                Else
                                    ' Row 0 always lands here because of the r <> 0 test above, so
                                    ' a drop in row 0 always has its flag cleared.
                                    drops(n1, 4) = 0
                                    Select Case cellsize
                                        Case 0

                                            ' Colours 0, 6 and 9 set no fore colour and keep
                                            ' whatever the button already had. An n1 outside 0 to
                                            ' 9 leaves the image unchanged.
                                            Select Case n1
                                                Case 0
                                                    m1.Image = (dropcolorsmall0.Image)
                                                Case 1
                                                    m1.ForeColor = Color.Black
                                                    m1.Image = (dropcolorsmall1.Image)
                                                Case 2
                                                    m1.ForeColor = Color.White
                                                    m1.Image = (dropcolorsmall2.Image)
                                                Case 3
                                                    m1.Image = (dropcolorsmall3.Image)
                                                    m1.ForeColor = Color.White
                                                Case 4
                                                    m1.ForeColor = Color.Black
                                                    m1.Image = (dropcolorsmall4.Image)
                                                Case 5
                                                    m1.Image = (dropcolorsmall5.Image)
                                                    m1.ForeColor = Color.White
                                                Case 6
                                                    m1.Image = (dropcolorsmall6.Image)
                                                Case 7
                                                    m1.Image = (dropcolorsmall7.Image)
                                                    m1.ForeColor = Color.White
                                                Case 8
                                                    m1.Image = (dropcolorsmall8.Image)
                                                    m1.ForeColor = Color.White
                                                Case 9
                                                    m1.Image = (dropcolorsmall9.Image)
                                            End Select
                                        ' Cellsize 1 uses the med pictures. The text colours for
                                        ' each index are the same in all four size blocks.
                                        Case 1
                                            Select Case n1
                                                Case 0
                                                    m1.Image = (dropcolormed0.Image)
                                                Case 1
                                                    m1.ForeColor = Color.Black
                                                    m1.Image = (dropcolormed1.Image)
                                                Case 2
                                                    m1.ForeColor = Color.White
                                                    m1.Image = (dropcolormed2.Image)
                                                Case 3
                                                    m1.Image = (dropcolormed3.Image)
                                                    m1.ForeColor = Color.White
                                                Case 4
                                                    m1.ForeColor = Color.Black
                                                    m1.Image = (dropcolormed4.Image)
                                                Case 5
                                                    m1.Image = (dropcolormed5.Image)
                                                    m1.ForeColor = Color.White
                                                Case 6
                                                    m1.Image = (dropcolormed6.Image)
                                                Case 7
                                                    m1.Image = (dropcolormed7.Image)
                                                    m1.ForeColor = Color.White
                                                Case 8
                                                    m1.Image = (dropcolormed8.Image)
                                                    m1.ForeColor = Color.White
                                                Case 9
                                                    m1.Image = (dropcolormed9.Image)
                                   
                                            End Select

                                        Case 2
                                            Select Case n1
                                                Case 0
                                                    m1.Image = (dropcolorlarge0.Image)
                                                Case 1
                                                    m1.ForeColor = Color.Black
                                                    m1.Image = (dropcolorlarge1.Image)
                                                Case 2
                                                    m1.ForeColor = Color.White
                                                    m1.Image = (dropcolorlarge2.Image)
                                                Case 3
                                                    m1.Image = (dropcolorlarge3.Image)
                                                    m1.ForeColor = Color.White
                                                Case 4
                                                    m1.ForeColor = Color.Black
                                                    m1.Image = (dropcolorlarge4.Image)
                                                Case 5
                                                    m1.Image = (dropcolorlarge5.Image)
                                                    m1.ForeColor = Color.White
                                                Case 6
                                                    m1.Image = (dropcolorlarge6.Image)
                                                Case 7
                                                    m1.Image = (dropcolorlarge7.Image)
                                                    m1.ForeColor = Color.White
                                                Case 8
                                                    m1.Image = (dropcolorlarge8.Image)
                                                    m1.ForeColor = Color.White
                                                Case 9
                                                    m1.Image = (dropcolorlarge9.Image)

                                            End Select

                                        ' Cellsize 3 uses the dcxl pictures. Any other cellsize
                                        ' leaves the picture and text colour unchanged, though the
                                        ' flag above has already been cleared.
                                        Case 3
                                            Select Case n1
                                                Case 0
                                                    m1.Image = (dcxl0.Image)
                                                Case 1
                                                    m1.ForeColor = Color.Black
                                                    m1.Image = (dcxl1.Image)
                                                Case 2
                                                    m1.ForeColor = Color.White
                                                    m1.Image = (dcxl2.Image)
                                                Case 3
                                                    m1.Image = (dcxl3.Image)
                                                    m1.ForeColor = Color.White
                                                Case 4
                                                    m1.ForeColor = Color.Black
                                                    m1.Image = (dcxl4.Image)
                                                Case 5
                                                    m1.Image = (dcxl5.Image)
                                                    m1.ForeColor = Color.White
                                                Case 6
                                                    m1.Image = (dcxl6.Image)
                                                Case 7
                                                    m1.Image = (dcxl7.Image)
                                                    m1.ForeColor = Color.White
                                                Case 8
                                                    m1.Image = (dcxl8.Image)
                                                    m1.ForeColor = Color.White
                                                Case 9
                                                    m1.Image = (dcxl9.Image)
                                            End Select
                                    End Select
                                End If

                                ' This end check sits inside the polcolor 1 branch, so it runs
                                ' only in that mode and once per drop cell. Several drop cells in
                                ' row boardHeight - 1 can each reach gameend within one frame.
                                If r = boardHeight - 1 Or score < 0 Then
                                    ' Example: with boardHeight 12, a drop in row 11 calls
                                    ' gameend. The loop still runs on afterwards, because game was
                                    ' tested only once before the cell loop, so the remaining
                                    ' cells in this pass are processed as usual.
                                    gameend()
                                End If
                            End If

                        End If
                    End If


                    ' The font shrinks with text length: three characters drop one size step and
                    ' four or more drop two. Example at cellsize 2: "12" uses buttonlargefont,
                    ' "123" buttonmediumfont and "1234" buttonsmallfont. This runs for every cell,
                    ' vanishing ones included. A cellsize outside 0 to 3 keeps the current font.
                    Select Case cellsize
                        ' Example at cellsize 0: "7" keeps buttonsmallfont, "100" uses
                        ' Buttonsmallerfont, and "-100" uses Buttonextrasmallfont, since the minus
                        ' sign counts toward the length.
                        Case 0
                            If (m1.Text.Length > 3) Then
                                m1.Font = Buttonextrasmallfont.Font
                            ElseIf (m1.Text.Length > 2) Then
                                m1.Font = Buttonsmallerfont.Font
                            Else
                                m1.Font = buttonsmallfont.Font
                            End If
                        ' The font steps overlap from one size to the next. The font a size uses
                        ' for short text is the one the next size up uses for three-character
                        ' text. For example, buttonmediumfont is short text at cellsize 1 and
                        ' three characters at cellsize 2.
                        Case 1
                            If (m1.Text.Length > 3) Then
                                m1.Font = Buttonsmallerfont.Font
                            ElseIf (m1.Text.Length > 2) Then
                                m1.Font = buttonsmallfont.Font
                            Else
                                m1.Font = buttonmediumfont.Font
                            End If
                        Case 2
                            If (m1.Text.Length > 3) Then
                                m1.Font = buttonsmallfont.Font
                            ElseIf (m1.Text.Length > 2) Then
                                m1.Font = buttonmediumfont.Font
                            Else
                                m1.Font = buttonlargefont.Font
                            End If
                        ' Only cellsize 3 uses buttonextralargefont, and only for text of up to
                        ' two characters. This includes the empty text of a counting cell.
                        Case 3
                            If (m1.Text.Length > 3) Then
                                m1.Font = buttonmediumfont.Font
                            ElseIf (m1.Text.Length > 2) Then
                                m1.Font = buttonlargefont.Font
                            Else
                                m1.Font = buttonextralargefont.Font
                            End If
                    End Select

                Next c
            Next
        End If
        ' dropcount advances on every call, paused or not, and wraps at dropspeed, so the drip
        ' pass fires once every dropspeed calls. dropspeed must be nonzero, or Mod throws
        ' DivideByZeroException.
        dropcount = (dropcount + 1) Mod (dropspeed)


    End Sub


End Class
