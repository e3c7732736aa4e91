Imports System.IO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class polr
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field in this list is declared WithEvents, so VB compiles it as a property
    ''' rather than a plain field. Assigning a control to it detaches any Handles-clause handlers
    ''' from the control it held before and attaches them to the new one. Assigning Nothing detaches
    ''' them.
    ''' </summary>
    Friend WithEvents Button54 As System.Windows.Forms.Button
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these buttons, for example another
    ''' form that holds a polr instance. Code outside the assembly cannot reach them.
    ''' </summary>
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button54 through Button212 form an unbroken run of numbered fields. A loop that builds names
    ''' from any number in that range therefore finds a field for each one.
    ''' </summary>
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents Button106 As System.Windows.Forms.Button
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents Button111 As System.Windows.Forms.Button
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents Button113 As System.Windows.Forms.Button
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents Button119 As System.Windows.Forms.Button
    Friend WithEvents Button120 As System.Windows.Forms.Button
    Friend WithEvents Button121 As System.Windows.Forms.Button
    Friend WithEvents Button122 As System.Windows.Forms.Button
    Friend WithEvents Button123 As System.Windows.Forms.Button
    Friend WithEvents Button124 As System.Windows.Forms.Button
    Friend WithEvents Button125 As System.Windows.Forms.Button
    Friend WithEvents Button126 As System.Windows.Forms.Button
    Friend WithEvents Button127 As System.Windows.Forms.Button
    Friend WithEvents Button128 As System.Windows.Forms.Button
    Friend WithEvents Button129 As System.Windows.Forms.Button
    Friend WithEvents Button130 As System.Windows.Forms.Button
    Friend WithEvents Button131 As System.Windows.Forms.Button
    Friend WithEvents Button132 As System.Windows.Forms.Button
    Friend WithEvents Button133 As System.Windows.Forms.Button
    Friend WithEvents Button134 As System.Windows.Forms.Button
    Friend WithEvents Button135 As System.Windows.Forms.Button
    Friend WithEvents Button136 As System.Windows.Forms.Button
    Friend WithEvents Button137 As System.Windows.Forms.Button
    Friend WithEvents Button138 As System.Windows.Forms.Button
    Friend WithEvents Button139 As System.Windows.Forms.Button
    Friend WithEvents Button140 As System.Windows.Forms.Button
    Friend WithEvents Button141 As System.Windows.Forms.Button
    Friend WithEvents Button142 As System.Windows.Forms.Button
    Friend WithEvents Button143 As System.Windows.Forms.Button
    ''' <summary>
    ''' The order of these declarations has no effect on layout or on the order in which controls
    ''' are created. Position, size and creation order come from the control setup code, not from
    ''' the field list.
    ''' </summary>
    Friend WithEvents Button144 As System.Windows.Forms.Button
    Friend WithEvents Button145 As System.Windows.Forms.Button
    Friend WithEvents Button146 As System.Windows.Forms.Button
    Friend WithEvents Button147 As System.Windows.Forms.Button
    Friend WithEvents Button148 As System.Windows.Forms.Button
    Friend WithEvents Button149 As System.Windows.Forms.Button
    Friend WithEvents Button150 As System.Windows.Forms.Button
    Friend WithEvents Button151 As System.Windows.Forms.Button
    Friend WithEvents Button152 As System.Windows.Forms.Button
    Friend WithEvents Button153 As System.Windows.Forms.Button
    Friend WithEvents Button154 As System.Windows.Forms.Button
    Friend WithEvents Button155 As System.Windows.Forms.Button
    Friend WithEvents Button156 As System.Windows.Forms.Button
    Friend WithEvents Button157 As System.Windows.Forms.Button
    Friend WithEvents Button158 As System.Windows.Forms.Button
    Friend WithEvents Button159 As System.Windows.Forms.Button
    Friend WithEvents Button160 As System.Windows.Forms.Button
    Friend WithEvents Button161 As System.Windows.Forms.Button
    Friend WithEvents Button162 As System.Windows.Forms.Button
    Friend WithEvents Button163 As System.Windows.Forms.Button
    Friend WithEvents Button164 As System.Windows.Forms.Button
    Friend WithEvents Button165 As System.Windows.Forms.Button
    Friend WithEvents Button166 As System.Windows.Forms.Button
    Friend WithEvents Button167 As System.Windows.Forms.Button
    Friend WithEvents Button168 As System.Windows.Forms.Button
    Friend WithEvents Button169 As System.Windows.Forms.Button
    Friend WithEvents Button170 As System.Windows.Forms.Button
    Friend WithEvents Button171 As System.Windows.Forms.Button
    Friend WithEvents Button172 As System.Windows.Forms.Button
    Friend WithEvents Button173 As System.Windows.Forms.Button
    Friend WithEvents Button174 As System.Windows.Forms.Button
    Friend WithEvents Button175 As System.Windows.Forms.Button
    Friend WithEvents Button176 As System.Windows.Forms.Button
    Friend WithEvents Button177 As System.Windows.Forms.Button
    Friend WithEvents Button178 As System.Windows.Forms.Button
    Friend WithEvents Button179 As System.Windows.Forms.Button
    Friend WithEvents Button180 As System.Windows.Forms.Button
    Friend WithEvents Button181 As System.Windows.Forms.Button
    Friend WithEvents Button182 As System.Windows.Forms.Button
    Friend WithEvents Button183 As System.Windows.Forms.Button
    Friend WithEvents Button184 As System.Windows.Forms.Button
    Friend WithEvents Button185 As System.Windows.Forms.Button
    Friend WithEvents Button186 As System.Windows.Forms.Button
    Friend WithEvents Button187 As System.Windows.Forms.Button
    Friend WithEvents Button188 As System.Windows.Forms.Button
    Friend WithEvents Button189 As System.Windows.Forms.Button
    Friend WithEvents Button190 As System.Windows.Forms.Button
    Friend WithEvents Button191 As System.Windows.Forms.Button
    Friend WithEvents Button192 As System.Windows.Forms.Button
    Friend WithEvents Button193 As System.Windows.Forms.Button
    Friend WithEvents Button194 As System.Windows.Forms.Button
    Friend WithEvents Button195 As System.Windows.Forms.Button
    Friend WithEvents Button196 As System.Windows.Forms.Button
    Friend WithEvents Button197 As System.Windows.Forms.Button
    Friend WithEvents Button198 As System.Windows.Forms.Button
    Friend WithEvents Button199 As System.Windows.Forms.Button
    Friend WithEvents Button200 As System.Windows.Forms.Button
    Friend WithEvents Button201 As System.Windows.Forms.Button
    Friend WithEvents Button202 As System.Windows.Forms.Button
    Friend WithEvents Button203 As System.Windows.Forms.Button
    Friend WithEvents Button204 As System.Windows.Forms.Button
    Friend WithEvents Button205 As System.Windows.Forms.Button
    Friend WithEvents Button206 As System.Windows.Forms.Button
    Friend WithEvents Button207 As System.Windows.Forms.Button
    Friend WithEvents Button208 As System.Windows.Forms.Button
    Friend WithEvents Button209 As System.Windows.Forms.Button
    Friend WithEvents Button210 As System.Windows.Forms.Button
    Friend WithEvents Button211 As System.Windows.Forms.Button
    Friend WithEvents Button212 As System.Windows.Forms.Button
    ''' <summary>
    ''' A ToolStripMenuItem raises Click when the user picks it. Because the field is WithEvents, a
    ''' handler can attach with a Handles clause on this field.
    ''' </summary>
    Friend WithEvents ShowPOLRColorHighScoresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' stand and the mult1 to mult9 boxes are plain PictureBox fields. Whatever image or visibility
    ''' they have at run time is set by code that assigns to them through these names.
    ''' </summary>
    Friend WithEvents stand As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The mult series is numbered 1 to 9, while the blankbox series further down starts at 0, so a
    ''' loop over both must use different bounds.
    ''' </summary>
    Friend WithEvents mult1 As System.Windows.Forms.PictureBox
    Friend WithEvents mult2 As System.Windows.Forms.PictureBox
    Friend WithEvents mult3 As System.Windows.Forms.PictureBox
    Friend WithEvents mult4 As System.Windows.Forms.PictureBox
    Friend WithEvents mult5 As System.Windows.Forms.PictureBox
    Friend WithEvents mult6 As System.Windows.Forms.PictureBox
    Friend WithEvents mult7 As System.Windows.Forms.PictureBox
    Friend WithEvents mult8 As System.Windows.Forms.PictureBox
    Friend WithEvents mult9 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Buttonr0c13 does not follow the ButtonNN pattern of its neighbours, so code that builds a
    ''' button name from a number alone can never produce this one.
    ''' </summary>
    Friend WithEvents Buttonr0c13 As System.Windows.Forms.Button
    ''' <summary>
    ''' After Button212, the numbered buttons resume at Button225 and run through Button240. The
    ''' declaration of Button225 appears after Button240, which changes nothing at run time.
    ''' </summary>
    Friend WithEvents Button226 As System.Windows.Forms.Button
    Friend WithEvents Button227 As System.Windows.Forms.Button
    Friend WithEvents Button228 As System.Windows.Forms.Button
    Friend WithEvents Button229 As System.Windows.Forms.Button
    Friend WithEvents Button230 As System.Windows.Forms.Button
    Friend WithEvents Button231 As System.Windows.Forms.Button
    Friend WithEvents Button232 As System.Windows.Forms.Button
    Friend WithEvents Button233 As System.Windows.Forms.Button
    Friend WithEvents Button234 As System.Windows.Forms.Button
    Friend WithEvents Button235 As System.Windows.Forms.Button
    Friend WithEvents Button236 As System.Windows.Forms.Button
    Friend WithEvents Button237 As System.Windows.Forms.Button
    Friend WithEvents Button238 As System.Windows.Forms.Button
    Friend WithEvents Button239 As System.Windows.Forms.Button
    Friend WithEvents Button240 As System.Windows.Forms.Button
    Friend WithEvents Button225 As System.Windows.Forms.Button
    ''' <summary>
    ''' PrintPreviewDialog shows a preview of whatever PrintDocument is assigned to its Document
    ''' property before it is opened.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    ''' <summary>
    ''' previousbutton is the only button in this block named by its role rather than by a number.
    ''' </summary>
    Friend WithEvents previousbutton As System.Windows.Forms.Button
    ''' <summary>
    ''' Each blankbox series (m, s and xl) declares indices 0 through 9, ten boxes per size suffix.
    ''' A name built as prefix plus a single digit therefore matches a field for every digit.
    ''' </summary>
    Friend WithEvents blankboxm0 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxm1 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxm2 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxm3 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxm4 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxm5 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxm6 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxm7 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxm8 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxm9 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxs0 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxs1 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxs2 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxs3 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxs4 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxs5 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxs6 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxs7 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxs8 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxs9 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The hourglassmed fields declared here are hourglassmed0 through hourglassmed10 and
    ''' hourglassmed14 through hourglassmed19. A name built from any other index has no matching
    ''' field.
    ''' </summary>
    Friend WithEvents hourglassmed2 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassmed1 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassmed0 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassmed10 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassmed9 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassmed8 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassmed7 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassmed6 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassmed5 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassmed4 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassmed3 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassmed19 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassmed18 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassmed17 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassmed16 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassmed15 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassmed14 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The dropanis fields run from dropanis0 through dropanis10, eleven boxes in all. They are
    ''' declared in a non-sequential order, which has no effect on behaviour.
    ''' </summary>
    Friend WithEvents dropanis10 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanis9 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanis8 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanis7 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanis6 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanis0 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanis5 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanis4 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanis3 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanis2 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanis1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' CustomToolStripMenuItem, PlayCustomToolStripMenuItem and CustomizeToolStripMenuItem are
    ''' separate menu items. Each raises its own Click event and needs its own handler or its own
    ''' entry in a shared Handles clause.
    ''' </summary>
    Friend WithEvents CustomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlayCustomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Buttonsmallerfont, Buttonextrasmallfont and buttonextralargefont differ in capitalisation.
    ''' VB identifiers are case-insensitive, so code may refer to them in any casing.
    ''' </summary>
    Friend WithEvents Buttonsmallerfont As System.Windows.Forms.Button
    ''' <summary>
    ''' SerialPort1 is declared with its full namespace because the Imports System.IO at the top of
    ''' the file does not bring System.IO.Ports into scope. A SerialPort raises DataReceived on a
    ''' worker thread, not on the UI thread.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Buttonextrasmallfont As System.Windows.Forms.Button
    ''' <summary>
    ''' Picbg is a single PictureBox with no numbered siblings.
    ''' </summary>
    Friend WithEvents Picbg As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The blankboxxl fields cover indices 0 through 9, although they are declared in descending
    ''' order with 6 and 7 swapped.
    ''' </summary>
    Friend WithEvents blankboxxl9 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxxl8 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxxl6 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxxl7 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxxl5 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxxl4 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxxl3 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxxl2 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxxl1 As System.Windows.Forms.PictureBox
    Friend WithEvents blankboxxl0 As System.Windows.Forms.PictureBox
    Friend WithEvents ExtraLargeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' xlargedropgone1 through xlargedropgone3 start at 1, unlike most numbered series in this
    ''' form, which start at 0.
    ''' </summary>
    Friend WithEvents xlargedropgone1 As System.Windows.Forms.PictureBox
    Friend WithEvents xlargedropgone2 As System.Windows.Forms.PictureBox
    Friend WithEvents xlargedropgone3 As System.Windows.Forms.PictureBox
    Friend WithEvents buttonextralargefont As System.Windows.Forms.Button
    ''' <summary>
    ''' The hourglassxl fields declared are hourglassxl0 through hourglassxl7 and hourglassxl9
    ''' through hourglassxl19. dropanixl3 sits among them in the list, which has no effect at run
    ''' time.
    ''' </summary>
    Friend WithEvents hourglassxl19 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl18 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl17 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl16 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl15 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl14 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl13 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl12 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl11 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl10 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl9 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanixl3 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl7 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl6 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl5 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl4 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl3 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl2 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl1 As System.Windows.Forms.PictureBox
    Friend WithEvents hourglassxl0 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The dropanixl series covers dropanixl0 through dropanixl10. dropanixl3a is declared
    ''' alongside them as a separate field, distinct from dropanixl3.
    ''' </summary>
    Friend WithEvents dropanixl10 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanixl9 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanixl8 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanixl7 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanixl6 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanixl5 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanixl4 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanixl3a As System.Windows.Forms.PictureBox
    Friend WithEvents dropanixl2 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanixl1 As System.Windows.Forms.PictureBox
    Friend WithEvents dropanixl0 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' dcxl0 through dcxl9 form a complete ten-box series, declared from 9 down to 0.
    ''' </summary>
    Friend WithEvents dcxl9 As System.Windows.Forms.PictureBox
    Friend WithEvents dcxl8 As System.Windows.Forms.PictureBox
    Friend WithEvents dcxl7 As System.Windows.Forms.PictureBox
    Friend WithEvents dcxl6 As System.Windows.Forms.PictureBox
    Friend WithEvents dcxl5 As System.Windows.Forms.PictureBox
    Friend WithEvents dcxl4 As System.Windows.Forms.PictureBox
    Friend WithEvents dcxl3 As System.Windows.Forms.PictureBox
    Friend WithEvents dcxl2 As System.Windows.Forms.PictureBox
    Friend WithEvents dcxl1 As System.Windows.Forms.PictureBox
    Friend WithEvents dcxl0 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' xldiamond is a single PictureBox with no numbered siblings.
    ''' </summary>
    Friend WithEvents xldiamond As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' These MCI controls, together with levelmci further down, are ActiveX controls reached
    ''' through the AxMCI interop wrapper. The form can create them only where that control is
    ''' registered.
    ''' </summary>
    Friend WithEvents dinkmci As AxMCI.AxMMControl
    Friend WithEvents cluckmci As AxMCI.AxMMControl
    Friend WithEvents dripclickmci As AxMCI.AxMMControl
    Friend WithEvents caughtmci As AxMCI.AxMMControl
    Friend WithEvents badcolormci As AxMCI.AxMMControl
    Friend WithEvents dripmci As AxMCI.AxMMControl
    Friend WithEvents endingmci As AxMCI.AxMMControl
    Friend WithEvents missmci As AxMCI.AxMMControl
    Friend WithEvents hourglassmci As AxMCI.AxMMControl
    Friend WithEvents thememci As AxMCI.AxMMControl
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so its handler can change
    ''' controls directly without Invoke. Its real resolution is coarser than one millisecond, so
    ''' short intervals fire less often than requested.
    ''' </summary>
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents TurnOnMusicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The last two boxes are named pbp05 and pbp06, not pbp5 and pbp6, so a name built as "pbp"
    ''' &amp; n needs the leading zero for those two.
    ''' </summary>
    Friend WithEvents pbp0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbp1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbp2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbp3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbp4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbp05 As System.Windows.Forms.PictureBox
    Friend WithEvents pbp06 As System.Windows.Forms.PictureBox
    Friend WithEvents levelmci As AxMCI.AxMMControl
    ''' <summary>
    ''' SpeedLabel and RandLabel are labels. Any text they show is assigned by code at run time or
    ''' in the control setup.
    ''' </summary>
    Friend WithEvents SpeedLabel As System.Windows.Forms.Label
    Friend WithEvents RandLabel As System.Windows.Forms.Label

    'This section contains all the initialization information for the game
    'The declared variables are public so that all the other parts of the program can access and modify them

    'resource availability
    Public speedincreased As Integer
    ''' <summary>
    ''' Like every Integer field here, randincrease starts at 0 until code assigns it.
    ''' </summary>
    Public randincrease As Integer

    ''' <summary>
    ''' fulver, soundfx and music are Booleans and start as False until code sets them.
    ''' </summary>
    Public fulver As Boolean
    Public soundfx As Boolean
    Public music As Boolean
    ''' <summary>
    ''' multiplier starts at 0, so any product taken with it before it is assigned is 0. For
    ''' example, 250 times multiplier gives 0 until multiplier is set to something other than 0.
    ''' </summary>
    Public multiplier As Integer

    ''' <summary>
    ''' realclicks and fakeclicks are separate counters. Each starts at 0, and each changes only
    ''' where code assigns to it.
    ''' </summary>
    Public realclicks As Integer
    Public fakeclicks As Integer

    'Options values
    Public difficulty As Integer
    Public cellsize As Integer
    Public customspeed As Integer
    Public customrand As Integer

    'used to saved the user screen dimensions
    Public screenwidth As Integer
    Public screenheight As Integer
    Public boardLeft As Integer
    Public boardTop As Integer

    ''' <summary>
    ''' curclicks and the other Integer counters here are signed 32-bit values. With integer
    ''' overflow checks on, as VB has by default, adding past 2,147,483,647 raises an
    ''' OverflowException rather than wrapping.
    ''' </summary>
    Public curclicks As Integer
    Public boardSize As Integer
    Public tutorial As Integer
    Public numdrops As Integer
    ''' <summary>
    ''' smallhold, mediumhold, largehold and modehold are declared with Dim, so they are Private.
    ''' Code in any part of the polr partial class can use them, but other forms cannot, unlike the
    ''' Public fields around them.
    ''' </summary>
    Dim smallhold As Boolean
    Dim mediumhold As Boolean
    Dim largehold As Boolean
    Dim modehold As Boolean
    ''' <summary>
    ''' polcolor is an Integer, so any colour mapping is done by whatever code reads it, not by its
    ''' type.
    ''' </summary>
    Public polcolor As Integer
    Public cellheight As Integer
    Public cellwidth As Integer
    Public maxnum As Integer
    Public initwidth As Integer
    Public initheight As Integer
    Public history As Integer
    ''' <summary>
    ''' gametime is a String and starts as Nothing rather than holding text. Code that calls String
    ''' methods on it before it is assigned raises a NullReferenceException. Concatenating it with
    ''' &amp; treats it as no text.
    ''' </summary>
    Public gametime As String
    ''' <summary>
    ''' gameMilli, gameSeconds, gameMinutes and gameHours are independent Integers. Nothing in their
    ''' declarations keeps one within any range or carries a value from one into the next; any such
    ''' carrying is done by the code that updates them.
    ''' </summary>
    Public gameMilli As Integer
    Public gameSeconds As Integer
    Public gameMinutes As Integer
    Public gameHours As Integer
    Public playboxtop As Integer
    Public playboxleft As Integer
    ''' <summary>
    ''' score, oldscore and scorediff are separate Integers. Any relationship between them holds
    ''' only because the code that assigns them keeps it, so changing one does not update the
    ''' others.
    ''' </summary>
    Public score As Integer
    Public oldscore As Integer
    Public scorediff As Integer
    Public dropspeed As Integer
    Public dropcount As Integer
    ''' <summary>
    ''' lastdrop is typed Object, so it starts as Nothing and takes on the type of whatever is
    ''' assigned to it. Member calls and operators on it are resolved at run time, which requires
    ''' Option Strict Off in the code that uses it that way.
    ''' </summary>
    Public lastdrop As Object
    ''' <summary>
    ''' moveitrefresh and hourglasscycles are plain Integers starting at 0. Whatever schedule they
    ''' drive is carried out by the code that reads and updates them.
    ''' </summary>
    Public moveitrefresh As Integer
    Public hourglasscycles As Integer
    Public game As Integer

    ''' <summary>
    ''' clicks, boardWidth, boardHeight and pause are Objects, not Integers or Booleans. Each is
    ''' Nothing until assigned. After that, arithmetic or comparison on them is late-bound, and an
    ''' assigned value that cannot convert raises an InvalidCastException at run time instead of a
    ''' compile error.
    ''' </summary>
    Public clicks As Object
    Public boardWidth As Object
    Public boardHeight As Object
    Public pause As Object

    ''' <summary>
    ''' acount is an Integer that starts at 0 like the other counters.
    ''' </summary>
    Public acount As Integer
    'accessory variables
    Public Const NUM_OF_CURSORS As Integer = 11 'tracks the cursor number

End Class
