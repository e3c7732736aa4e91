Imports System.IO
Imports System.Text

Partial Public Class polr
    Inherits System.Windows.Forms.Form

    Private cells(239) As Button

    ''' <summary>
    ''' Cell i is Button(i + 1), i from 0 to 239: row i \ 15, column i Mod 15.
    ''' </summary>
    Public Function cell(ByVal i As Integer) As Button
        If cells(i) Is Nothing Then cells(i) = Controls("Button" & (i + 1))
        Return cells(i)
    End Function

    Public Function DetermineIfFileExists() As Boolean
        Return File.Exists(My.Computer.FileSystem.CurrentDirectory & "\pol.dat")
    End Function

    Public Function DetermineIfScoresExists() As Boolean
        Return File.Exists(My.Computer.FileSystem.CurrentDirectory & "\scores.dat")
    End Function

    ''' <summary>
    ''' The hash as hex text, two digits a byte.
    ''' </summary>
    Public Function ByteArrayToString(ByVal bytes() As Byte) As String
        Dim hex As New StringBuilder(bytes.Length * 2)
        For Each b As Byte In bytes
            hex.Append(b.ToString("x2"))
        Next
        Return hex.ToString()
    End Function

    ''' <summary>
    ''' Replaces line n of pol.dat with value. Like writesize, it does nothing when pol.dat is
    ''' missing.
    ''' </summary>
    Public Sub writepolline(ByVal n As Integer, ByVal value As String)
        If DetermineIfFileExists() = 0 Then Exit Sub
        Dim path As String = My.Computer.FileSystem.CurrentDirectory & "\pol.dat"
        Dim lines() As String = File.ReadAllLines(path)
        lines(n - 1) = value
        File.WriteAllLines(path, lines)
    End Sub

    Public Sub writedificulty(ByVal t As String)
        writepolline(2, t)
    End Sub

    ''' <summary>
    ''' Line 4 is 0 for neither, 1 for sound, 2 for music and 3 for both, as POLR_Load reads it.
    ''' </summary>
    Public Sub writesoundfx()
        Dim t As Integer = 0
        If soundfx Then t += 1
        If music Then t += 2
        writepolline(4, t)
    End Sub

    ''' <summary>
    ''' Flips every cell's Visible, so two calls around a re-lay hide the board and bring it back
    ''' as it was.
    ''' </summary>
    Public Sub visnegate()
        For i As Integer = 0 To 239
            cell(i).Visible = Not cell(i).Visible
        Next
    End Sub

    ''' <summary>
    ''' Settled cells go back to state 0, so render repaints them with the pictures of the current
    ''' size. Selected cells and hourglasses keep their state.
    ''' </summary>
    Public Sub refreshgrid()
        For r As Integer = 0 To boardHeight - 1
            For c As Integer = 0 To boardWidth - 1
                If board(r, c, 1) = 1 Then board(r, c, 1) = 0
            Next
        Next
    End Sub

    ''' <summary>
    ''' Shows the Classic (mode 0) or Color (mode 1) table: slot mode * 30 + difficulty * 5 + k
    ''' goes to the k-th label of that difficulty.
    ''' </summary>
    Public Sub loadscorestoform(ByVal mode As Integer)
        Dim rows() As String = {"easyname", "medium", "hard", "harder", "ehard", "meltdown"}
        readhighscores()
        For d As Integer = 0 To 5
            For k As Integer = 0 To 4
                highscores.Controls(rows(d) & (k + 1)).Text = scorenames(mode * 30 + d * 5 + k) & "   " & scores(mode * 30 + d * 5 + k)
            Next
        Next
        If mode = 1 Then
            highscores.Text = "POLR Color High Scores"
        Else
            highscores.Text = "POLR Classic High Scores"
        End If
        highscores.Show()
    End Sub
End Class
