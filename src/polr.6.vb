' Runs the game's rules on the form: it scores or rejects a clicked sequence of cells, places
' falling drops, sets up and ends a game, lays out the board, and keeps per-mode high-score tables
' checked against an MD5 digest. The board array is shared by all of these: layer 0 holds a cell's
' value, layer 1 its state (3 for an hourglass), and layer 2 the index plus one of a drop placed
' there. startgame calls initVars first, because it sets the board size, maxnum and difficulty
' that initboard, initDrops and ResizeBoard then read, and it enables Timer1 only after all of
' them. bang2 reads the positions gathered in selected and curclicks, and it clears selected
' through init_selected unless bangoverride or an empty sequence ends it early. gameend reads and
' checks the score file before calling ishighscore, and writescore inserts into the same five-slot
' tables.
Imports System.Text
Imports System.Security
Imports System.Security.Cryptography
Imports System.IO

Partial Public Class polr
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Judges the sequence just ended. Positions selected(0) to selected(lastclicks-1) are cells in
	''' click order, and the last of them is the building cell whose value buildnum every set must
	''' reach. The other cells, taken in order, form consecutive sets that must each add exactly to
	''' buildnum. A valid sequence turns all its cells into hourglasses, adds to score and tints the
	''' form. A failed one resets layer 1 of its cells to 0. Tutorial steps 4, 7, 9 and 10 change
	''' validity or add feedback text.
	''' </summary>
	Public Sub bang2()
        Dim col As Integer
        Dim i As Integer
		Dim row As Integer
		Dim pos As Integer
		Dim count As Integer
		Dim valid As Integer = 1
		Dim groupcount As Integer
		Dim sum As Integer
		Dim skipnoted As Integer
        Dim matchfound As Integer

        groupcount = 0
        Dim lastclicks As Integer
        ' curclicks returns to 0 before any early exit, so the count starts again even when this
        ' call does nothing else.
        lastclicks = curclicks
        curclicks = 0

        Dim cellvalue As Integer
        Dim buildnum As Integer

        skipnoted = 0

        sum = 0
        count = 0

        matchfound = 0

        ' With bangoverride set, the only effect is the cleared curclicks; selected is left as it
        ' is.
        If bangoverride <> 0 Then
            Exit Sub
        End If

        ' In step 7 a longer valid sequence still scores. skipnoted = 1 only keeps the "different
        ' values" message below from being shown.
        If tutorial = 7 And lastclicks > 2 Then
            valid = 1
            skipnoted = 1
            tutorialRichTextBox.Text = "That was a valid sequence, but you are skipping ahead." + Chr(13) + "You selected too many cells for one match sequence." + Chr(13) + "  We will get to that but first select 2 squares with the same value and end the sequence."
        End If

        ' Step 4 rejects every sequence. The loop is then skipped and the miss path at the end
        ' always runs.
        If tutorial = 4 Then
            valid = 0
        End If

        If lastclicks = 0 Then
            Exit Sub
        End If
        'First we determine if the sequence is valid.  
        'Rules: first number of the set must be the same as last number
        If lastclicks < 2 Then
            ' A single click can never be valid, since it leaves no cells to build toward
            ' buildnum.
            valid = 0
        End If
        ' Validity also needs the entry just past the sequence, selected(lastclicks), to equal the
        ' building cell's position.
        If selected(lastclicks - 1) <> selected(lastclicks) Then
            valid = 0
        End If
        If valid <> 0 Then
            'this block of code assigns buildnum with whatever is being built.  It us used later in the bang for scoring
            Debug.WriteLine("valid")
            ' buildnum is read here, before the hourglass pass below redraws this cell's value.
            ' Positions are row-major: with boardWidth 15, position 37 is row 2, column 7.
            pos = selected(lastclicks - 1)
            row = Int(pos / boardWidth)
            col = pos Mod boardWidth
            buildnum = board(row, col, 0)
            sum = buildnum
        End If

        i = 0
        Dim source As Integer
        source = 0

        'end of determining sequence validity.
        'the function explosion below is where the action is.  
        Do While i < lastclicks - 1 And valid

            source = selected(i)

            row = Int(source / boardWidth)
            col = source Mod boardWidth 'this is the actual type of where the cursor is in the array
            cellvalue = board(row, col, 0) ' this is the number of the cell in the array
            sum += cellvalue 'adds the number of the selected board to the running total
            count += cellvalue 'adds the numbner to a variable used in knowning when it is time to explode
            ' count resets each time a set completes exactly, so a match and several additions
            ' can be chained in one sequence, e.g. 6, 2, 4 and then the 6 being built.
            If count = buildnum Then 'if its time to explode a set...

                ' In tutorial step 10, groupcount counts completed sets. matchfound records that a set
                ' was closed by a single cell equal to buildnum, which makes it a match rather
                ' than an addition.
                If tutorial = 10 Then
                    If cellvalue = buildnum Then
                        matchfound = 1
                    End If

                    groupcount += 1
                End If

                ' The reset happens before the overflow test below, so the next cell starts a new
                ' set. Building 6 from cells 2, 4, 3, 3 gives counts 2, then 6 reset to 0, then 3,
                ' then 6 reset to 0, and the sequence stays valid.
                count = 0
            End If
            'if the running total previously calculated is bigger than the buildnum or if that square has
            'already been selected on this run, then dont expolde the squares.
            If count > buildnum Or board(row, col, 2) > 0 Then
                ' Building 6 from cells 4, 4 gives count 4 and then 8, which never equals 6 and is
                ' above it, so the sequence fails. A cell with a nonzero layer 2 also fails it;
                ' place writes a drop's index plus one there.
                valid = 0
            End If

            i += 1
        Loop
        'if the power is still building at the end of the sequence, then you did not build up to it.
        If count > 0 Then
            ' Building 6 from cells 2, 3 leaves count at 5, so the last set never closes.
            valid = 0
        End If
        If valid <> 0 Then
            ' Unlike the check loop, this pass includes the building cell, so it also becomes an
            ' hourglass.
            i = 0
            If soundfx Then
                My.Computer.Audio.Play(My.Computer.FileSystem.CurrentDirectory & "\wav\hourglass.wav")
            End If
            Dim hitcell As Button
            Do While i < lastclicks
                source = selected(i)

                row = Int(source / boardWidth)
                col = source Mod boardWidth
                i += 1
                ' State 3 marks the cell as an hourglass. Its value is redrawn at once in the
                ' range 1 to maxnum, so scoring must rely on sum gathered above, not on the
                ' board.
                board(row, col, 1) = 3
                board(row, col, 0) = Int(Rnd() * maxnum) + 1
                ' cell is indexed by the same row-major position as selected, so the button
                ' updated here matches the board entry just changed.
                hitcell = cell(source)
                hitcell.Text = ""
                hitcell.Image = hourglass0.Image
            Loop
            ' The colour depends only on the last digit of buildnum, so building 4 and building 14
            ' both give yellow.
            Select Case (buildnum Mod 10)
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

        ' sum counts the building cell once plus every cell in the sets, so a plain match of
        ' two 6s scores 12. In color mode it is scaled by multiplier, and a multiplier of 0 counts
        ' as 1.
        If valid <> 0 Then
            If polcolor = 0 Then
                score += sum
            Else
                If multiplier = 0 Then
                    score += sum
                Else
                    ' In colour mode with multiplier 3, building 6 from cells 2 and 4 gives sum 6
                    ' + 2 + 4 = 12, which adds 36.
                    score += multiplier * sum
                End If
            End If

            sum = 0

            ' clicks grows by the full sequence length, building cell included, and only when the
            ' sequence scored.
            clicks += lastclicks
        End If

        ' For step 7, the checks here and further down can both match a failed sequence; the later
        ' text then replaces this one.
        If tutorial = 7 And valid = 0 AndAlso skipnoted = 0 Then
            tutorialRichTextBox.Text = "Those squares have different values. Please try again."

        End If

        ' lastclicks <= 2 limits the success text and the Next button to the plain two-cell match.
        ' For that case the displayed gain, buildnum * 2, equals sum.
        If tutorial = 7 And valid = 1 And lastclicks <= 2 Then
            tutorialRichTextBox.Text = "Great!  You are building " + CStr(buildnum) + _
           "'s. See how an hour glass just appeared in those cells? After around 10 seconds, those hour glasses will become empty. Also look at your score, it has gone up by the vale of the cells you have changed.  In this case, you were building " + _
           CStr(buildnum) + "'s And you hit 2 squares of that value so your score went up by " + CStr(buildnum * 2) + _
           "This is the simplest sequence that there is. Try again and press next when you are ready."
            nextButton.Enabled = True
        End If

        If valid = 0 And tutorial = 7 Then
            tutorialRichTextBox.Text = " That was not a valid sequence . " + Chr(13) + _
           "Remember, a match sequence is when you click 2 squares where the first square's value is equal to the building number on the second." + Chr(13) + _
           " Please try again."
        End If

        If valid = 0 And tutorial = 9 Then
            tutorialRichTextBox.Text = " That was not a valid sequence. " + Chr(13) + "Remember, an addition sequence is when you click more than one square so that the sum of there values is the building number. " + Chr(13) + "Please try again."
        End If

        ' groupcount and matchfound are set only in step 10. One set closed by an equal cell gets
        ' the plain-match text, several sets that include such a cell get the combination text,
        ' and one set with no such cell is the addition the step asks for. Several sets with no
        ' such cell get no text here.
        If tutorial = 10 And valid = 1 Then
            If matchfound = 1 And groupcount = 1 Then
                tutorialRichTextBox.Text = "Good try.  that was a valid sequence, however it was a match sequence, not an addition sequence. " + Chr(13) + "Remember, an addition sequence is when you click more than one square so that the sum of there values is the building number. " + Chr(13) + "Please try again."
            End If

            If matchfound = 1 And groupcount > 1 Then
                tutorialRichTextBox.Text = "Good try.  that was a valid sequence, however you are skipping a bit ahead. We will talk about combination sequences shortly but for now, let's just make an addition sequence. " + Chr(13) + "Remember, an addition sequence is when you click more than one square so that the sum of there values is the building number. " + Chr(13) + "Please try again.."
            End If
            If matchfound = 0 And groupcount = 1 Then
                tutorialRichTextBox.Text = "Great!  That was a good addition sequence. " + Chr(13) + "You are building " + CStr(buildnum) + _
               "'s. " + Chr(13) + "Note how an hourglass appears in those cells taht you clicked? As before, after around 10 seconds, those hour glasses will become empty and the squares will be assigned a new random number whose value is in the range 1 to the maximum assignable number which is 7 in this case. " + Chr(13) + "Also, you score has increased by the sum of the values of the squares in the hourglass state. " + Chr(13) + "In this case, that sum is " + CStr(2 * buildnum) + _
               ". " + Chr(13) + "Try again and press next when you are ready."
                nextButton.Enabled = True
            End If

        End If
        If tutorial = 10 And valid = 1 Then
            ' This box is shown for every valid step-10 sequence, in addition to the text set
            ' above.
            MessageBox.Show("Great Job.  you built " + CStr(buildnum) + "'s.")
        End If

        If tutorial = 10 And valid = 0 Then
            MessageBox.Show("Sorry, that was not a valid sequence. Please try again")
        End If

        i = 0


        ' On failure, layer 1 of every clicked cell, building cell included, goes back to 0.
        If valid = 0 Then
            If soundfx Then
                My.Computer.Audio.Play(My.Computer.FileSystem.CurrentDirectory & "\wav\miss.wav")
            End If

            Do While i < lastclicks
                source = selected(i)
                row = Int(source / boardWidth)
                col = source Mod boardWidth
                board(row, col, 1) = 0
                i += 1
            Loop
        End If

        ' Clearing selected here gives the next sequence empty slots. The two early exits above
        ' skip this step.
        init_selected()

    End Sub
	''' <summary>
	''' Zeroes entries 0 to 1000, so selected needs at least 1001 slots. bang2 calls it after every
	''' sequence it evaluates, and startgame calls it once.
	''' </summary>
	Public Sub init_selected()
		Dim looproot As Integer
		For looproot = 0 To 1000
			selected(looproot) = 0
		Next
	End Sub
	''' <summary>
	''' Starts drop A in a random top-row column whose cell is not an hourglass (layer 1 below 3)
	''' and holds no other drop. The column goes into drops(A,2) and A + 1 into the cell's layer 2,
	''' so 0 there means no drop. The loop returns only after such a column is drawn.
	''' </summary>
	Public Sub place(ByVal A As Integer)
		Dim placed As Integer
		Dim spot As Integer
		placed = 0
		drops(A, 0) = 1
		drops(A, 1) = 0
		Do While placed = 0
			spot = Int(Rnd() * boardWidth)
            If board(0, spot, 1) < 3 And board(0, spot, 2) = 0 Then
                board(0, spot, 2) = A + 1
                drops(A, 2) = spot
                drops(A, 3) = 0
                placed = 1
            End If
        Loop
	End Sub
	''' <summary>
	''' Works like place, but records taken columns in firstrow instead of the board, sets
	''' drops(A,1) to -1 instead of 0, and clears drops(A,4). The miss sound for A = 1 plays whether
	''' or not soundfx is set.
	''' </summary>
	Public Sub place1(ByVal A As Integer)
		If A = 1 Then
			My.Computer.Audio.Play(My.Computer.FileSystem.CurrentDirectory & "\wav\miss.wav")

		End If
		Dim placed As Integer
		Dim spot As Integer
		placed = 0
		drops(A, 0) = 1
		drops(A, 1) = -1
        drops(A, 4) = 0
		Do While placed = 0
			spot = Int(Rnd() * boardWidth)
			If firstrow(spot) = 0 Then
				firstrow(spot) = A + 1
				drops(A, 2) = spot
				placed = 1
			End If
        Loop
	End Sub

	''' <summary>
	''' Resets per-game state from the menu choices. It must run before initboard and initDrops,
	''' because it sets the maxnum, boardWidth and boardHeight they read. If no difficulty item is
	''' checked, difficulty keeps its previous value.
	''' </summary>
	Public Sub initVars()
		multiplier = 0
		If EasyToolStripMenuItem.Checked Then
			difficulty = 0
		ElseIf MediumToolStripMenuItem.Checked Then
			difficulty = 1
		ElseIf HardToolStripMenuItem.Checked Then
			difficulty = 2
		ElseIf HarderToolStripMenuItem.Checked Then
			difficulty = 3
		ElseIf ExtraHardToolStripMenuItem.Checked Then
			difficulty = 4
		ElseIf MeltdownToolStripMenuItem.Checked Then
			difficulty = 5
		ElseIf CustomToolStripMenuItem.Checked Then
			difficulty = 6
		End If

		If POLRClassicToolStripMenuItem.Checked Then
			polcolor = 0
		Else
			polcolor = 1
		End If

		hinder = 0
        bangoverride = 0
        selectoverride = 0
		speedincreased = 0
		randincrease = 0
		oldscore = 0
		fakeclicks = 1
		realclicks = 1
		game = 1
		curclicks = 0
		gameMilli = 0
		gameSeconds = 0
		gameMinutes = 0
		gameHours = 0
		numdrops = 10
		cellheight = 614
		cellwidth = 35
		' A higher difficulty raises the largest cell value and lowers dropspeed. Custom takes
		' maxnum from customrand and picks the speed from the same table by customspeed; a
		' customspeed outside 0 to 5 leaves dropspeed unchanged.
		If difficulty = 0 Then
			maxnum = 7
			dropspeed = 66
		ElseIf difficulty = 1 Then
			maxnum = 8
			dropspeed = 50
		ElseIf difficulty = 2 Then
			maxnum = 9
			dropspeed = 40
		ElseIf difficulty = 3 Then
			maxnum = 12
			dropspeed = 35
		ElseIf difficulty = 4 Then
			maxnum = 15
			dropspeed = 27
		ElseIf difficulty = 5 Then
			maxnum = 16
			dropspeed = 22
		ElseIf difficulty = 6 Then
			maxnum = customrand
			Select Case customspeed
				Case 0
					dropspeed = 66
				Case 1
					dropspeed = 50
				Case 2
					dropspeed = 40
				Case 3
					dropspeed = 35
				Case 4
					dropspeed = 27
				Case 5
					dropspeed = 22
			End Select
		End If
        history = 20

        ' Colour mode fixes values to 1 to 10 on the four easier levels, so easy gives maxnum 10
        ' rather than 7. Extra-hard, meltdown and custom keep their own maxnum.
        If polcolor = 1 And difficulty < 4 Then
            maxnum = 10
        End If

        '******************************************

        ' this block determines if screen was resized or not and sets the cell size and 
        ' number of cells in the board accordingly

        Dim celllength As Integer

        ' Extra form width centres the board: a form 200 pixels wider than initwidth gives
        ' playboxleft 135 + 100 = 235.
        If Me.Width > initwidth Then
            Select Case cellsize
                Case 0
                    celllength = 25
                Case 1
                    celllength = 30
                Case 2
                    celllength = 35
                Case Else
            End Select

            playboxleft = 135 + Int((Me.Width - initwidth) / 2)
        Else
            playboxleft = 135
        End If

        screenwidth = Me.Width

		'******************************************

        score = 0
		dropcount = 0
		lastdrop = 0

        moveitrefresh = 30
		hourglasscycles = 80
		clicks = 1

        ' 15 columns by 16 rows give 240 cells, positions 0 to 239, which cellenable, celldisable
        ' and ResizeBoard address directly.
        boardWidth = 15
        boardHeight = 16

        pause = 0
		acount = 0
        gametime = "0"
		' All 100 drop slots are cleared in columns 0 to 3. Column 4 is cleared per drop in
		' initDrops and place1.
		For looproot2 As Integer = 0 To 99
			drops(looproot2, 0) = 0
			drops(looproot2, 1) = 0
			drops(looproot2, 2) = 0
			drops(looproot2, 3) = 0
		Next

	End Sub
    ''' <summary>
    ''' Enables positions 1 to 239; position 0 is not changed here.
    ''' </summary>
    Public Sub cellenable()
        For Looproot As Integer = 1 To 239
            cell(Looproot).Enabled = True
        Next
    End Sub

    ''' <summary>
    ''' Each pass handles one cell from each end. Pass 1 does cells 0 and 239 and pass 120 does 119
    ''' and 120, so all 240 cells are whitened and disabled.
    ''' </summary>
    Public Sub celldisable()
		Dim looproot As Integer
        For looproot = 1 To 120
            cell(looproot - 1).BackColor = Color.White
            cell(looproot - 1).Enabled = False
            cell(239 - (looproot - 1)).BackColor = Color.White
            cell(239 - (looproot - 1)).Enabled = False
        Next
	End Sub


    ''' <summary>
    ''' Rows 1 to boardHeight-1 get random values from 1 to maxnum with cleared state. Row 0, where
    ''' place puts new drops, is left all zero. maxnum must already be set by initVars.
    ''' </summary>
    Public Sub initboard()
		Dim row, col As Integer
		For row = 1 To boardHeight - 1
			For col = 0 To boardWidth - 1
                board(row, col, 0) = Int(Rnd() * maxnum) + 1
                board(row, col, 1) = 0
                board(row, col, 2) = 0
                board(row, col, 3) = 0
            Next
        Next
        For col = 0 To boardWidth - 1
            board(0, col, 0) = 0
            board(0, col, 1) = 0
            board(0, col, 2) = 0
            board(0, col, 3) = 0
        Next
    End Sub

    ''' <summary>
    ''' Clears dropani entries 0 to 10.
    ''' </summary>
    Public Sub initani()
        For tempcount As Integer = 0 To 10
            dropani(tempcount) = 0
        Next
    End Sub

    ''' <summary>
    ''' Each of the first numdrops slots is cleared and then placed. place reads row 0 of the board,
    ''' so initboard must run first. With numdrops 10 and boardWidth 15, a free column is always
    ''' left for each drop.
    ''' </summary>
    Public Sub initDrops()
        Dim looproot As Integer
        For looproot = 0 To numdrops - 1
            drops(looproot, 0) = 0
            drops(looproot, 3) = 0
            drops(looproot, 4) = 0
            place(looproot)
        Next
    End Sub

    ''' <summary>
    ''' Stops play and unlocks the difficulty and mode menus. High scores are handled only outside
    ''' the tutorial, and when fulver is False Formmd5 is shown instead.
    ''' </summary>
    Public Sub gameend()
		Button256.Text = "New Game"
		celldisable()
        themestop()
        If soundfx Then
            ending2()
        End If

		BackColor = Color.Black
		PictureBoxPOLR.BackColor = Color.Black
		gameOverLabel.Text = "Game Over"
		ButtonPauseGame.Enabled = False
		ButtonPauseGame.Text = "Pause"
		Timer1.Enabled = False
        PauseToolStripMenuItem.Enabled = False
        game = 0
        ToolStripMenuEndGame.Enabled = False
		EasyToolStripMenuItem.Enabled = True
		MediumToolStripMenuItem.Enabled = True
		HardToolStripMenuItem.Enabled = True
		HarderToolStripMenuItem.Enabled = True
		ExtraHardToolStripMenuItem.Enabled = True
		MeltdownToolStripMenuItem.Enabled = True
		pause = 0
        NewGameToolStripMenuItem.Enabled = True
        POLRClassicToolStripMenuItem.Enabled = True
        POLColorModeToolStripMenuItem.Enabled = True
		CustomToolStripMenuItem.Enabled = True
		CustomizeToolStripMenuItem.Enabled = True
        PlayCustomToolStripMenuItem.Enabled = True
        NewGameToolStripMenuItem.Text = "New Game"

		If tutorial = 0 Then
			If fulver = False And tutorial = 0 Then
				Formmd5.Show()
				Formmd5.Activate()
			Else
				If DetermineIfScoresExists() <> True Then
					createhighscores()
				End If
				' Difficulty 6 has no table. Classic uses slots 0 to 29 and colour uses 30 to 59,
				' five per level, so custom would land on 30 to 34 or on 60 to 64.
				If difficulty <> 6 Then
					If readhighscores() Then
						' On a digest mismatch readhighscores resets the tables and returns False,
						' so Dialog1 is not shown for that game.
						If ishighscore() = True Then
                            Dialog1.Show()
                        End If

                    End If
                End If
			End If
		End If
    End Sub
	''' <summary>
	''' Inserts the current score into this mode's and difficulty's five descending slots by
	''' carrying it down the list; whenever a slot holds less than the carried score, the two swap
	''' along with their names. Slots 50, 40, 30, 20, 10 with score 35 become 50, 40, 35, 30, 20,
	''' and 10 drops off. A slot holding an equal score is not displaced, so the new score lands
	''' below it.
	''' </summary>
	Public Sub writescore(ByVal tempname As String)
		Dim looproot As Integer
		Dim holdvar As Integer
		Dim tempscore As Integer
		Dim holdname As String
		tempscore = score
		holdname = tempname

        Dim writeroot As Integer
        For looproot = 0 To 4
            If polcolor = 1 Then
                writeroot = 30
            Else
                writeroot = 0
            End If
            If scores(writeroot + (difficulty * 5) + looproot) < tempscore Then
                holdvar = scores(writeroot + (difficulty * 5) + looproot)
                holdname = scorenames(writeroot + (difficulty * 5) + looproot)
                scores(writeroot + (difficulty * 5) + looproot) = tempscore
                scorenames(writeroot + (difficulty * 5) + looproot) = tempname
                tempname = holdname
                tempscore = holdvar
            End If
        Next
	End Sub
	''' <summary>
	''' Returns True if score is strictly above any of the five slots. With a descending table that
	''' means beating the lowest one. Colour mode on hard checks slots 30 + 10 to 44.
	''' </summary>
	Public Function ishighscore() As Boolean
		Dim looproot As Integer
		Dim tempscore As Integer
		tempscore = score
		Dim writeroot As Integer
		For looproot = 0 To 4
			If polcolor = 1 Then
				writeroot = 30
			Else
				writeroot = 0
			End If
			If scores(writeroot + (difficulty * 5) + looproot) < tempscore Then
				Return True
			End If
		Next
		Return False
	End Function
	''' <summary>
	''' Loads 60 name and score line pairs from scores.dat and treats the next line as the stored
	''' digest. The pairs are joined in file order, prefixed with the first line of pol.dat and a
	''' fixed literal, and hashed with MD5. The ByteArrayToString form of the hash must match the
	''' stored line character for character. On a mismatch all 60 entries become nobody and 0,
	''' createhighscores runs, and the result is False.
	''' </summary>
	Public Function readhighscores() As Boolean


        Dim scoreline As String

        Dim looproot As Integer         'temp variable for reading files

		'read high scores from the encrypted file
        looproot = 0
        Dim tempstream As Stream        'the next several lines open the streams to get hash salt and highscores
		Dim inreader As StreamReader
        Dim highsave As String          'this is for the password string read in

        Dim instream As FileStream
		Dim hashstream As StreamReader
		Dim hashread As String          'string that reads salt from file
		Dim hashwrite() As Byte
        Dim finalstring As String       'this is the hash string that is symetrically encoded

		Dim Bytestread() As Byte

        tempstream = New FileStream(My.Computer.FileSystem.CurrentDirectory + "\scores.dat", FileMode.Open, FileAccess.Read)
        inreader = New StreamReader(tempstream)

        highsave = ""

        ' The file is closed even when a score line fails to convert.
        Try
            Do While looproot < 60
                scorenames(looproot) = inreader.ReadLine()
                scoreline = inreader.ReadLine()
                highsave += scorenames(looproot) + scoreline


                ' A score line that is not an integer makes Convert.ToInt32 throw. The exception
                ' leaves through Finally and reaches the caller.
                scores(looproot) = Convert.ToInt32(scoreline)

                looproot += 1
            Loop

            scorenames(60) = inreader.ReadLine()

        Finally
            inreader.Close()

            tempstream.Close()
        End Try


        'next lets read in the salt that will build the hashstring with which we will compare the actual hash
        instream = New FileStream(My.Computer.FileSystem.CurrentDirectory + "\pol.dat", FileMode.Open, FileAccess.Read)

        'now open the salt file to use as salt
        hashstream = New StreamReader(instream)
        'read the salt
        hashread = hashstream.ReadLine()
        hashstream.Close()
        instream.Close()
        ' The digest depends on this exact order, salt then literal then scores, and on the ASCII
        ' encoding below. Changing either one changes every digest.
        highsave = hashread + "apple" + highsave
        'md5 the highsave
        Bytestread = System.Text.Encoding.ASCII.GetBytes(highsave)
        Dim md5ob As New System.Security.Cryptography.MD5CryptoServiceProvider

        hashwrite = md5ob.ComputeHash(Bytestread)

        finalstring = ByteArrayToString(hashwrite)

        Dim hashmatches As Integer
        ' Lengths are compared first, so the character loop never indexes past the end of the
        ' shorter string.
        If finalstring.Length = scorenames(60).Length Then
            Dim hexstring As String
            hexstring = scorenames(60)
            looproot = 0
            ' AndAlso stops the character test once looproot reaches the length, so a full match
            ' ends with looproot equal to the length.
            Do While looproot < finalstring.Length AndAlso finalstring(looproot) = hexstring(looproot)
                looproot += 1
            Loop
            If looproot = finalstring.Length Then
                hashmatches = 1
            Else
                hashmatches = 0
            End If

        Else
            hashmatches = 0
        End If
        'if MD5 contents and memory contents are different, then highscores list has been tampered with.
        If hashmatches = 0 Then
            looproot = 0
            Do While looproot < 60
                scorenames(looproot) = "nobody"
                scores(looproot) = 0
                looproot = looproot + 1
            Loop
            createhighscores()
            MessageBox.Show("High Score tampering detected.  High scores have been reset.")
            readhighscores = False
        Else
            readhighscores = True
        End If

	End Function

	''' <summary>
	''' Sets up a new game. It locks the menus, then runs initVars, initboard, initCells,
	''' init_selected, initani, initDrops and ResizeBoard in that order, stepping the progress bar
	''' between them. Timer1 is enabled only once all state is ready.
	''' </summary>
	Public Sub startgame()
        Pleasewaitlabel.Text = ""

		SpeedLabel.Text = "Drop speed" + Chr(13) + Chr(10) + "increased!"
		SpeedLabel.Visible = False
		RandLabel.Visible = False
		Me.Left = 75
        gameOverLabel.Text = ""

        BackColor = Color.Black
        PictureBoxPOLR.BackColor = Color.White
		ProgressBar1.Visible = True
		' ResizeBoard later replaces this value from the size menu.
		cellsize = 2
		NewGameToolStripMenuItem.Enabled = True
		ToolStripMenuEndGame.Enabled = True
		EasyToolStripMenuItem.Enabled = False
		MediumToolStripMenuItem.Enabled = False
		NewGameToolStripMenuItem.Text = "End Game"
		HardToolStripMenuItem.Enabled = False
		HarderToolStripMenuItem.Enabled = False
		MeltdownToolStripMenuItem.Enabled = False
		ExtraHardToolStripMenuItem.Enabled = False
		CustomToolStripMenuItem.Enabled = False
		CustomizeToolStripMenuItem.Enabled = False
        PlayCustomToolStripMenuItem.Enabled = False

        ButtonPauseGame.Enabled = True
        POLRClassicToolStripMenuItem.Enabled = False
        POLColorModeToolStripMenuItem.Enabled = False

		PauseToolStripMenuItem.Enabled = True
		ButtonPauseGame.Text = "Pause"
		PauseToolStripMenuItem.Text = "Pause"
		ProgressBar1.PerformStep()
		initVars()
		ProgressBar1.PerformStep()
		initboard()
		ProgressBar1.PerformStep()
		initCells()
		ProgressBar1.PerformStep()
		init_selected()
		initani()
		ProgressBar1.PerformStep()
		initDrops()
		ProgressBar1.PerformStep()
		ResizeBoard()
		ProgressBar1.PerformStep()
		Button256.Text = "End Game"
		ProgressBar1.PerformStep()
		Dim diff_temp As Object
		If difficulty = 0 Then
			diff_temp = "difficulty: easy"
		ElseIf difficulty = 1 Then
			diff_temp = "difficulty: medium"
		ElseIf difficulty = 2 Then
			diff_temp = "difficulty: hard"
		ElseIf difficulty = 3 Then
			diff_temp = "difficulty: harder"
		ElseIf difficulty = 4 Then
			diff_temp = "difficulty: extra-hard"
		ElseIf difficulty = 5 Then
			diff_temp = "difficulty: meltdown"
		ElseIf difficulty = 6 Then
			' Custom games show their settings; customspeed 2 with customrand 11 reads
			' custom:2:11.
			diff_temp = "difficulty: custom:" + CStr(customspeed) + ":" + CStr(customrand)
		Else
			diff_temp = "difficulty:"
		End If

		difficultyLabel.Text = diff_temp
		ProgressBar1.PerformStep()
		Timer1.Enabled = True
        ProgressBar1.Visible = False
        ' The stand shows only in colour mode, and every multiplier label starts hidden.
        If polcolor = 1 Then
            stand.Visible = True
        Else
            stand.Visible = False


        End If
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
        cellenable()
        If music = True Then
            themestarted = 1
        End If

    End Sub


    ''' <summary>
    ''' Lays out all 240 cell buttons and the side controls from the size menu and the screen
    ''' height. With no size checked it uses the largest size, 3. It reads playboxleft, which
    ''' initVars sets.
    ''' </summary>
    Public Sub ResizeBoard()
        If SmallToolStripMenuItem.Checked Then
			cellsize = 0
		ElseIf MediumToolStripMenuItem1.Checked Then
			cellsize = 1
		ElseIf LargeToolStripMenuItem.Checked Then
			cellsize = 2
		Else
			cellsize = 3
		End If
		boardSize = cellsize
        Dim looproot As Integer
		Dim looproot2 As Integer
        Dim compactboardnum As Integer
		Dim tempcell As Button
		Dim cellsizeconst As Integer

        Select Case cellsize
            Case 0
                playboxtop = PictureBoxPOLR.Top + PictureBoxPOLR.Height 'This value should depend on the size of the total screen if they are 1024x768 then do this for all resolutions
                cellsizeconst = dimsmallcell
                looproot2 = 7
            Case 1
                playboxtop = PictureBoxPOLR.Top + PictureBoxPOLR.Height
                cellsizeconst = dimmediumcell
                looproot2 = 8
            Case 2
                playboxtop = PictureBoxPOLR.Top + PictureBoxPOLR.Height
                cellsizeconst = dimlargecell
                looproot2 = 10

            Case 3
                playboxtop = PictureBoxPOLR.Top + PictureBoxPOLR.Height
                cellsizeconst = dimxlargecell
                looproot2 = 10
        End Select

        ' On screens under 700 pixels tall the picture is hidden and the board starts 20 pixels
        ' from the top.
        If Screen.PrimaryScreen.Bounds.Height < 700 Then
            playboxtop = 20
            PictureBoxPOLR.Visible = False
        Else
            PictureBoxPOLR.Visible = True

        End If

        '*********************************

        'resize the other labels

        Label1.Top = Me.Height - 50

        ' The tutorial box is kept near the bottom of the form. Its buttons sit 5 pixels below it,
        ' and the tutorial pictures and labels sit beside or below it.
        tutorialRichTextBox.Top = Me.Height - tutorialRichTextBox.Height - nextButton.Height - 70
        nextButton.Top = tutorialRichTextBox.Top + tutorialRichTextBox.Height + 5
        previousbutton.Top = tutorialRichTextBox.Top + tutorialRichTextBox.Height + 5
        tutpic1.Top = tutorialRichTextBox.Top
        tutpic2.Top = tutorialRichTextBox.Top
        tutpic4.Top = tutorialRichTextBox.Top
        tutpic5.Top = tutorialRichTextBox.Top
        tutpic1.Left = tutorialRichTextBox.Left + tutorialRichTextBox.Width + 5
        tutpic2.Left = tutorialRichTextBox.Left + tutorialRichTextBox.Width + 5
        tutpic4.Left = tutorialRichTextBox.Left + tutorialRichTextBox.Width + 5
        tutpic5.Left = tutorialRichTextBox.Left + tutorialRichTextBox.Width + 5
        tutlabel1.Left = tutorialRichTextBox.Left + tutorialRichTextBox.Width + 5
        tutlabel1.Top = tutorialRichTextBox.Top + 125

        tutlabel3.Left = tutorialRichTextBox.Left
        tutlabel3.Top = tutorialRichTextBox.Top + tutorialRichTextBox.Height + 5


        '*************************************************


        Dim newstand As Integer


        tempcell = cell(compactboardnum)
        tempcell.Width = cellsizeconst
        tempcell.Height = cellsizeconst

        compactboardnum = 0

        ' Cells are laid out in the same row-major order as board positions. Each top is shifted
        ' up by one cell size: at size 30 with playboxtop 100, row 0 sits at 80 and row 1 at 110.
        For looproot = 0 To boardHeight - 1
            For looproot2 = 0 To boardWidth - 1
                compactboardnum = looproot * boardWidth + looproot2
                tempcell = cell(compactboardnum)
                tempcell.Width = cellsizeconst
                tempcell.Height = cellsizeconst
                tempcell.Left = playboxleft + looproot2 * cellsizeconst
                tempcell.Top = 10 + playboxtop - cellsizeconst + looproot * cellsizeconst
                ' Longer text gets a smaller font within each size tier. At size 2 a two-character
                ' value uses buttonlargefont, three characters use buttonmediumfont, and four or
                ' more use buttonsmallfont.
                Select Case cellsize
                    Case 0
                        If tempcell.Text.Length > 3 Then
                            tempcell.Font = Buttonextrasmallfont.Font
                        ElseIf tempcell.Text.Length > 2 Then
                            tempcell.Font = Buttonsmallerfont.Font
                        Else
                            tempcell.Font = buttonsmallfont.Font
                        End If
                    Case 1
                        If tempcell.Text.Length > 3 Then
                            tempcell.Font = Buttonsmallerfont.Font
                        ElseIf tempcell.Text.Length > 2 Then
                            tempcell.Font = buttonsmallfont.Font
                        Else
                            tempcell.Font = buttonmediumfont.Font
                        End If
                    Case 2
                        If tempcell.Text.Length > 3 Then
                            tempcell.Font = buttonsmallfont.Font
                        ElseIf tempcell.Text.Length > 2 Then
                            tempcell.Font = buttonmediumfont.Font
                        Else
                            tempcell.Font = buttonlargefont.Font
                        End If
                    Case 3
                        If tempcell.Text.Length > 3 Then
                            tempcell.Font = buttonmediumfont.Font
                        ElseIf tempcell.Text.Length > 2 Then
                            tempcell.Font = buttonlargefont.Font
                        Else
                            tempcell.Font = buttonextralargefont.Font
                        End If
                End Select
            Next
        Next

        PictureBoxPOLR.Left = playboxleft

        PictureBoxPOLR.Width = 673
        If cellsize = 0 Then


            PictureBoxPOLR.Width = 673

        End If


        ' The stand's distance from the board grows with cell size; at size 2 with playboxleft 135
        ' it lands at 815.
        Select Case cellsize
            Case 0
                newstand = 50 + playboxleft + 450
            Case 1
                newstand = 50 + playboxleft + 555
            Case 2
                newstand = 50 + playboxleft + 630
            Case 3
                newstand = 50 + playboxleft + 780
        End Select

        stand.Left = newstand
        ' Even-numbered multiplier labels line up with the stand's left edge, and odd-numbered
        ' ones sit 78 pixels to the right.
        mult10.Left = newstand
        mult8.Left = newstand
        mult6.Left = newstand
        mult4.Left = newstand
        mult2.Left = newstand

        mult9.Left = newstand + 78
        mult7.Left = newstand + 78
        mult5.Left = newstand + 78
        mult3.Left = newstand + 78
        mult1.Left = newstand + 78

        'id rather have this part of the game use lefts and tops then to use counters so that its physical, not dynamic.

        If Screen.PrimaryScreen.Bounds.Height < 700 Then
            stand.Top = 20
        Else
            stand.Top = 97

        End If

        ' All label tops are fixed offsets from stand.Top, staggered between the two columns, so
        ' the labels follow the stand when it moves up on short screens.
        mult10.Top = 30 + stand.Top
        mult8.Top = 116 + stand.Top
        mult6.Top = 208 + stand.Top
        mult4.Top = 302 + stand.Top
        mult2.Top = 397 + stand.Top

        mult9.Top = 64 + stand.Top
        mult7.Top = 163 + stand.Top
        mult5.Top = 245 + stand.Top
        mult3.Top = 345 + stand.Top
        mult1.Top = 454 + stand.Top

    End Sub

End Class
