' Holds the form's public game state in fields that the rest of the class reads and writes: a
' board, a drop table, a selection list, score names and values, theme counters and cursor slots.
' The constructor runs InitializeComponent, and Dispose frees the component container before the
' base form disposes.
Partial Public Class polr
    Inherits System.Windows.Forms.Form

    Public soundtrackcount = 6
    Public pbp = 0

    Public speedmod As Integer = 200

    Public themestopped As Integer = 0
    Public themestarted As Integer = 0
    Public themerepeat As Integer = 0
    Public themenumber As Integer = 0
    Public wandnumber As Integer = 0

    Public dimsmallcell As Integer = 30
    Public dimmediumcell As Integer = 37
    Public dimlargecell As Integer = 42
    Public dimxlargecell As Integer = 52

    Public dropani(NUM_OF_CURSORS - 1) As Integer

    Public selectoverride As Integer = 0

    Public hinder As Integer = 0
    Public bangoverride As Integer = 0

    Public firstrow(15) As Integer

    ''' <summary>
    ''' VB array bounds are inclusive, so the board is 16 by 16 with five values per cell.
    ''' </summary>
    Public board(15, 15, 4) As Integer
    Public drops(100, 5) As Integer

    Public selected(1000) As Integer

    Public scorenames(61) As String
    Public scores(60) As Integer

    Public customCursors(NUM_OF_CURSORS) As Cursor
    ''' <summary>
    ''' Names rise from w0 to w6 and fall back to w0, so reading them in order gives a cycle that
    ''' ends where it began.
    ''' </summary>
    Dim cursorFileName() As String = {"w0.ico", "w1.ico",
      "w2.ico", "w3.ico", "w4.ico", "w5.ico", "w6.ico", "w5.ico",
      "w4.ico", "w3.ico", "w2.ico", "w1.ico", "w0.ico"}

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on a disposing call, while the base Dispose always runs.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

#End Region

End Class
