' Moves falling drops across the board and scores the player's selected cell sequences for the
' polr form. dripcolor moves one drop down one row at a time. It picks the lowest-valued open cell
' beneath the drop, and the drop then settles, merges with another drop, or gathers the value of
' the cell it lands on. bang and bang3 check the cells listed in selected against a target value.
' On success the cells are turned into hourglass cells that drops cannot enter, and the score is
' updated. All three methods share the board and drops arrays, score and multiplier, and bang also
' changes the settings that set the game's speed and difficulty.
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Console

Partial Public Class polr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The drops array holds, per drop, a done flag in column 0, the row in column 1, the column in
    ''' column 2 and a carried value in column 3. The board array holds, per cell, a value in layer
    ''' 0, a state in layer 1, the occupying drop index plus one in layer 2 and a count marker in
    ''' layer 3.
    ''' </summary>
    Sub dripcolor(ByVal dropnum As Integer)

        ' determines which direction a drip will fall

        Dim newrow As Integer
        Dim drowpt, dcolpt As Integer
        Dim direction As Integer = 0
        Dim lowvalue As Integer = 0
        ' Because reaching boardHeight ends the method here, every later read of row drowpt + 1
        ' stays inside the board.
        newrow = drops(dropnum, 1) + 1   ' begin by checking below
        If newrow = boardHeight Then 'if drop is in the last row, game over
            If tutorial = 0 Then
                gameend()
            Else
                Timer1.Enabled = False
                MessageBox.Show("Since a drip has reached the bottom row, the game would be over")
            End If
        Else
            drowpt = drops(dropnum, 1) : dcolpt = drops(dropnum, 2)
            board(drowpt, dcolpt, 1) = 0 ' reset the drop target cell just in case this frame does not move the drop.
            board(drowpt, dcolpt, 2) = 0


            If board(drowpt + 1, dcolpt, 1) < 3 Then ' does the board below have exploding cells.  1 and 2 are drippable cells.
                direction = 1
                lowvalue = board(drowpt + 1, dcolpt, 0)
            End If

            ' Below-left wins only if its value is strictly lower, or if the cell straight below
            ' was blocked. An equal value records direction 4, a tie between down and down-left. A
            ' higher value leaves direction 1.
            If dcolpt > 0 AndAlso board(drowpt + 1, dcolpt - 1, 1) < 3 Then 'then check below and left, unless the drop is alerady on the left side
                If lowvalue > board(drowpt + 1, dcolpt - 1, 0) And direction > 0 Then
                    direction = 2
                    lowvalue = board(drowpt + 1, dcolpt - 1, 0)
                ElseIf direction = 0 Then
                    direction = 2
                    lowvalue = board(drowpt + 1, dcolpt - 1, 0)
                ElseIf lowvalue = board(drowpt + 1, dcolpt - 1, 0) Then
                    direction = 4

                End If
            End If
            If dcolpt < boardWidth - 1 Then

                If board(drowpt + 1, dcolpt + 1, 1) < 3 Then

                    ' Below-right wins when its value is strictly lower, or when lowvalue is still
                    ' 0, which covers the case where nothing is open yet. A candidate whose own
                    ' value is 0 also leaves lowvalue at 0.
                    If (lowvalue > board(drowpt + 1, dcolpt + 1, 0) Or lowvalue = 0) Then
                        direction = 3
                        lowvalue = board(drowpt + 1, dcolpt + 1, 0)
                    ElseIf lowvalue = board(drowpt + 1, dcolpt + 1, 0) Then
                        ' Ties with below-right widen the random choice: 4 becomes 5 (three-way),
                        ' 1 becomes 6 (down or right) and 2 becomes 7 (left or right).
                        If direction = 4 Then
                            direction = 5
                        ElseIf direction = 1 Then
                            direction = 6
                        ElseIf direction = 2 Then
                            direction = 7
                        End If
                    End If
                End If
            End If


            ' Direction codes: 1 down, 2 down-left, 3 down-right, 4 to 7 a random pick among the
            ' tied cells. Code 0 means every cell below is blocked.
            If direction = 1 Then
                drowpt = drowpt + 1
            End If
            If direction = 2 Then
                drowpt = drowpt + 1 : dcolpt = dcolpt - 1
            End If
            If direction = 3 Then
                drowpt = drowpt + 1 : dcolpt = dcolpt + 1
            End If
            If direction = 4 Then
                ' Int(Rnd() * 2) is 0 or 1, so a drop in column 5 goes to column 4 or 5.
                drowpt = drowpt + 1 : dcolpt = dcolpt - 1 + Int(Rnd() * 2)
            End If
            If direction = 5 Then
                ' Int(Rnd() * 3) is 0, 1 or 2, giving column - 1, column or column + 1.
                drowpt = drowpt + 1 : dcolpt = dcolpt - 1 + Int(Rnd() * 3)
            End If
            If direction = 6 Then
                drowpt = drowpt + 1 : dcolpt = dcolpt + Int(Rnd() * 2)
            End If
            If direction = 7 Then
                ' 2 * Int(Rnd() * 2) is 0 or 2, so the drop lands left or right and never straight
                ' down, which was not part of this tie.
                drowpt = drowpt + 1 : dcolpt = dcolpt - 1 + 2 * Int(Rnd() * 2)
            End If

            ' The stored position changes only when the drop moved; with direction 0 the drop
            ' stays in the cell it already occupies.
            If direction <> 0 Then
                drops(dropnum, 1) = drowpt : drops(dropnum, 2) = dcolpt
                ' move the drop here
            End If

            ' A blocked drop settles in its own cell and is scored against that cell's value.
            If direction = 0 Then
                Dim newcell As Integer
                Dim modhold As Integer = 0
                ' newcell indexes the cell button list with a row stride of 15.
                newcell = drowpt * 15 + dcolpt
                ' Only the last digit of the cell's old value is compared with the drop index, so
                ' a value of 23 matches drop 3.
                modhold = board(drowpt, dcolpt, 0) Mod 10
                Debug.WriteLine("modhold " & modhold)
                Debug.WriteLine("dropnum " & dropnum)
                ' The cell takes the drop's carried value before the match is scored.
                board(drowpt, dcolpt, 0) = drops(dropnum, 3)
                If modhold = dropnum Then
                    If soundfx = True Then dink()

                    ' The multiplier stops at 10, and each step shows the label of the same
                    ' number. For example, going from 2 to 3 shows mult3 and adds 3 times the
                    ' carried value, so 3 × 7 = 21.
                    If multiplier < 10 Then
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
                    Debug.WriteLine(multiplier)

                    score = score + (multiplier * drops(dropnum, 3))
                    board(drowpt, dcolpt, 3) = 1 ' used for keeping a count
                    cell(newcell).Image = largedropgone.Image

                ElseIf modhold <> dropnum Then
                    ' A mismatch subtracts the carried value once, resets the multiplier to 0 and
                    ' hides every multiplier label.
                    score = score - drops(dropnum, 3)
                    board(drowpt, dcolpt, 3) = 100 ' used for keeping a count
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
                    ' Both branches set the same image.
                    If cellsize = 2 Then
                        cell(newcell).Image = gonebad.Image
                    Else
                        cell(newcell).Image = gonebad.Image
                    End If
                End If
                ' The state is cleared, then place is called for this drop index, and only then is
                ' the drop flagged done in column 0.
                board(drowpt, dcolpt, 1) = 0
                place(dropnum)
                drops(dropnum, 0) = 1

            ElseIf board(drowpt, dcolpt, 2) > 0 Then ' if droplets connect
                ' Layer 2 holds the index plus one, so subtracting 1 finds the other drop. That
                ' drop absorbs this drop's value, for example 5 + 4 = 9, and this drop is
                ' finished.
                drops(board(drowpt, dcolpt, 2) - 1, 3) = drops(board(drowpt, dcolpt, 2) - 1, 3) + drops(dropnum, 3)
                place(dropnum)
                drops(dropnum, 0) = 1


            Else
                ' On a free cell the drop adds the cell's value to what it carries, so 3 landing
                ' on a 4 carries 7. It marks the cell with dropnum + 1, so that drop 0 still
                ' differs from an empty cell, and a cell in state 2 triggers bang.
                drops(dropnum, 1) = drowpt : drops(dropnum, 2) = dcolpt
                drops(dropnum, 3) = drops(dropnum, 3) + board(drowpt, dcolpt, 0)
                board(drowpt, dcolpt, 2) = dropnum + 1
                If board(drowpt, dcolpt, 1) = 2 Then bang()

            End If
        End If 'end of checking if the last row has been reached


    End Sub

    ''' <summary>
    ''' Scores the current selection. The entry at curclicks - 1 is the target, and its value is the
    ''' building number. The cells before it, in click order, must split into consecutive runs that
    ''' each add up to exactly that number, and none of them may hold a drop. For example, with a
    ''' target of 6, the values 2, 4, 6 form the runs 2+4 and 6, and the sequence scores 6 + 12 =
    ''' 18.
    ''' </summary>
    Sub bang()
        Dim source, row, col, i, newcolor, cellvalue, count, clicksdefault As Integer
        Dim testbox As Button
        Dim correct As Integer = 0
        ' curclicks is cleared before the bangoverride check, so an overridden call also discards
        ' the pending click count.
        Dim lastclicks As Integer = curclicks
        curclicks = 0
        Dim sum As Integer = 0
        Dim win As Integer = 1
        Dim matchfound As Integer = 0
        Dim skipnoted As Integer = 0 'used in here to check if the wrong sequence attempt has already been noted
        Dim groupcount As Integer = 0 'used in here to count the groups that closed on the target

        If bangoverride <> 0 Then
            Exit Sub
        End If

        ' Too many clicks were made in the match step; skipnoted keeps the "different values" text
        ' from replacing this message.
        If tutorial = 7 And lastclicks > 2 Then
            win = 1
            skipnoted = 1
            tutorialRichTextBox.Text = "That was a valid sequence, but you are skipping ahead." & Chr(13) & "You selected too many cells for one match sequence." & Chr(13) & "  We will get to that but first select 2 squares with the same value and end the sequence."
        End If
        ' In tutorial step 4 any sequence fails.
        If tutorial = 4 Then win = 0


        ' With no clicks the method returns before init_selected, so the selection is left as it
        ' is.
        If lastclicks = 0 Then
            Exit Sub
        End If
        If lastclicks < 2 Then win = 0
        ' The target entry must also appear again at index lastclicks, one slot past the counted
        ' clicks.
        If selected(lastclicks - 1) <> selected(lastclicks) Then win = 0

        If win = 1 Then
            source = selected(lastclicks - 1)
            ' A cell index is split with boardWidth; for example, with a width of 15, index 37
            ' gives row 2, column 7.
            row = Int(source / boardWidth) : col = source Mod boardWidth
            newcolor = board(row, col, 0)
            sum = newcolor ' this sets up an addtion sequence 

        End If


        i = 0
        ' The loop leaves out the target entry. Since win is only 0 or 1, the bitwise And stops
        ' the loop at the first failure. If win is already 0, newcolor stays 0 and the loop does
        ' not run.
        While i < lastclicks - 1 And win
            source = selected(i)
            row = Int(source / boardWidth) : col = source Mod boardWidth
            cellvalue = board(row, col, 0)
            sum = sum + cellvalue   ' computes an addition sequence
            count = count + cellvalue  ' used for a numeric combination bang pattern
            If count = newcolor Then
                ' Only in tutorial step 10, groupcount counts groups that closed on the target and
                ' matchfound notes a single cell equal to the target.
                If tutorial = 10 Then
                    If cellvalue = newcolor Then matchfound = 1
                    groupcount = groupcount + 1
                End If
                count = 0
            End If
            ' A run that goes past the target, such as 4 then 3 against 6 (count 7), fails the
            ' sequence, and so does any selected cell that holds a drop.
            If (count > newcolor) Or board(row, col, 2) > 0 Then
                win = 0
            End If
            i = i + 1
        End While

        'if there is still an amount in count after going through all of the selected values, that means that the numeric combination adds up to more than alloted.  It's a bust
        If count > 0 Then win = 0

        If win = 1 Then
            ' activity burst for scoring a successful bang
            i = 0
            If soundfx = True Then hourglass()
            ' Every selected cell, the target included, goes to state 3, which dripcolor treats as
            ' blocked, and gets a new random value from 1 to maxnum.
            While i < lastclicks

                source = selected(i)

                testbox = cell(source)
                row = Int(source / boardWidth) : col = source Mod boardWidth
                i = i + 1


                'randomly select anew dripcolor 
                board(row, col, 1) = 3
                board(row, col, 0) = Int(Rnd() * maxnum) + 1
                testbox.Text = ""
                ' The hourglass image is chosen by cellsize 0 to 3; any other cellsize leaves the
                ' image unchanged.
                Select Case cellsize
                    Case 0
                        testbox.Image = hourglasssmall0.Image
                    Case 1
                        testbox.Image = hourglassmed0.Image
                    Case 2
                        testbox.Image = hourglass0.Image
                    Case 3
                        testbox.Image = hourglassxl0.Image
                End Select
            End While

            ' The picture box is tinted by the last digit of the target value, and the form
            ' background is set to black.
            Select Case newcolor Mod 10
                Case 0
                    PictureBoxPOLR.BackColor = Color.DodgerBlue
                Case 1
                    PictureBoxPOLR.BackColor = Color.FromArgb(255, 145, 214, 219)
                Case 2
                    PictureBoxPOLR.BackColor = Color.FromArgb(255, 1, 20, 252)
                Case 3
                    PictureBoxPOLR.BackColor = Color.Indigo
                Case 4
                    PictureBoxPOLR.BackColor = Color.Yellow
                Case 5
                    PictureBoxPOLR.BackColor = Color.FromArgb(255, 45, 67, 100)
                Case 6
                    PictureBoxPOLR.BackColor = Color.PaleVioletRed
                Case 7
                    PictureBoxPOLR.BackColor = Color.DarkRed
                Case 8
                    PictureBoxPOLR.BackColor = Color.FromArgb(255, 32, 32, 49)
                Case 9
                    PictureBoxPOLR.BackColor = Color.Green
            End Select
            BackColor = Color.Black

        End If

        ' Lower dropspeed values give larger speedmod intervals and smaller speed steps. Case Else
        ' leaves speedmod at its previous value and sets the step to 0, so the speed no longer
        ' changes.
        Select Case dropspeed
            Case 51 To 66
                speedmod = 150
                clicksdefault = 4
            Case 41 To 50
                clicksdefault = 3
                speedmod = 150
            Case 31 To 40
                clicksdefault = 3
                speedmod = 200
            Case 26 To 30
                clicksdefault = 1
                speedmod = 250
            Case 21 To 25
                clicksdefault = 1
                speedmod = 300
            Case 11 To 20
                clicksdefault = 1
                speedmod = 350
            Case Else
                clicksdefault = 0
        End Select

        If win = 1 Then
            realclicks = realclicks + 1 : fakeclicks = fakeclicks + 1


            ' Every 100th successful bang raises maxnum by one, which widens the range of new
            ' random cell values, and sets randincrease.
            If realclicks Mod 100 = 0 Then
                maxnum = maxnum + 1
                If soundfx = True Then
                    levelup()
                End If
                randincrease = 1
                RandLabel.Text = "Maximum" & vbNewLine & "random tile" & vbNewLine & "value " & vbNewLine & "is now" & vbNewLine & maxnum
            End If
            ' For example, at a dropspeed of 45, speedmod is 150 and the step is 3. The 150th
            ' counted win lowers dropspeed to 42, and fakeclicks restarts at 1, so the next drop
            ' in speed comes 149 wins later.
            If fakeclicks Mod speedmod = 0 Then
                fakeclicks = 1
                dropspeed = dropspeed - clicksdefault

                speedincreased = 1
                If soundfx = True Then
                    levelup()

                End If
            End If
            ' When polcolor is 0 the plain sum is added; otherwise it is scaled by the multiplier
            ' that dripcolor builds up.
            If polcolor = 0 Then
                score = score + sum
            Else
                score = score + (multiplier * sum)
            End If

            sum = 0
            clicks = clicks + lastclicks
        End If

        'FORMATTING TUTORIAL DIALOGUE

        If tutorial = 7 And win = 0 AndAlso skipnoted = 0 Then
            tutorialRichTextBox.Text = "Those squares have different values. Please try again."
        End If

        If tutorial = 7 And win = 1 And lastclicks <= 2 Then
            tutorialRichTextBox.Text = "Great!  You are building " & newcolor & "'s. See how an hour glass just appeared in those cells? After around 10 seconds, those hour glasses will become empty. Also look at your score, it has gone up by the vale of the cells you have changed.  In this case, you were building " & newcolor & "'s And you hit 2 squares of that value so your score went up by " & newcolor * 2 & "This is the simplest sequence that there is. Try again and press next when you are ready."
            nextButton.Enabled = True
        End If

        If win = 0 And tutorial = 7 Then
            tutorialRichTextBox.Text = " That was not a valid sequence . " & Chr(13) & "Remember, a match sequence is when you click 2 squares where the first square's value is equal to the building number on the second." & Chr(13) & " Please try again."
        End If

        If win = 0 And tutorial = 9 Then
            tutorialRichTextBox.Text = " That was not a valid sequence. " & Chr(13) & "Remember, an addition sequence is when you click more than one square so that the sum of there values is the building number. " & Chr(13) & "Please try again."
        End If

        ' In step 10, a single run that equals one cell is treated as a match, more runs that
        ' include such a cell as a combination, and one multi-cell run as an addition. Any other
        ' winning pattern leaves the tutorial text unchanged.
        If tutorial = 10 And win = 1 Then
            If matchfound = 1 And groupcount = 1 Then tutorialRichTextBox.Text = "Good try.  that was a valid sequence, however it was a match sequence, not an addition sequence. " & Chr(13) & "Remember, an addition sequence is when you click more than one square so that the sum of there values is the building number. " & Chr(13) & "Please try again."
            If matchfound = 1 And groupcount > 1 Then tutorialRichTextBox.Text = "Good try.  that was a valid sequence, however you are skipping a bit ahead. We will talk about combination sequences shortly but for now, let's just make an addition sequence. " & Chr(13) & "Remember, an addition sequence is when you click more than one square so that the sum of there values is the building number. " & Chr(13) & "Please try again.."
            If matchfound = 0 And groupcount = 1 Then
                tutorialRichTextBox.Text = "Great!  That was a good addition sequence. " & Chr(13) & "You are building " & newcolor & "'s. " & Chr(13) & "Note how an hourglass appears in those cells taht you clicked? As before, after around 10 seconds, those hour glasses will become empty and the squares will be assigned a new random number whose value is in the range 1 to the maximum assignable number which is 7 in this case. " & Chr(13) & "Also, you score has increased by the sum of the values of the squares in the hourglass state. " & Chr(13) & "In this case, that sum is " & 2 * newcolor & ". " & Chr(13) & "Try again and press next when you are ready."
                nextButton.Enabled = True
            End If
        End If

        If tutorial = 10 And win = 1 Then Debug.WriteLine("Great Job.  you built " & newcolor & "'s.")
        If tutorial = 10 And win = 0 Then Debug.WriteLine("Sorry, that was not a valid sequence. Please try again")


        i = 0
        ' After a failed sequence the selected cells go back to state 0, which dripcolor treats as
        ' open.
        If win = 0 Then
            If soundfx = True Then miss()
            While i < lastclicks

                source = selected(i)
                row = Int(source / boardWidth) : col = source Mod boardWidth
                board(row, col, 1) = 0
                i = i + 1
            End While
        End If
        ' The selection is reset on every path that gets past the zero-click check.
        init_selected()


    End Sub

    ''' <summary>
    ''' Applies the same checks and tutorial messages as bang, with these differences. Sounds are
    ''' played from wav files, every cell gets the hourglass0 image, and the tint goes on the form
    ''' itself. There is no speed or level progression, the plain sum is added with no multiplier,
    ''' and the step 10 results appear in message boxes.
    ''' </summary>
    Sub bang3()
        Dim source, row, col, i, newcolor, cellvalue, count As Integer
        Dim testbox As Button
        Dim lastclicks As Integer = curclicks
        curclicks = 0
        Dim sum As Integer = 0
        Dim win As Integer = 1
        Dim matchfound As Integer = 0
        Dim skipnoted As Integer = 0
        Dim groupcount As Integer = 0

        If bangoverride <> 0 Then
            Exit Sub
        End If
        If tutorial = 7 And lastclicks > 2 Then
            win = 1
            skipnoted = 1
            tutorialRichTextBox.Text = "That was a valid sequence, but you are skipping ahead." & Chr(13) & "You selected too many cells for one match sequence." & Chr(13) & "  We will get to that but first select 2 squares with the same value and end the sequence."
        End If
        If tutorial = 4 Then win = 0


        If lastclicks = 0 Then
            Exit Sub
        End If
        If lastclicks < 2 Then win = 0
        If selected(lastclicks - 1) <> selected(lastclicks) Then win = 0

        If win = 1 Then
            source = selected(lastclicks - 1)
            row = Int(source / boardWidth) : col = source Mod boardWidth
            newcolor = board(row, col, 0)
            sum = newcolor ' this sets up an addtion sequence 

        End If

        i = 0
        While i < lastclicks - 1 And win
            source = selected(i)
            row = Int(source / boardWidth) : col = source Mod boardWidth
            cellvalue = board(row, col, 0)
            sum = sum + cellvalue   ' computes an addition sequence
            count = count + cellvalue  ' used for a numeric combination bang pattern
            If count = newcolor Then
                If tutorial = 10 Then
                    If cellvalue = newcolor Then matchfound = 1
                    groupcount = groupcount + 1
                End If
                count = 0
            End If
            If (count > newcolor) Or board(row, col, 2) > 0 Then
                win = 0
            End If
            i = i + 1
        End While

        'if there is still an amount in count after going trhough all of the selected values, that means that the numeric combination 
        'adds up to more than alloted.  It's a bust
        If count > 0 Then win = 0

        ' On failure the leftover run total is written to the debug output.
        If win = 0 Then
            Debug.WriteLine(count)
        End If
        If win = 1 Then
            ' activity burst for scoring a successful bang
            i = 0
            ' The wav path is built from the current directory, so the sound depends on the
            ' working directory at run time.
            If soundfx = True Then My.Computer.Audio.Play(My.Computer.FileSystem.CurrentDirectory & "\wav\hourglass.wav")
            While i < lastclicks

                source = selected(i)
                testbox = cell(source)
                row = Int(source / boardWidth) : col = source Mod boardWidth
                i = i + 1


                'randomly select anew dripcolor 
                board(row, col, 1) = 3
                board(row, col, 0) = Int(Rnd() * maxnum) + 1
                testbox.Text = ""
                testbox.Image = hourglass0.Image
            End While

            Select Case newcolor Mod 10
                Case 0
                    BackColor = Color.DodgerBlue
                Case 1
                    BackColor = Color.FromArgb(255, 145, 214, 219)
                Case 2
                    BackColor = Color.FromArgb(255, 1, 20, 252)
                Case 3
                    BackColor = Color.Indigo
                Case 4
                    BackColor = Color.Yellow
                Case 5
                    BackColor = Color.FromArgb(255, 45, 67, 100)
                Case 6
                    BackColor = Color.PaleVioletRed
                Case 7
                    BackColor = Color.DarkRed
                Case 8
                    BackColor = Color.FromArgb(255, 32, 32, 49)
                Case 9
                    BackColor = Color.Green
            End Select

        End If


        If win = 1 Then
            ' The score rises by the plain sum whatever the polcolor or multiplier values are.
            score = score + sum
            sum = 0
            clicks = clicks + lastclicks
        End If
        If tutorial = 7 And win = 0 AndAlso skipnoted = 0 Then
            tutorialRichTextBox.Text = "Those squares have different values. Please try again."
        End If
        If tutorial = 7 And win = 1 And lastclicks <= 2 Then
            tutorialRichTextBox.Text = "Great!  You are building " & newcolor & "'s. See how an hour glass just appeared in those cells? After around 10 seconds, those hour glasses will become empty. Also look at your score, it has gone up by the vale of the cells you have changed.  In this case, you were building " & newcolor & "'s And you hit 2 squares of that value so your score went up by " & newcolor * 2 & "This is the simplest sequence that there is. Try again and press next when you are ready."
            nextButton.Enabled = True
        End If
        If win = 0 And tutorial = 7 Then
            tutorialRichTextBox.Text = " That was not a valid sequence . " & Chr(13) & "Remember, a match sequence is when you click 2 squares where the first square's value is equal to the building number on the second." & Chr(13) & " Please try again."
        End If
        If win = 0 And tutorial = 9 Then
            tutorialRichTextBox.Text = " That was not a valid sequence. " & Chr(13) & "Remember, an addition sequence is when you click more than one square so that the sum of there values is the building number. " & Chr(13) & "Please try again."
        End If

        If tutorial = 10 And win = 1 Then
            If matchfound = 1 And groupcount = 1 Then tutorialRichTextBox.Text = "Good try.  that was a valid sequence, however it was a match sequence, not an addition sequence. " & Chr(13) & "Remember, an addition sequence is when you click more than one square so that the sum of there values is the building number. " & Chr(13) & "Please try again."
            If matchfound = 1 And groupcount > 1 Then tutorialRichTextBox.Text = "Good try.  that was a valid sequence, however you are skipping a bit ahead. We will talk about combination sequences shortly but for now, let's just make an addition sequence. " & Chr(13) & "Remember, an addition sequence is when you click more than one square so that the sum of there values is the building number. " & Chr(13) & "Please try again.."
            If matchfound = 0 And groupcount = 1 Then
                tutorialRichTextBox.Text = "Great!  That was a good addition sequence. " & Chr(13) & "You are building " & newcolor & "'s. " & Chr(13) & "Note how an hourglass appears in those cells taht you clicked? As before, after around 10 seconds, those hour glasses will become empty and the squares will be assigned a new random number whose value is in the range 1 to the maximum assignable number which is 7 in this case. " & Chr(13) & "Also, you score has increased by the sum of the values of the squares in the hourglass state. " & Chr(13) & "In this case, that sum is " & 2 * newcolor & ". " & Chr(13) & "Try again and press next when you are ready."
                nextButton.Enabled = True
            End If
        End If
        If tutorial = 10 And win = 1 Then MessageBox.Show("Great Job.  you built " & newcolor & "'s.")
        If tutorial = 10 And win = 0 Then MessageBox.Show("Sorry, that was not a valid sequence. Please try again")
        ' As in bang, a failure plays the miss sound and returns the selected cells to state 0.
        If win = 0 Then
            i = 0
            If soundfx = True Then My.Computer.Audio.Play(My.Computer.FileSystem.CurrentDirectory & "\wav\miss.wav")
            While i < lastclicks

                source = selected(i)
                row = Int(source / boardWidth) : col = source Mod boardWidth
                board(row, col, 1) = 0

                i = i + 1
            End While
        End If
        init_selected()

    End Sub
End Class
