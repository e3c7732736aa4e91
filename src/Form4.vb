' Lets the user choose a speed level from 0 to 5 and a cell value from 5 to 300, holding both in
' this form's fields until they are confirmed. On load the fields are copied from polr's custom
' values and shown in the radio buttons and the masked box, and each radio click updates the held
' speed. Confirming checks the number, copies both values back to polr, rewrites pol.dat with them
' and hides the form.
Imports System.IO

Public Class Form4

    ''' <summary>
    ''' Held values. polr receives them only when Button1 accepts the number, so a speed clicked
    ''' without confirming never reaches polr.
    ''' </summary>
    Public tempspeed
    Public temprand

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tempspeed = polr.customspeed
        temprand = polr.customrand
        ' All six are cleared first, so a stored speed outside 0 to 5 matches no case and leaves
        ' no button checked.
        RadioButton0.Checked = False
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        Select Case tempspeed
            Case 0
                RadioButton0.Checked = True
            Case 1
                RadioButton1.Checked = True
            Case 2
                RadioButton2.Checked = True
            Case 3
                RadioButton3.Checked = True
            Case 4
                RadioButton4.Checked = True
            Case 5
                RadioButton5.Checked = True
        End Select
        MaskedTextBoxRand.Text = temprand
    End Sub

    ''' <summary>
    ''' Each of the six click handlers sets the full state of every button, leaving only its own
    ''' checked, and records its index as the held speed.
    ''' </summary>
    Private Sub RadioButton0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton0.Click
        RadioButton0.Checked = True
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        tempspeed = 0
    End Sub

    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        RadioButton0.Checked = False
        RadioButton1.Checked = True
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        tempspeed = 1
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        RadioButton0.Checked = False
        RadioButton1.Checked = False
        RadioButton2.Checked = True
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        tempspeed = 2
    End Sub

    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        RadioButton0.Checked = False
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = True
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        tempspeed = 3
    End Sub

    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        RadioButton0.Checked = False
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = True
        RadioButton5.Checked = False
        tempspeed = 4
    End Sub

    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        RadioButton0.Checked = False
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = True
        tempspeed = 5
    End Sub

    Private Sub MaskedTextBoxRand_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles MaskedTextBoxRand.MaskInputRejected
        ' Raised when a typed character does not fit the box's mask, so the input is refused
        ' before Button1 ever reads it.
        MessageBox.Show("That is not a valid number")
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Accepts 5 through 300 inclusive; the mask allows only digits, up to five of them, and Val
        ' reads an empty box as 0.
        If Int(Val(MaskedTextBoxRand.Text)) > 300 Then
            MessageBox.Show("Select a number less than 300 for cell value assignment")
        ElseIf Int(Val(MaskedTextBoxRand.Text)) < 5 Then
            MessageBox.Show("Select a number greater than 4 for cell value assignment")
        Else
            ' Val reads the digits as a number and Int keeps its whole part, so a box holding 0042
            ' stores 42.
            temprand = Int(Val(MaskedTextBoxRand.Text))
            polr.customrand = temprand
            polr.customspeed = tempspeed
            ' writecustom writes tempspeed and temprand, so both must be set before this call.
            writecustom()
            Me.Hide()
        End If
    End Sub

    Sub writecustom()
        Dim registration As String
        Dim skill As String
        Dim sound As String
        Dim sizeline As String
        Dim mode As String
        ' If DetermineIfFileExists returns 0, nothing is written, yet polr already holds the new
        ' values.
        If polr.DetermineIfFileExists <> 0 Then
            Dim fs As Stream = New FileStream(My.Computer.FileSystem.CurrentDirectory & "\pol.dat", FileMode.Open, FileAccess.Read)
            Dim sr As New StreamReader(fs)
            ' The first five lines are kept in order. A line past the end of the file reads as
            ' Nothing and is written back as an empty line.
            registration = sr.ReadLine
            skill = sr.ReadLine
            sizeline = sr.ReadLine
            sound = sr.ReadLine
            mode = sr.ReadLine
            sr.Close()
            fs.Close()
            ' FileMode.Create truncates the file, so the seek to the end lands at position 0. The
            ' file ends up with seven lines, the five kept ones followed by speed and cell value,
            ' and any older lines after the fifth are replaced.
            Dim fsw As New FileStream(My.Computer.FileSystem.CurrentDirectory & "\pol.dat", FileMode.Create, FileAccess.Write)
            Dim sw As New StreamWriter(fsw)
            sw.BaseStream.Seek(0, SeekOrigin.End)
            sw.WriteLine(registration)
            sw.WriteLine(skill)
            sw.WriteLine(sizeline)
            sw.WriteLine(sound)
            sw.WriteLine(mode)
            sw.WriteLine(tempspeed)
            sw.WriteLine(temprand)
            ' Closing the writer also closes fsw.
            sw.Close()
        End If
    End Sub
End Class
