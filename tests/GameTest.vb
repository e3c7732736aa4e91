Imports System.Reflection

''' <summary>
''' Each test plays in an empty folder of its own, on the program's own default instance of polr,
''' shown as the program shows it. Message boxes are answered with OK and their texts kept.
''' </summary>
<Collection("polr")>
Public MustInherit Class GameTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "polr-" & Guid.NewGuid().ToString("N"))
    Protected ReadOnly Messages As New List(Of String)
    Protected f As POLRNET.polr
    Private WithEvents answerer As New Timer With {.Interval = 50}

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Directory.SetCurrentDirectory(Folder)
        answerer.Start()
    End Sub

    Protected Sub Start()
        f = POLRNET.My.MyProject.Forms.polr
        f.Show()
    End Sub

    Protected Sub Restart()
        POLRNET.My.MyProject.Forms.polr = Nothing
        Start()
    End Sub

    Friend ReadOnly Property Forms() As POLRNET.My.MyProject.MyForms
        Get
            Return POLRNET.My.MyProject.Forms
        End Get
    End Property

    Protected Function PolLine(ByVal n As Integer) As String
        Return File.ReadAllLines("pol.dat")(n - 1)
    End Function

    ''' <summary>
    ''' Timer1 ticking n times, through its Tick event.
    ''' </summary>
    Protected Sub Tick(Optional ByVal n As Integer = 1)
        For i As Integer = 1 To n
            GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.Timer1, {EventArgs.Empty})
        Next
    End Sub

    Protected Sub PressSpace()
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New KeyEventArgs(Keys.Space)})
    End Sub

    ''' <summary>
    ''' Gives cells their values: cell index, value, cell index, value ...
    ''' </summary>
    Protected Sub SetCells(ByVal ParamArray pairs() As Integer)
        For i As Integer = 0 To pairs.Length - 1 Step 2
            f.board(pairs(i) \ 15, pairs(i) Mod 15, 0) = pairs(i + 1)
        Next
    End Sub

    Protected Sub Click(ByVal ParamArray cells() As Integer)
        For Each i As Integer In cells
            f.cell(i).PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Leaves drop 0 alone on the board at (row, col) holding value, not yet marked as upward.
    ''' </summary>
    Protected Sub OnlyDrop(ByVal row As Integer, ByVal col As Integer, ByVal value As Integer)
        For r As Integer = 0 To 15
            For c As Integer = 0 To 14
                f.board(r, c, 2) = 0
            Next
        Next
        f.board(row, col, 2) = 1
        f.drops(0, 1) = row
        f.drops(0, 2) = col
        f.drops(0, 3) = value
        f.drops(0, 4) = 0
    End Sub

    Private Sub answer(ByVal sender As Object, ByVal e As EventArgs) Handles answerer.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
            Messages.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
            box.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        answerer.Dispose()
        With POLRNET.My.MyProject.Forms
            .polr = Nothing
            .Form4 = Nothing
            .Dialog1 = Nothing
            .Formmd5 = Nothing
            .highscores = Nothing
            .AboutBox1 = Nothing
        End With
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(Folder, True)
    End Sub
End Class
