Partial Class polr
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    'The cells Button1 ... Button240 start hidden: initCells shows them and ResizeBoard lays them out.
    'The hidden picture boxes and the multiplier stand are blank placeholders with no art.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.Button52 = New System.Windows.Forms.Button
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button57 = New System.Windows.Forms.Button
        Me.Button58 = New System.Windows.Forms.Button
        Me.Button59 = New System.Windows.Forms.Button
        Me.Button60 = New System.Windows.Forms.Button
        Me.Button61 = New System.Windows.Forms.Button
        Me.Button62 = New System.Windows.Forms.Button
        Me.Button63 = New System.Windows.Forms.Button
        Me.Button64 = New System.Windows.Forms.Button
        Me.Button65 = New System.Windows.Forms.Button
        Me.Button66 = New System.Windows.Forms.Button
        Me.Button67 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Button69 = New System.Windows.Forms.Button
        Me.Button70 = New System.Windows.Forms.Button
        Me.Button71 = New System.Windows.Forms.Button
        Me.Button72 = New System.Windows.Forms.Button
        Me.Button73 = New System.Windows.Forms.Button
        Me.Button74 = New System.Windows.Forms.Button
        Me.Button75 = New System.Windows.Forms.Button
        Me.Button76 = New System.Windows.Forms.Button
        Me.Button77 = New System.Windows.Forms.Button
        Me.Button78 = New System.Windows.Forms.Button
        Me.Button79 = New System.Windows.Forms.Button
        Me.Button80 = New System.Windows.Forms.Button
        Me.Button81 = New System.Windows.Forms.Button
        Me.Button82 = New System.Windows.Forms.Button
        Me.Button83 = New System.Windows.Forms.Button
        Me.Button84 = New System.Windows.Forms.Button
        Me.Button85 = New System.Windows.Forms.Button
        Me.Button86 = New System.Windows.Forms.Button
        Me.Button87 = New System.Windows.Forms.Button
        Me.Button88 = New System.Windows.Forms.Button
        Me.Button89 = New System.Windows.Forms.Button
        Me.Button90 = New System.Windows.Forms.Button
        Me.Button91 = New System.Windows.Forms.Button
        Me.Button92 = New System.Windows.Forms.Button
        Me.Button93 = New System.Windows.Forms.Button
        Me.Button94 = New System.Windows.Forms.Button
        Me.Button95 = New System.Windows.Forms.Button
        Me.Button96 = New System.Windows.Forms.Button
        Me.Button97 = New System.Windows.Forms.Button
        Me.Button98 = New System.Windows.Forms.Button
        Me.Button99 = New System.Windows.Forms.Button
        Me.Button100 = New System.Windows.Forms.Button
        Me.Button101 = New System.Windows.Forms.Button
        Me.Button102 = New System.Windows.Forms.Button
        Me.Button103 = New System.Windows.Forms.Button
        Me.Button104 = New System.Windows.Forms.Button
        Me.Button105 = New System.Windows.Forms.Button
        Me.Button106 = New System.Windows.Forms.Button
        Me.Button107 = New System.Windows.Forms.Button
        Me.Button108 = New System.Windows.Forms.Button
        Me.Button109 = New System.Windows.Forms.Button
        Me.Button110 = New System.Windows.Forms.Button
        Me.Button111 = New System.Windows.Forms.Button
        Me.Button112 = New System.Windows.Forms.Button
        Me.Button113 = New System.Windows.Forms.Button
        Me.Button114 = New System.Windows.Forms.Button
        Me.Button115 = New System.Windows.Forms.Button
        Me.Button116 = New System.Windows.Forms.Button
        Me.Button117 = New System.Windows.Forms.Button
        Me.Button118 = New System.Windows.Forms.Button
        Me.Button119 = New System.Windows.Forms.Button
        Me.Button120 = New System.Windows.Forms.Button
        Me.Button121 = New System.Windows.Forms.Button
        Me.Button122 = New System.Windows.Forms.Button
        Me.Button123 = New System.Windows.Forms.Button
        Me.Button124 = New System.Windows.Forms.Button
        Me.Button125 = New System.Windows.Forms.Button
        Me.Button126 = New System.Windows.Forms.Button
        Me.Button127 = New System.Windows.Forms.Button
        Me.Button128 = New System.Windows.Forms.Button
        Me.Button129 = New System.Windows.Forms.Button
        Me.Button130 = New System.Windows.Forms.Button
        Me.Button131 = New System.Windows.Forms.Button
        Me.Button132 = New System.Windows.Forms.Button
        Me.Button133 = New System.Windows.Forms.Button
        Me.Button134 = New System.Windows.Forms.Button
        Me.Button135 = New System.Windows.Forms.Button
        Me.Button136 = New System.Windows.Forms.Button
        Me.Button137 = New System.Windows.Forms.Button
        Me.Button138 = New System.Windows.Forms.Button
        Me.Button139 = New System.Windows.Forms.Button
        Me.Button140 = New System.Windows.Forms.Button
        Me.Button141 = New System.Windows.Forms.Button
        Me.Button142 = New System.Windows.Forms.Button
        Me.Button143 = New System.Windows.Forms.Button
        Me.Button144 = New System.Windows.Forms.Button
        Me.Button145 = New System.Windows.Forms.Button
        Me.Button146 = New System.Windows.Forms.Button
        Me.Button147 = New System.Windows.Forms.Button
        Me.Button148 = New System.Windows.Forms.Button
        Me.Button149 = New System.Windows.Forms.Button
        Me.Button150 = New System.Windows.Forms.Button
        Me.Button151 = New System.Windows.Forms.Button
        Me.Button152 = New System.Windows.Forms.Button
        Me.Button153 = New System.Windows.Forms.Button
        Me.Button154 = New System.Windows.Forms.Button
        Me.Button155 = New System.Windows.Forms.Button
        Me.Button156 = New System.Windows.Forms.Button
        Me.Button157 = New System.Windows.Forms.Button
        Me.Button158 = New System.Windows.Forms.Button
        Me.Button159 = New System.Windows.Forms.Button
        Me.Button160 = New System.Windows.Forms.Button
        Me.Button161 = New System.Windows.Forms.Button
        Me.Button162 = New System.Windows.Forms.Button
        Me.Button163 = New System.Windows.Forms.Button
        Me.Button164 = New System.Windows.Forms.Button
        Me.Button165 = New System.Windows.Forms.Button
        Me.Button166 = New System.Windows.Forms.Button
        Me.Button167 = New System.Windows.Forms.Button
        Me.Button168 = New System.Windows.Forms.Button
        Me.Button169 = New System.Windows.Forms.Button
        Me.Button170 = New System.Windows.Forms.Button
        Me.Button171 = New System.Windows.Forms.Button
        Me.Button172 = New System.Windows.Forms.Button
        Me.Button173 = New System.Windows.Forms.Button
        Me.Button174 = New System.Windows.Forms.Button
        Me.Button175 = New System.Windows.Forms.Button
        Me.Button176 = New System.Windows.Forms.Button
        Me.Button177 = New System.Windows.Forms.Button
        Me.Button178 = New System.Windows.Forms.Button
        Me.Button179 = New System.Windows.Forms.Button
        Me.Button180 = New System.Windows.Forms.Button
        Me.Button181 = New System.Windows.Forms.Button
        Me.Button182 = New System.Windows.Forms.Button
        Me.Button183 = New System.Windows.Forms.Button
        Me.Button184 = New System.Windows.Forms.Button
        Me.Button185 = New System.Windows.Forms.Button
        Me.Button186 = New System.Windows.Forms.Button
        Me.Button187 = New System.Windows.Forms.Button
        Me.Button188 = New System.Windows.Forms.Button
        Me.Button189 = New System.Windows.Forms.Button
        Me.Button190 = New System.Windows.Forms.Button
        Me.Button191 = New System.Windows.Forms.Button
        Me.Button192 = New System.Windows.Forms.Button
        Me.Button193 = New System.Windows.Forms.Button
        Me.Button194 = New System.Windows.Forms.Button
        Me.Button195 = New System.Windows.Forms.Button
        Me.Button196 = New System.Windows.Forms.Button
        Me.Button197 = New System.Windows.Forms.Button
        Me.Button198 = New System.Windows.Forms.Button
        Me.Button199 = New System.Windows.Forms.Button
        Me.Button200 = New System.Windows.Forms.Button
        Me.Button201 = New System.Windows.Forms.Button
        Me.Button202 = New System.Windows.Forms.Button
        Me.Button203 = New System.Windows.Forms.Button
        Me.Button204 = New System.Windows.Forms.Button
        Me.Button205 = New System.Windows.Forms.Button
        Me.Button206 = New System.Windows.Forms.Button
        Me.Button207 = New System.Windows.Forms.Button
        Me.Button208 = New System.Windows.Forms.Button
        Me.Button209 = New System.Windows.Forms.Button
        Me.Button210 = New System.Windows.Forms.Button
        Me.Button211 = New System.Windows.Forms.Button
        Me.Button212 = New System.Windows.Forms.Button
        Me.Button213 = New System.Windows.Forms.Button
        Me.Button214 = New System.Windows.Forms.Button
        Me.Button215 = New System.Windows.Forms.Button
        Me.Button216 = New System.Windows.Forms.Button
        Me.Button217 = New System.Windows.Forms.Button
        Me.Button218 = New System.Windows.Forms.Button
        Me.Button219 = New System.Windows.Forms.Button
        Me.Button220 = New System.Windows.Forms.Button
        Me.Button221 = New System.Windows.Forms.Button
        Me.Button222 = New System.Windows.Forms.Button
        Me.Button223 = New System.Windows.Forms.Button
        Me.Button224 = New System.Windows.Forms.Button
        Me.Button225 = New System.Windows.Forms.Button
        Me.Button226 = New System.Windows.Forms.Button
        Me.Button227 = New System.Windows.Forms.Button
        Me.Button228 = New System.Windows.Forms.Button
        Me.Button229 = New System.Windows.Forms.Button
        Me.Button230 = New System.Windows.Forms.Button
        Me.Button231 = New System.Windows.Forms.Button
        Me.Button232 = New System.Windows.Forms.Button
        Me.Button233 = New System.Windows.Forms.Button
        Me.Button234 = New System.Windows.Forms.Button
        Me.Button235 = New System.Windows.Forms.Button
        Me.Button236 = New System.Windows.Forms.Button
        Me.Button237 = New System.Windows.Forms.Button
        Me.Button238 = New System.Windows.Forms.Button
        Me.Button239 = New System.Windows.Forms.Button
        Me.Button240 = New System.Windows.Forms.Button
        Me.Button256 = New System.Windows.Forms.Button
        Me.ButtonPauseGame = New System.Windows.Forms.Button
        Me.LabelScore = New System.Windows.Forms.Label
        Me.Pleasewaitlabel = New System.Windows.Forms.Label
        Me.difficultyLabel = New System.Windows.Forms.Label
        Me.gameOverLabel = New System.Windows.Forms.Label
        Me.SpeedLabel = New System.Windows.Forms.Label
        Me.RandLabel = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBoxPOLR = New System.Windows.Forms.PictureBox
        Me.tutorialRichTextBox = New System.Windows.Forms.RichTextBox
        Me.tutlabel3 = New System.Windows.Forms.Label
        Me.previousbutton = New System.Windows.Forms.Button
        Me.nextButton = New System.Windows.Forms.Button
        Me.tutlabel1 = New System.Windows.Forms.Label
        Me.mult1 = New System.Windows.Forms.PictureBox
        Me.mult2 = New System.Windows.Forms.PictureBox
        Me.mult3 = New System.Windows.Forms.PictureBox
        Me.mult4 = New System.Windows.Forms.PictureBox
        Me.mult5 = New System.Windows.Forms.PictureBox
        Me.mult6 = New System.Windows.Forms.PictureBox
        Me.mult7 = New System.Windows.Forms.PictureBox
        Me.mult8 = New System.Windows.Forms.PictureBox
        Me.mult9 = New System.Windows.Forms.PictureBox
        Me.mult10 = New System.Windows.Forms.PictureBox
        Me.stand = New System.Windows.Forms.PictureBox
        Me.Buttonextrasmallfont = New System.Windows.Forms.Button
        Me.Buttonsmallerfont = New System.Windows.Forms.Button
        Me.buttonsmallfont = New System.Windows.Forms.Button
        Me.buttonmediumfont = New System.Windows.Forms.Button
        Me.buttonlargefont = New System.Windows.Forms.Button
        Me.buttonextralargefont = New System.Windows.Forms.Button
        Me.blankboxm0 = New System.Windows.Forms.PictureBox
        Me.blankboxm1 = New System.Windows.Forms.PictureBox
        Me.blankboxm2 = New System.Windows.Forms.PictureBox
        Me.blankboxm3 = New System.Windows.Forms.PictureBox
        Me.blankboxm4 = New System.Windows.Forms.PictureBox
        Me.blankboxm5 = New System.Windows.Forms.PictureBox
        Me.blankboxm6 = New System.Windows.Forms.PictureBox
        Me.blankboxm7 = New System.Windows.Forms.PictureBox
        Me.blankboxm8 = New System.Windows.Forms.PictureBox
        Me.blankboxm9 = New System.Windows.Forms.PictureBox
        Me.blankboxs0 = New System.Windows.Forms.PictureBox
        Me.blankboxs1 = New System.Windows.Forms.PictureBox
        Me.blankboxs2 = New System.Windows.Forms.PictureBox
        Me.blankboxs3 = New System.Windows.Forms.PictureBox
        Me.blankboxs4 = New System.Windows.Forms.PictureBox
        Me.blankboxs5 = New System.Windows.Forms.PictureBox
        Me.blankboxs6 = New System.Windows.Forms.PictureBox
        Me.blankboxs7 = New System.Windows.Forms.PictureBox
        Me.blankboxs8 = New System.Windows.Forms.PictureBox
        Me.blankboxs9 = New System.Windows.Forms.PictureBox
        Me.hourglassmed2 = New System.Windows.Forms.PictureBox
        Me.hourglassmed1 = New System.Windows.Forms.PictureBox
        Me.hourglassmed0 = New System.Windows.Forms.PictureBox
        Me.hourglassmed10 = New System.Windows.Forms.PictureBox
        Me.hourglassmed9 = New System.Windows.Forms.PictureBox
        Me.hourglassmed8 = New System.Windows.Forms.PictureBox
        Me.hourglassmed7 = New System.Windows.Forms.PictureBox
        Me.hourglassmed6 = New System.Windows.Forms.PictureBox
        Me.hourglassmed5 = New System.Windows.Forms.PictureBox
        Me.hourglassmed4 = New System.Windows.Forms.PictureBox
        Me.hourglassmed3 = New System.Windows.Forms.PictureBox
        Me.hourglassmed19 = New System.Windows.Forms.PictureBox
        Me.hourglassmed18 = New System.Windows.Forms.PictureBox
        Me.hourglassmed17 = New System.Windows.Forms.PictureBox
        Me.hourglassmed16 = New System.Windows.Forms.PictureBox
        Me.hourglassmed15 = New System.Windows.Forms.PictureBox
        Me.hourglassmed14 = New System.Windows.Forms.PictureBox
        Me.dropanis10 = New System.Windows.Forms.PictureBox
        Me.dropanis9 = New System.Windows.Forms.PictureBox
        Me.dropanis8 = New System.Windows.Forms.PictureBox
        Me.dropanis7 = New System.Windows.Forms.PictureBox
        Me.dropanis6 = New System.Windows.Forms.PictureBox
        Me.dropanis0 = New System.Windows.Forms.PictureBox
        Me.dropanis5 = New System.Windows.Forms.PictureBox
        Me.dropanis4 = New System.Windows.Forms.PictureBox
        Me.dropanis3 = New System.Windows.Forms.PictureBox
        Me.dropanis2 = New System.Windows.Forms.PictureBox
        Me.dropanis1 = New System.Windows.Forms.PictureBox
        Me.blankboxxl9 = New System.Windows.Forms.PictureBox
        Me.blankboxxl8 = New System.Windows.Forms.PictureBox
        Me.blankboxxl6 = New System.Windows.Forms.PictureBox
        Me.blankboxxl7 = New System.Windows.Forms.PictureBox
        Me.blankboxxl5 = New System.Windows.Forms.PictureBox
        Me.blankboxxl4 = New System.Windows.Forms.PictureBox
        Me.blankboxxl3 = New System.Windows.Forms.PictureBox
        Me.blankboxxl2 = New System.Windows.Forms.PictureBox
        Me.blankboxxl1 = New System.Windows.Forms.PictureBox
        Me.blankboxxl0 = New System.Windows.Forms.PictureBox
        Me.xlargedropgone1 = New System.Windows.Forms.PictureBox
        Me.xlargedropgone2 = New System.Windows.Forms.PictureBox
        Me.xlargedropgone3 = New System.Windows.Forms.PictureBox
        Me.hourglassxl19 = New System.Windows.Forms.PictureBox
        Me.hourglassxl18 = New System.Windows.Forms.PictureBox
        Me.hourglassxl17 = New System.Windows.Forms.PictureBox
        Me.hourglassxl16 = New System.Windows.Forms.PictureBox
        Me.hourglassxl15 = New System.Windows.Forms.PictureBox
        Me.hourglassxl14 = New System.Windows.Forms.PictureBox
        Me.hourglassxl13 = New System.Windows.Forms.PictureBox
        Me.hourglassxl12 = New System.Windows.Forms.PictureBox
        Me.hourglassxl11 = New System.Windows.Forms.PictureBox
        Me.hourglassxl10 = New System.Windows.Forms.PictureBox
        Me.hourglassxl9 = New System.Windows.Forms.PictureBox
        Me.dropanixl3 = New System.Windows.Forms.PictureBox
        Me.hourglassxl7 = New System.Windows.Forms.PictureBox
        Me.hourglassxl6 = New System.Windows.Forms.PictureBox
        Me.hourglassxl5 = New System.Windows.Forms.PictureBox
        Me.hourglassxl4 = New System.Windows.Forms.PictureBox
        Me.hourglassxl3 = New System.Windows.Forms.PictureBox
        Me.hourglassxl2 = New System.Windows.Forms.PictureBox
        Me.hourglassxl1 = New System.Windows.Forms.PictureBox
        Me.hourglassxl0 = New System.Windows.Forms.PictureBox
        Me.dropanixl10 = New System.Windows.Forms.PictureBox
        Me.dropanixl9 = New System.Windows.Forms.PictureBox
        Me.dropanixl8 = New System.Windows.Forms.PictureBox
        Me.dropanixl7 = New System.Windows.Forms.PictureBox
        Me.dropanixl6 = New System.Windows.Forms.PictureBox
        Me.dropanixl5 = New System.Windows.Forms.PictureBox
        Me.dropanixl4 = New System.Windows.Forms.PictureBox
        Me.dropanixl3a = New System.Windows.Forms.PictureBox
        Me.dropanixl2 = New System.Windows.Forms.PictureBox
        Me.dropanixl1 = New System.Windows.Forms.PictureBox
        Me.dropanixl0 = New System.Windows.Forms.PictureBox
        Me.dcxl9 = New System.Windows.Forms.PictureBox
        Me.dcxl8 = New System.Windows.Forms.PictureBox
        Me.dcxl7 = New System.Windows.Forms.PictureBox
        Me.dcxl6 = New System.Windows.Forms.PictureBox
        Me.dcxl5 = New System.Windows.Forms.PictureBox
        Me.dcxl4 = New System.Windows.Forms.PictureBox
        Me.dcxl3 = New System.Windows.Forms.PictureBox
        Me.dcxl2 = New System.Windows.Forms.PictureBox
        Me.dcxl1 = New System.Windows.Forms.PictureBox
        Me.dcxl0 = New System.Windows.Forms.PictureBox
        Me.xldiamond = New System.Windows.Forms.PictureBox
        Me.dinkmci = New AxMCI.AxMMControl
        Me.cluckmci = New AxMCI.AxMMControl
        Me.dripclickmci = New AxMCI.AxMMControl
        Me.caughtmci = New AxMCI.AxMMControl
        Me.badcolormci = New AxMCI.AxMMControl
        Me.dripmci = New AxMCI.AxMMControl
        Me.endingmci = New AxMCI.AxMMControl
        Me.missmci = New AxMCI.AxMMControl
        Me.hourglassmci = New AxMCI.AxMMControl
        Me.thememci = New AxMCI.AxMMControl
        Me.levelmci = New AxMCI.AxMMControl
        Me.dropcolorlarge0 = New System.Windows.Forms.PictureBox
        Me.blankbox = New System.Windows.Forms.PictureBox
        Me.hourglass0 = New System.Windows.Forms.PictureBox
        Me.hourglass1 = New System.Windows.Forms.PictureBox
        Me.hourglass2 = New System.Windows.Forms.PictureBox
        Me.hourglass3 = New System.Windows.Forms.PictureBox
        Me.hourglass4 = New System.Windows.Forms.PictureBox
        Me.hourglass5 = New System.Windows.Forms.PictureBox
        Me.hourglass6 = New System.Windows.Forms.PictureBox
        Me.hourglass7 = New System.Windows.Forms.PictureBox
        Me.hourglass8 = New System.Windows.Forms.PictureBox
        Me.hourglass9 = New System.Windows.Forms.PictureBox
        Me.hourglass10 = New System.Windows.Forms.PictureBox
        Me.hourglass11 = New System.Windows.Forms.PictureBox
        Me.hourglass12 = New System.Windows.Forms.PictureBox
        Me.hourglass13 = New System.Windows.Forms.PictureBox
        Me.hourglass14 = New System.Windows.Forms.PictureBox
        Me.hourglass15 = New System.Windows.Forms.PictureBox
        Me.hourglass16 = New System.Windows.Forms.PictureBox
        Me.hourglass17 = New System.Windows.Forms.PictureBox
        Me.hourglass18 = New System.Windows.Forms.PictureBox
        Me.hourglass19 = New System.Windows.Forms.PictureBox
        Me.tutpic1 = New System.Windows.Forms.PictureBox
        Me.tutpic2 = New System.Windows.Forms.PictureBox
        Me.tutpic4 = New System.Windows.Forms.PictureBox
        Me.tutpic5 = New System.Windows.Forms.PictureBox
        Me.dropgonepic2 = New System.Windows.Forms.PictureBox
        Me.dropgone3 = New System.Windows.Forms.PictureBox
        Me.largedropgone = New System.Windows.Forms.PictureBox
        Me.largedropgone2 = New System.Windows.Forms.PictureBox
        Me.largedropgone3 = New System.Windows.Forms.PictureBox
        Me.blankbox0 = New System.Windows.Forms.PictureBox
        Me.blankbox1 = New System.Windows.Forms.PictureBox
        Me.blankbox2 = New System.Windows.Forms.PictureBox
        Me.blankbox3 = New System.Windows.Forms.PictureBox
        Me.blankbox4 = New System.Windows.Forms.PictureBox
        Me.blankbox5 = New System.Windows.Forms.PictureBox
        Me.blankbox6 = New System.Windows.Forms.PictureBox
        Me.blankbox7 = New System.Windows.Forms.PictureBox
        Me.blankbox8 = New System.Windows.Forms.PictureBox
        Me.blankbox9 = New System.Windows.Forms.PictureBox
        Me.dropcolorlarge1 = New System.Windows.Forms.PictureBox
        Me.dropcolorlarge2 = New System.Windows.Forms.PictureBox
        Me.dropcolorlarge3 = New System.Windows.Forms.PictureBox
        Me.dropcolorlarge4 = New System.Windows.Forms.PictureBox
        Me.dropcolorlarge5 = New System.Windows.Forms.PictureBox
        Me.dropcolorlarge6 = New System.Windows.Forms.PictureBox
        Me.dropcolorlarge7 = New System.Windows.Forms.PictureBox
        Me.dropcolorlarge8 = New System.Windows.Forms.PictureBox
        Me.dropcolorlarge9 = New System.Windows.Forms.PictureBox
        Me.gonebad = New System.Windows.Forms.PictureBox
        Me.hourglassmed13 = New System.Windows.Forms.PictureBox
        Me.hourglassmed12 = New System.Windows.Forms.PictureBox
        Me.hourglassmed11 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall19 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall18 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall17 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall16 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall15 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall14 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall13 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall12 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall11 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall10 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall9 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall8 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall7 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall6 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall5 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall4 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall3 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall2 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall1 = New System.Windows.Forms.PictureBox
        Me.hourglasssmall0 = New System.Windows.Forms.PictureBox
        Me.dropcolormed9 = New System.Windows.Forms.PictureBox
        Me.dropcolormed7 = New System.Windows.Forms.PictureBox
        Me.dropcolormed6 = New System.Windows.Forms.PictureBox
        Me.dropcolormed5 = New System.Windows.Forms.PictureBox
        Me.dropcolormed4 = New System.Windows.Forms.PictureBox
        Me.dropcolormed3 = New System.Windows.Forms.PictureBox
        Me.dropcolormed2 = New System.Windows.Forms.PictureBox
        Me.dropcolormed1 = New System.Windows.Forms.PictureBox
        Me.dropcolormed0 = New System.Windows.Forms.PictureBox
        Me.dropcolorsmall9 = New System.Windows.Forms.PictureBox
        Me.dropcolorsmall7 = New System.Windows.Forms.PictureBox
        Me.dropcolorsmall6 = New System.Windows.Forms.PictureBox
        Me.dropcolorsmall5 = New System.Windows.Forms.PictureBox
        Me.dropcolorsmall4 = New System.Windows.Forms.PictureBox
        Me.dropcolorsmall3 = New System.Windows.Forms.PictureBox
        Me.dropcolorsmall2 = New System.Windows.Forms.PictureBox
        Me.dropcolorsmall1 = New System.Windows.Forms.PictureBox
        Me.dropcolorsmall0 = New System.Windows.Forms.PictureBox
        Me.dropcolorsmall8 = New System.Windows.Forms.PictureBox
        Me.dropcolormed8 = New System.Windows.Forms.PictureBox
        Me.dropgonepic = New System.Windows.Forms.PictureBox
        Me.dropgonepicsmall = New System.Windows.Forms.PictureBox
        Me.dropgonepicsmall2 = New System.Windows.Forms.PictureBox
        Me.dropgonepicsmall3 = New System.Windows.Forms.PictureBox
        Me.diamondlarge = New System.Windows.Forms.PictureBox
        Me.diamondmedium = New System.Windows.Forms.PictureBox
        Me.diamondsmall = New System.Windows.Forms.PictureBox
        Me.dropani1 = New System.Windows.Forms.PictureBox
        Me.dropani2 = New System.Windows.Forms.PictureBox
        Me.dropani3 = New System.Windows.Forms.PictureBox
        Me.dropani4 = New System.Windows.Forms.PictureBox
        Me.dropani5 = New System.Windows.Forms.PictureBox
        Me.dropani0 = New System.Windows.Forms.PictureBox
        Me.dropani6 = New System.Windows.Forms.PictureBox
        Me.dropani7 = New System.Windows.Forms.PictureBox
        Me.dropani8 = New System.Windows.Forms.PictureBox
        Me.dropani9 = New System.Windows.Forms.PictureBox
        Me.dropani10 = New System.Windows.Forms.PictureBox
        Me.dropanim10 = New System.Windows.Forms.PictureBox
        Me.dropanim9 = New System.Windows.Forms.PictureBox
        Me.dropanim8 = New System.Windows.Forms.PictureBox
        Me.dropanim7 = New System.Windows.Forms.PictureBox
        Me.dropanim6 = New System.Windows.Forms.PictureBox
        Me.dropanim0 = New System.Windows.Forms.PictureBox
        Me.dropanim5 = New System.Windows.Forms.PictureBox
        Me.dropanim4 = New System.Windows.Forms.PictureBox
        Me.dropanim3 = New System.Windows.Forms.PictureBox
        Me.dropanim2 = New System.Windows.Forms.PictureBox
        Me.dropanim1 = New System.Windows.Forms.PictureBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.GameToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NewGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PauseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuEndGame = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.EasyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MediumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HarderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExtraHardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MeltdownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.POLRClassicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.POLColorModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BoardSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SmallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MediumToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.LargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExtraLargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SoundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TurnOnSoundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TurnOnMusicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HighScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.showscores = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowPOLRColorHighScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResetHighScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HowToPlayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutPOLRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegisterFullVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayCustomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GameToolStripMenuItem1, Me.BoardSizeToolStripMenuItem, Me.SoundToolStripMenuItem, Me.HighScoresToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.TabIndex = 0
        '
        'GameToolStripMenuItem1
        '
        Me.GameToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewGameToolStripMenuItem, Me.PauseToolStripMenuItem, Me.ToolStripMenuEndGame, Me.ToolStripMenuItem1, Me.EasyToolStripMenuItem, Me.MediumToolStripMenuItem, Me.HardToolStripMenuItem, Me.HarderToolStripMenuItem, Me.ExtraHardToolStripMenuItem, Me.MeltdownToolStripMenuItem, Me.CustomToolStripMenuItem, Me.ToolStripMenuItem3, Me.POLRClassicToolStripMenuItem, Me.POLColorModeToolStripMenuItem, Me.ToolStripMenuItem2, Me.ExitToolStripMenuItem})
        Me.GameToolStripMenuItem1.Name = "GameToolStripMenuItem1"
        Me.GameToolStripMenuItem1.Text = "Game"
        '
        'NewGameToolStripMenuItem
        '
        Me.NewGameToolStripMenuItem.Name = "NewGameToolStripMenuItem"
        Me.NewGameToolStripMenuItem.Text = "New Game"
        '
        'PauseToolStripMenuItem
        '
        Me.PauseToolStripMenuItem.Enabled = False
        Me.PauseToolStripMenuItem.Name = "PauseToolStripMenuItem"
        Me.PauseToolStripMenuItem.Text = "Pause"
        '
        'ToolStripMenuEndGame
        '
        Me.ToolStripMenuEndGame.Enabled = False
        Me.ToolStripMenuEndGame.Name = "ToolStripMenuEndGame"
        Me.ToolStripMenuEndGame.Text = "End Game"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        '
        'EasyToolStripMenuItem
        '
        Me.EasyToolStripMenuItem.Name = "EasyToolStripMenuItem"
        Me.EasyToolStripMenuItem.Text = "Easy"
        '
        'MediumToolStripMenuItem
        '
        Me.MediumToolStripMenuItem.Name = "MediumToolStripMenuItem"
        Me.MediumToolStripMenuItem.Text = "Medium"
        '
        'HardToolStripMenuItem
        '
        Me.HardToolStripMenuItem.Name = "HardToolStripMenuItem"
        Me.HardToolStripMenuItem.Text = "Hard"
        '
        'HarderToolStripMenuItem
        '
        Me.HarderToolStripMenuItem.Name = "HarderToolStripMenuItem"
        Me.HarderToolStripMenuItem.Text = "Harder"
        '
        'ExtraHardToolStripMenuItem
        '
        Me.ExtraHardToolStripMenuItem.Name = "ExtraHardToolStripMenuItem"
        Me.ExtraHardToolStripMenuItem.Text = "Extra-Hard"
        '
        'MeltdownToolStripMenuItem
        '
        Me.MeltdownToolStripMenuItem.Name = "MeltdownToolStripMenuItem"
        Me.MeltdownToolStripMenuItem.Text = "Meltdown"
        '
        'CustomToolStripMenuItem
        '
        Me.CustomToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlayCustomToolStripMenuItem, Me.CustomizeToolStripMenuItem})
        Me.CustomToolStripMenuItem.Name = "CustomToolStripMenuItem"
        Me.CustomToolStripMenuItem.Text = "Custom"
        '
        'PlayCustomToolStripMenuItem
        '
        Me.PlayCustomToolStripMenuItem.Name = "PlayCustomToolStripMenuItem"
        Me.PlayCustomToolStripMenuItem.Text = "Play Custom"
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        Me.CustomizeToolStripMenuItem.Text = "Customize..."
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        '
        'POLRClassicToolStripMenuItem
        '
        Me.POLRClassicToolStripMenuItem.Name = "POLRClassicToolStripMenuItem"
        Me.POLRClassicToolStripMenuItem.Text = "POLR Classic"
        '
        'POLColorModeToolStripMenuItem
        '
        Me.POLColorModeToolStripMenuItem.Name = "POLColorModeToolStripMenuItem"
        Me.POLColorModeToolStripMenuItem.Text = "POL Color Mode"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'BoardSizeToolStripMenuItem
        '
        Me.BoardSizeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SmallToolStripMenuItem, Me.MediumToolStripMenuItem1, Me.LargeToolStripMenuItem, Me.ExtraLargeToolStripMenuItem})
        Me.BoardSizeToolStripMenuItem.Name = "BoardSizeToolStripMenuItem"
        Me.BoardSizeToolStripMenuItem.Text = "Board Size"
        '
        'SmallToolStripMenuItem
        '
        Me.SmallToolStripMenuItem.Name = "SmallToolStripMenuItem"
        Me.SmallToolStripMenuItem.Text = "Small"
        '
        'MediumToolStripMenuItem1
        '
        Me.MediumToolStripMenuItem1.Name = "MediumToolStripMenuItem1"
        Me.MediumToolStripMenuItem1.Text = "Medium"
        '
        'LargeToolStripMenuItem
        '
        Me.LargeToolStripMenuItem.Name = "LargeToolStripMenuItem"
        Me.LargeToolStripMenuItem.Text = "Large"
        '
        'ExtraLargeToolStripMenuItem
        '
        Me.ExtraLargeToolStripMenuItem.Name = "ExtraLargeToolStripMenuItem"
        Me.ExtraLargeToolStripMenuItem.Text = "Extra Large"
        '
        'SoundToolStripMenuItem
        '
        Me.SoundToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TurnOnSoundToolStripMenuItem, Me.TurnOnMusicToolStripMenuItem})
        Me.SoundToolStripMenuItem.Name = "SoundToolStripMenuItem"
        Me.SoundToolStripMenuItem.Text = "Sound"
        '
        'TurnOnSoundToolStripMenuItem
        '
        Me.TurnOnSoundToolStripMenuItem.Name = "TurnOnSoundToolStripMenuItem"
        Me.TurnOnSoundToolStripMenuItem.Text = "Turn on Sound FX"
        '
        'TurnOnMusicToolStripMenuItem
        '
        Me.TurnOnMusicToolStripMenuItem.Name = "TurnOnMusicToolStripMenuItem"
        Me.TurnOnMusicToolStripMenuItem.Text = "Turn on Music"
        '
        'HighScoresToolStripMenuItem
        '
        Me.HighScoresToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.showscores, Me.ShowPOLRColorHighScoresToolStripMenuItem, Me.ResetHighScoresToolStripMenuItem})
        Me.HighScoresToolStripMenuItem.Name = "HighScoresToolStripMenuItem"
        Me.HighScoresToolStripMenuItem.Text = "High Scores"
        '
        'showscores
        '
        Me.showscores.Name = "showscores"
        Me.showscores.Text = "Show POLR Classic High Scores"
        '
        'ShowPOLRColorHighScoresToolStripMenuItem
        '
        Me.ShowPOLRColorHighScoresToolStripMenuItem.Name = "ShowPOLRColorHighScoresToolStripMenuItem"
        Me.ShowPOLRColorHighScoresToolStripMenuItem.Text = "Show POLR Color High Scores"
        '
        'ResetHighScoresToolStripMenuItem
        '
        Me.ResetHighScoresToolStripMenuItem.Name = "ResetHighScoresToolStripMenuItem"
        Me.ResetHighScoresToolStripMenuItem.Text = "Reset High Scores"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowToPlayToolStripMenuItem, Me.AboutPOLRToolStripMenuItem, Me.RegisterFullVersionToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HowToPlayToolStripMenuItem
        '
        Me.HowToPlayToolStripMenuItem.Name = "HowToPlayToolStripMenuItem"
        Me.HowToPlayToolStripMenuItem.Text = "How To Play"
        '
        'AboutPOLRToolStripMenuItem
        '
        Me.AboutPOLRToolStripMenuItem.Name = "AboutPOLRToolStripMenuItem"
        Me.AboutPOLRToolStripMenuItem.Text = "About POLR"
        '
        'RegisterFullVersionToolStripMenuItem
        '
        Me.RegisterFullVersionToolStripMenuItem.Name = "RegisterFullVersionToolStripMenuItem"
        Me.RegisterFullVersionToolStripMenuItem.Text = "Register Full Version"
        '
        'Button1
        '
        Me.Button1.Name = "Button1"
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Name = "Button2"
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Name = "Button3"
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Name = "Button4"
        Me.Button4.Visible = False
        '
        'Button5
        '
        Me.Button5.Name = "Button5"
        Me.Button5.Visible = False
        '
        'Button6
        '
        Me.Button6.Name = "Button6"
        Me.Button6.Visible = False
        '
        'Button7
        '
        Me.Button7.Name = "Button7"
        Me.Button7.Visible = False
        '
        'Button8
        '
        Me.Button8.Name = "Button8"
        Me.Button8.Visible = False
        '
        'Button9
        '
        Me.Button9.Name = "Button9"
        Me.Button9.Visible = False
        '
        'Button10
        '
        Me.Button10.Name = "Button10"
        Me.Button10.Visible = False
        '
        'Button11
        '
        Me.Button11.Name = "Button11"
        Me.Button11.Visible = False
        '
        'Button12
        '
        Me.Button12.Name = "Button12"
        Me.Button12.Visible = False
        '
        'Button13
        '
        Me.Button13.Name = "Button13"
        Me.Button13.Visible = False
        '
        'Button14
        '
        Me.Button14.Name = "Button14"
        Me.Button14.Visible = False
        '
        'Button15
        '
        Me.Button15.Name = "Button15"
        Me.Button15.Visible = False
        '
        'Button16
        '
        Me.Button16.Name = "Button16"
        Me.Button16.Visible = False
        '
        'Button17
        '
        Me.Button17.Name = "Button17"
        Me.Button17.Visible = False
        '
        'Button18
        '
        Me.Button18.Name = "Button18"
        Me.Button18.Visible = False
        '
        'Button19
        '
        Me.Button19.Name = "Button19"
        Me.Button19.Visible = False
        '
        'Button20
        '
        Me.Button20.Name = "Button20"
        Me.Button20.Visible = False
        '
        'Button21
        '
        Me.Button21.Name = "Button21"
        Me.Button21.Visible = False
        '
        'Button22
        '
        Me.Button22.Name = "Button22"
        Me.Button22.Visible = False
        '
        'Button23
        '
        Me.Button23.Name = "Button23"
        Me.Button23.Visible = False
        '
        'Button24
        '
        Me.Button24.Name = "Button24"
        Me.Button24.Visible = False
        '
        'Button25
        '
        Me.Button25.Name = "Button25"
        Me.Button25.Visible = False
        '
        'Button26
        '
        Me.Button26.Name = "Button26"
        Me.Button26.Visible = False
        '
        'Button27
        '
        Me.Button27.Name = "Button27"
        Me.Button27.Visible = False
        '
        'Button28
        '
        Me.Button28.Name = "Button28"
        Me.Button28.Visible = False
        '
        'Button29
        '
        Me.Button29.Name = "Button29"
        Me.Button29.Visible = False
        '
        'Button30
        '
        Me.Button30.Name = "Button30"
        Me.Button30.Visible = False
        '
        'Button31
        '
        Me.Button31.Name = "Button31"
        Me.Button31.Visible = False
        '
        'Button32
        '
        Me.Button32.Name = "Button32"
        Me.Button32.Visible = False
        '
        'Button33
        '
        Me.Button33.Name = "Button33"
        Me.Button33.Visible = False
        '
        'Button34
        '
        Me.Button34.Name = "Button34"
        Me.Button34.Visible = False
        '
        'Button35
        '
        Me.Button35.Name = "Button35"
        Me.Button35.Visible = False
        '
        'Button36
        '
        Me.Button36.Name = "Button36"
        Me.Button36.Visible = False
        '
        'Button37
        '
        Me.Button37.Name = "Button37"
        Me.Button37.Visible = False
        '
        'Button38
        '
        Me.Button38.Name = "Button38"
        Me.Button38.Visible = False
        '
        'Button39
        '
        Me.Button39.Name = "Button39"
        Me.Button39.Visible = False
        '
        'Button40
        '
        Me.Button40.Name = "Button40"
        Me.Button40.Visible = False
        '
        'Button41
        '
        Me.Button41.Name = "Button41"
        Me.Button41.Visible = False
        '
        'Button42
        '
        Me.Button42.Name = "Button42"
        Me.Button42.Visible = False
        '
        'Button43
        '
        Me.Button43.Name = "Button43"
        Me.Button43.Visible = False
        '
        'Button44
        '
        Me.Button44.Name = "Button44"
        Me.Button44.Visible = False
        '
        'Button45
        '
        Me.Button45.Name = "Button45"
        Me.Button45.Visible = False
        '
        'Button46
        '
        Me.Button46.Name = "Button46"
        Me.Button46.Visible = False
        '
        'Button47
        '
        Me.Button47.Name = "Button47"
        Me.Button47.Visible = False
        '
        'Button48
        '
        Me.Button48.Name = "Button48"
        Me.Button48.Visible = False
        '
        'Button49
        '
        Me.Button49.Name = "Button49"
        Me.Button49.Visible = False
        '
        'Button50
        '
        Me.Button50.Name = "Button50"
        Me.Button50.Visible = False
        '
        'Button51
        '
        Me.Button51.Name = "Button51"
        Me.Button51.Visible = False
        '
        'Button52
        '
        Me.Button52.Name = "Button52"
        Me.Button52.Visible = False
        '
        'Button53
        '
        Me.Button53.Name = "Button53"
        Me.Button53.Visible = False
        '
        'Button54
        '
        Me.Button54.Name = "Button54"
        Me.Button54.Visible = False
        '
        'Button55
        '
        Me.Button55.Name = "Button55"
        Me.Button55.Visible = False
        '
        'Button56
        '
        Me.Button56.Name = "Button56"
        Me.Button56.Visible = False
        '
        'Button57
        '
        Me.Button57.Name = "Button57"
        Me.Button57.Visible = False
        '
        'Button58
        '
        Me.Button58.Name = "Button58"
        Me.Button58.Visible = False
        '
        'Button59
        '
        Me.Button59.Name = "Button59"
        Me.Button59.Visible = False
        '
        'Button60
        '
        Me.Button60.Name = "Button60"
        Me.Button60.Visible = False
        '
        'Button61
        '
        Me.Button61.Name = "Button61"
        Me.Button61.Visible = False
        '
        'Button62
        '
        Me.Button62.Name = "Button62"
        Me.Button62.Visible = False
        '
        'Button63
        '
        Me.Button63.Name = "Button63"
        Me.Button63.Visible = False
        '
        'Button64
        '
        Me.Button64.Name = "Button64"
        Me.Button64.Visible = False
        '
        'Button65
        '
        Me.Button65.Name = "Button65"
        Me.Button65.Visible = False
        '
        'Button66
        '
        Me.Button66.Name = "Button66"
        Me.Button66.Visible = False
        '
        'Button67
        '
        Me.Button67.Name = "Button67"
        Me.Button67.Visible = False
        '
        'Button68
        '
        Me.Button68.Name = "Button68"
        Me.Button68.Visible = False
        '
        'Button69
        '
        Me.Button69.Name = "Button69"
        Me.Button69.Visible = False
        '
        'Button70
        '
        Me.Button70.Name = "Button70"
        Me.Button70.Visible = False
        '
        'Button71
        '
        Me.Button71.Name = "Button71"
        Me.Button71.Visible = False
        '
        'Button72
        '
        Me.Button72.Name = "Button72"
        Me.Button72.Visible = False
        '
        'Button73
        '
        Me.Button73.Name = "Button73"
        Me.Button73.Visible = False
        '
        'Button74
        '
        Me.Button74.Name = "Button74"
        Me.Button74.Visible = False
        '
        'Button75
        '
        Me.Button75.Name = "Button75"
        Me.Button75.Visible = False
        '
        'Button76
        '
        Me.Button76.Name = "Button76"
        Me.Button76.Visible = False
        '
        'Button77
        '
        Me.Button77.Name = "Button77"
        Me.Button77.Visible = False
        '
        'Button78
        '
        Me.Button78.Name = "Button78"
        Me.Button78.Visible = False
        '
        'Button79
        '
        Me.Button79.Name = "Button79"
        Me.Button79.Visible = False
        '
        'Button80
        '
        Me.Button80.Name = "Button80"
        Me.Button80.Visible = False
        '
        'Button81
        '
        Me.Button81.Name = "Button81"
        Me.Button81.Visible = False
        '
        'Button82
        '
        Me.Button82.Name = "Button82"
        Me.Button82.Visible = False
        '
        'Button83
        '
        Me.Button83.Name = "Button83"
        Me.Button83.Visible = False
        '
        'Button84
        '
        Me.Button84.Name = "Button84"
        Me.Button84.Visible = False
        '
        'Button85
        '
        Me.Button85.Name = "Button85"
        Me.Button85.Visible = False
        '
        'Button86
        '
        Me.Button86.Name = "Button86"
        Me.Button86.Visible = False
        '
        'Button87
        '
        Me.Button87.Name = "Button87"
        Me.Button87.Visible = False
        '
        'Button88
        '
        Me.Button88.Name = "Button88"
        Me.Button88.Visible = False
        '
        'Button89
        '
        Me.Button89.Name = "Button89"
        Me.Button89.Visible = False
        '
        'Button90
        '
        Me.Button90.Name = "Button90"
        Me.Button90.Visible = False
        '
        'Button91
        '
        Me.Button91.Name = "Button91"
        Me.Button91.Visible = False
        '
        'Button92
        '
        Me.Button92.Name = "Button92"
        Me.Button92.Visible = False
        '
        'Button93
        '
        Me.Button93.Name = "Button93"
        Me.Button93.Visible = False
        '
        'Button94
        '
        Me.Button94.Name = "Button94"
        Me.Button94.Visible = False
        '
        'Button95
        '
        Me.Button95.Name = "Button95"
        Me.Button95.Visible = False
        '
        'Button96
        '
        Me.Button96.Name = "Button96"
        Me.Button96.Visible = False
        '
        'Button97
        '
        Me.Button97.Name = "Button97"
        Me.Button97.Visible = False
        '
        'Button98
        '
        Me.Button98.Name = "Button98"
        Me.Button98.Visible = False
        '
        'Button99
        '
        Me.Button99.Name = "Button99"
        Me.Button99.Visible = False
        '
        'Button100
        '
        Me.Button100.Name = "Button100"
        Me.Button100.Visible = False
        '
        'Button101
        '
        Me.Button101.Name = "Button101"
        Me.Button101.Visible = False
        '
        'Button102
        '
        Me.Button102.Name = "Button102"
        Me.Button102.Visible = False
        '
        'Button103
        '
        Me.Button103.Name = "Button103"
        Me.Button103.Visible = False
        '
        'Button104
        '
        Me.Button104.Name = "Button104"
        Me.Button104.Visible = False
        '
        'Button105
        '
        Me.Button105.Name = "Button105"
        Me.Button105.Visible = False
        '
        'Button106
        '
        Me.Button106.Name = "Button106"
        Me.Button106.Visible = False
        '
        'Button107
        '
        Me.Button107.Name = "Button107"
        Me.Button107.Visible = False
        '
        'Button108
        '
        Me.Button108.Name = "Button108"
        Me.Button108.Visible = False
        '
        'Button109
        '
        Me.Button109.Name = "Button109"
        Me.Button109.Visible = False
        '
        'Button110
        '
        Me.Button110.Name = "Button110"
        Me.Button110.Visible = False
        '
        'Button111
        '
        Me.Button111.Name = "Button111"
        Me.Button111.Visible = False
        '
        'Button112
        '
        Me.Button112.Name = "Button112"
        Me.Button112.Visible = False
        '
        'Button113
        '
        Me.Button113.Name = "Button113"
        Me.Button113.Visible = False
        '
        'Button114
        '
        Me.Button114.Name = "Button114"
        Me.Button114.Visible = False
        '
        'Button115
        '
        Me.Button115.Name = "Button115"
        Me.Button115.Visible = False
        '
        'Button116
        '
        Me.Button116.Name = "Button116"
        Me.Button116.Visible = False
        '
        'Button117
        '
        Me.Button117.Name = "Button117"
        Me.Button117.Visible = False
        '
        'Button118
        '
        Me.Button118.Name = "Button118"
        Me.Button118.Visible = False
        '
        'Button119
        '
        Me.Button119.Name = "Button119"
        Me.Button119.Visible = False
        '
        'Button120
        '
        Me.Button120.Name = "Button120"
        Me.Button120.Visible = False
        '
        'Button121
        '
        Me.Button121.Name = "Button121"
        Me.Button121.Visible = False
        '
        'Button122
        '
        Me.Button122.Name = "Button122"
        Me.Button122.Visible = False
        '
        'Button123
        '
        Me.Button123.Name = "Button123"
        Me.Button123.Visible = False
        '
        'Button124
        '
        Me.Button124.Name = "Button124"
        Me.Button124.Visible = False
        '
        'Button125
        '
        Me.Button125.Name = "Button125"
        Me.Button125.Visible = False
        '
        'Button126
        '
        Me.Button126.Name = "Button126"
        Me.Button126.Visible = False
        '
        'Button127
        '
        Me.Button127.Name = "Button127"
        Me.Button127.Visible = False
        '
        'Button128
        '
        Me.Button128.Name = "Button128"
        Me.Button128.Visible = False
        '
        'Button129
        '
        Me.Button129.Name = "Button129"
        Me.Button129.Visible = False
        '
        'Button130
        '
        Me.Button130.Name = "Button130"
        Me.Button130.Visible = False
        '
        'Button131
        '
        Me.Button131.Name = "Button131"
        Me.Button131.Visible = False
        '
        'Button132
        '
        Me.Button132.Name = "Button132"
        Me.Button132.Visible = False
        '
        'Button133
        '
        Me.Button133.Name = "Button133"
        Me.Button133.Visible = False
        '
        'Button134
        '
        Me.Button134.Name = "Button134"
        Me.Button134.Visible = False
        '
        'Button135
        '
        Me.Button135.Name = "Button135"
        Me.Button135.Visible = False
        '
        'Button136
        '
        Me.Button136.Name = "Button136"
        Me.Button136.Visible = False
        '
        'Button137
        '
        Me.Button137.Name = "Button137"
        Me.Button137.Visible = False
        '
        'Button138
        '
        Me.Button138.Name = "Button138"
        Me.Button138.Visible = False
        '
        'Button139
        '
        Me.Button139.Name = "Button139"
        Me.Button139.Visible = False
        '
        'Button140
        '
        Me.Button140.Name = "Button140"
        Me.Button140.Visible = False
        '
        'Button141
        '
        Me.Button141.Name = "Button141"
        Me.Button141.Visible = False
        '
        'Button142
        '
        Me.Button142.Name = "Button142"
        Me.Button142.Visible = False
        '
        'Button143
        '
        Me.Button143.Name = "Button143"
        Me.Button143.Visible = False
        '
        'Button144
        '
        Me.Button144.Name = "Button144"
        Me.Button144.Visible = False
        '
        'Button145
        '
        Me.Button145.Name = "Button145"
        Me.Button145.Visible = False
        '
        'Button146
        '
        Me.Button146.Name = "Button146"
        Me.Button146.Visible = False
        '
        'Button147
        '
        Me.Button147.Name = "Button147"
        Me.Button147.Visible = False
        '
        'Button148
        '
        Me.Button148.Name = "Button148"
        Me.Button148.Visible = False
        '
        'Button149
        '
        Me.Button149.Name = "Button149"
        Me.Button149.Visible = False
        '
        'Button150
        '
        Me.Button150.Name = "Button150"
        Me.Button150.Visible = False
        '
        'Button151
        '
        Me.Button151.Name = "Button151"
        Me.Button151.Visible = False
        '
        'Button152
        '
        Me.Button152.Name = "Button152"
        Me.Button152.Visible = False
        '
        'Button153
        '
        Me.Button153.Name = "Button153"
        Me.Button153.Visible = False
        '
        'Button154
        '
        Me.Button154.Name = "Button154"
        Me.Button154.Visible = False
        '
        'Button155
        '
        Me.Button155.Name = "Button155"
        Me.Button155.Visible = False
        '
        'Button156
        '
        Me.Button156.Name = "Button156"
        Me.Button156.Visible = False
        '
        'Button157
        '
        Me.Button157.Name = "Button157"
        Me.Button157.Visible = False
        '
        'Button158
        '
        Me.Button158.Name = "Button158"
        Me.Button158.Visible = False
        '
        'Button159
        '
        Me.Button159.Name = "Button159"
        Me.Button159.Visible = False
        '
        'Button160
        '
        Me.Button160.Name = "Button160"
        Me.Button160.Visible = False
        '
        'Button161
        '
        Me.Button161.Name = "Button161"
        Me.Button161.Visible = False
        '
        'Button162
        '
        Me.Button162.Name = "Button162"
        Me.Button162.Visible = False
        '
        'Button163
        '
        Me.Button163.Name = "Button163"
        Me.Button163.Visible = False
        '
        'Button164
        '
        Me.Button164.Name = "Button164"
        Me.Button164.Visible = False
        '
        'Button165
        '
        Me.Button165.Name = "Button165"
        Me.Button165.Visible = False
        '
        'Button166
        '
        Me.Button166.Name = "Button166"
        Me.Button166.Visible = False
        '
        'Button167
        '
        Me.Button167.Name = "Button167"
        Me.Button167.Visible = False
        '
        'Button168
        '
        Me.Button168.Name = "Button168"
        Me.Button168.Visible = False
        '
        'Button169
        '
        Me.Button169.Name = "Button169"
        Me.Button169.Visible = False
        '
        'Button170
        '
        Me.Button170.Name = "Button170"
        Me.Button170.Visible = False
        '
        'Button171
        '
        Me.Button171.Name = "Button171"
        Me.Button171.Visible = False
        '
        'Button172
        '
        Me.Button172.Name = "Button172"
        Me.Button172.Visible = False
        '
        'Button173
        '
        Me.Button173.Name = "Button173"
        Me.Button173.Visible = False
        '
        'Button174
        '
        Me.Button174.Name = "Button174"
        Me.Button174.Visible = False
        '
        'Button175
        '
        Me.Button175.Name = "Button175"
        Me.Button175.Visible = False
        '
        'Button176
        '
        Me.Button176.Name = "Button176"
        Me.Button176.Visible = False
        '
        'Button177
        '
        Me.Button177.Name = "Button177"
        Me.Button177.Visible = False
        '
        'Button178
        '
        Me.Button178.Name = "Button178"
        Me.Button178.Visible = False
        '
        'Button179
        '
        Me.Button179.Name = "Button179"
        Me.Button179.Visible = False
        '
        'Button180
        '
        Me.Button180.Name = "Button180"
        Me.Button180.Visible = False
        '
        'Button181
        '
        Me.Button181.Name = "Button181"
        Me.Button181.Visible = False
        '
        'Button182
        '
        Me.Button182.Name = "Button182"
        Me.Button182.Visible = False
        '
        'Button183
        '
        Me.Button183.Name = "Button183"
        Me.Button183.Visible = False
        '
        'Button184
        '
        Me.Button184.Name = "Button184"
        Me.Button184.Visible = False
        '
        'Button185
        '
        Me.Button185.Name = "Button185"
        Me.Button185.Visible = False
        '
        'Button186
        '
        Me.Button186.Name = "Button186"
        Me.Button186.Visible = False
        '
        'Button187
        '
        Me.Button187.Name = "Button187"
        Me.Button187.Visible = False
        '
        'Button188
        '
        Me.Button188.Name = "Button188"
        Me.Button188.Visible = False
        '
        'Button189
        '
        Me.Button189.Name = "Button189"
        Me.Button189.Visible = False
        '
        'Button190
        '
        Me.Button190.Name = "Button190"
        Me.Button190.Visible = False
        '
        'Button191
        '
        Me.Button191.Name = "Button191"
        Me.Button191.Visible = False
        '
        'Button192
        '
        Me.Button192.Name = "Button192"
        Me.Button192.Visible = False
        '
        'Button193
        '
        Me.Button193.Name = "Button193"
        Me.Button193.Visible = False
        '
        'Button194
        '
        Me.Button194.Name = "Button194"
        Me.Button194.Visible = False
        '
        'Button195
        '
        Me.Button195.Name = "Button195"
        Me.Button195.Visible = False
        '
        'Button196
        '
        Me.Button196.Name = "Button196"
        Me.Button196.Visible = False
        '
        'Button197
        '
        Me.Button197.Name = "Button197"
        Me.Button197.Visible = False
        '
        'Button198
        '
        Me.Button198.Name = "Button198"
        Me.Button198.Visible = False
        '
        'Button199
        '
        Me.Button199.Name = "Button199"
        Me.Button199.Visible = False
        '
        'Button200
        '
        Me.Button200.Name = "Button200"
        Me.Button200.Visible = False
        '
        'Button201
        '
        Me.Button201.Name = "Button201"
        Me.Button201.Visible = False
        '
        'Button202
        '
        Me.Button202.Name = "Button202"
        Me.Button202.Visible = False
        '
        'Button203
        '
        Me.Button203.Name = "Button203"
        Me.Button203.Visible = False
        '
        'Button204
        '
        Me.Button204.Name = "Button204"
        Me.Button204.Visible = False
        '
        'Button205
        '
        Me.Button205.Name = "Button205"
        Me.Button205.Visible = False
        '
        'Button206
        '
        Me.Button206.Name = "Button206"
        Me.Button206.Visible = False
        '
        'Button207
        '
        Me.Button207.Name = "Button207"
        Me.Button207.Visible = False
        '
        'Button208
        '
        Me.Button208.Name = "Button208"
        Me.Button208.Visible = False
        '
        'Button209
        '
        Me.Button209.Name = "Button209"
        Me.Button209.Visible = False
        '
        'Button210
        '
        Me.Button210.Name = "Button210"
        Me.Button210.Visible = False
        '
        'Button211
        '
        Me.Button211.Name = "Button211"
        Me.Button211.Visible = False
        '
        'Button212
        '
        Me.Button212.Name = "Button212"
        Me.Button212.Visible = False
        '
        'Button213
        '
        Me.Button213.Name = "Button213"
        Me.Button213.Visible = False
        '
        'Button214
        '
        Me.Button214.Name = "Button214"
        Me.Button214.Visible = False
        '
        'Button215
        '
        Me.Button215.Name = "Button215"
        Me.Button215.Visible = False
        '
        'Button216
        '
        Me.Button216.Name = "Button216"
        Me.Button216.Visible = False
        '
        'Button217
        '
        Me.Button217.Name = "Button217"
        Me.Button217.Visible = False
        '
        'Button218
        '
        Me.Button218.Name = "Button218"
        Me.Button218.Visible = False
        '
        'Button219
        '
        Me.Button219.Name = "Button219"
        Me.Button219.Visible = False
        '
        'Button220
        '
        Me.Button220.Name = "Button220"
        Me.Button220.Visible = False
        '
        'Button221
        '
        Me.Button221.Name = "Button221"
        Me.Button221.Visible = False
        '
        'Button222
        '
        Me.Button222.Name = "Button222"
        Me.Button222.Visible = False
        '
        'Button223
        '
        Me.Button223.Name = "Button223"
        Me.Button223.Visible = False
        '
        'Button224
        '
        Me.Button224.Name = "Button224"
        Me.Button224.Visible = False
        '
        'Button225
        '
        Me.Button225.Name = "Button225"
        Me.Button225.Visible = False
        '
        'Button226
        '
        Me.Button226.Name = "Button226"
        Me.Button226.Visible = False
        '
        'Button227
        '
        Me.Button227.Name = "Button227"
        Me.Button227.Visible = False
        '
        'Button228
        '
        Me.Button228.Name = "Button228"
        Me.Button228.Visible = False
        '
        'Button229
        '
        Me.Button229.Name = "Button229"
        Me.Button229.Visible = False
        '
        'Button230
        '
        Me.Button230.Name = "Button230"
        Me.Button230.Visible = False
        '
        'Button231
        '
        Me.Button231.Name = "Button231"
        Me.Button231.Visible = False
        '
        'Button232
        '
        Me.Button232.Name = "Button232"
        Me.Button232.Visible = False
        '
        'Button233
        '
        Me.Button233.Name = "Button233"
        Me.Button233.Visible = False
        '
        'Button234
        '
        Me.Button234.Name = "Button234"
        Me.Button234.Visible = False
        '
        'Button235
        '
        Me.Button235.Name = "Button235"
        Me.Button235.Visible = False
        '
        'Button236
        '
        Me.Button236.Name = "Button236"
        Me.Button236.Visible = False
        '
        'Button237
        '
        Me.Button237.Name = "Button237"
        Me.Button237.Visible = False
        '
        'Button238
        '
        Me.Button238.Name = "Button238"
        Me.Button238.Visible = False
        '
        'Button239
        '
        Me.Button239.Name = "Button239"
        Me.Button239.Visible = False
        '
        'Button240
        '
        Me.Button240.Name = "Button240"
        Me.Button240.Visible = False
        '
        'Button256
        '
        Me.Button256.BackColor = System.Drawing.SystemColors.Control
        Me.Button256.Location = New System.Drawing.Point(12, 40)
        Me.Button256.Name = "Button256"
        Me.Button256.Size = New System.Drawing.Size(110, 30)
        Me.Button256.Text = "New Game"
        Me.Button256.UseVisualStyleBackColor = True
        '
        'ButtonPauseGame
        '
        Me.ButtonPauseGame.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPauseGame.Enabled = False
        Me.ButtonPauseGame.Location = New System.Drawing.Point(12, 76)
        Me.ButtonPauseGame.Name = "ButtonPauseGame"
        Me.ButtonPauseGame.Size = New System.Drawing.Size(110, 30)
        Me.ButtonPauseGame.Text = "Pause"
        Me.ButtonPauseGame.UseVisualStyleBackColor = True
        '
        'LabelScore
        '
        Me.LabelScore.AutoSize = True
        Me.LabelScore.ForeColor = System.Drawing.Color.White
        Me.LabelScore.Location = New System.Drawing.Point(12, 120)
        Me.LabelScore.Name = "LabelScore"
        Me.LabelScore.Text = "Score: 0"
        '
        'Pleasewaitlabel
        '
        Me.Pleasewaitlabel.AutoSize = True
        Me.Pleasewaitlabel.ForeColor = System.Drawing.Color.Yellow
        Me.Pleasewaitlabel.Location = New System.Drawing.Point(12, 145)
        Me.Pleasewaitlabel.Name = "Pleasewaitlabel"
        '
        'difficultyLabel
        '
        Me.difficultyLabel.AutoSize = True
        Me.difficultyLabel.ForeColor = System.Drawing.Color.White
        Me.difficultyLabel.Location = New System.Drawing.Point(12, 175)
        Me.difficultyLabel.Name = "difficultyLabel"
        '
        'gameOverLabel
        '
        Me.gameOverLabel.AutoSize = True
        Me.gameOverLabel.ForeColor = System.Drawing.Color.Red
        Me.gameOverLabel.Location = New System.Drawing.Point(12, 200)
        Me.gameOverLabel.Name = "gameOverLabel"
        '
        'SpeedLabel
        '
        Me.SpeedLabel.AutoSize = True
        Me.SpeedLabel.ForeColor = System.Drawing.Color.Yellow
        Me.SpeedLabel.Location = New System.Drawing.Point(12, 240)
        Me.SpeedLabel.Name = "SpeedLabel"
        Me.SpeedLabel.Visible = False
        '
        'RandLabel
        '
        Me.RandLabel.AutoSize = True
        Me.RandLabel.ForeColor = System.Drawing.Color.Yellow
        Me.RandLabel.Location = New System.Drawing.Point(12, 290)
        Me.RandLabel.Name = "RandLabel"
        Me.RandLabel.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 400)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(110, 15)
        Me.ProgressBar1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 900)
        Me.Label1.Name = "Label1"
        '
        'PictureBoxPOLR
        '
        Me.PictureBoxPOLR.Location = New System.Drawing.Point(135, 27)
        Me.PictureBoxPOLR.Name = "PictureBoxPOLR"
        Me.PictureBoxPOLR.Size = New System.Drawing.Size(673, 60)
        Me.PictureBoxPOLR.TabStop = False
        '
        'tutorialRichTextBox
        '
        Me.tutorialRichTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tutorialRichTextBox.Location = New System.Drawing.Point(975, 600)
        Me.tutorialRichTextBox.Name = "tutorialRichTextBox"
        Me.tutorialRichTextBox.ReadOnly = True
        Me.tutorialRichTextBox.Size = New System.Drawing.Size(190, 220)
        Me.tutorialRichTextBox.Text = "Press Next to start the tutorial."
        '
        'tutlabel3
        '
        Me.tutlabel3.AutoSize = True
        Me.tutlabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tutlabel3.ForeColor = System.Drawing.Color.White
        Me.tutlabel3.Location = New System.Drawing.Point(975, 825)
        Me.tutlabel3.Name = "tutlabel3"
        Me.tutlabel3.Text = "Tutorial"
        '
        'previousbutton
        '
        Me.previousbutton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.previousbutton.BackColor = System.Drawing.SystemColors.Control
        Me.previousbutton.Enabled = False
        Me.previousbutton.Location = New System.Drawing.Point(1035, 825)
        Me.previousbutton.Name = "previousbutton"
        Me.previousbutton.Size = New System.Drawing.Size(65, 23)
        Me.previousbutton.Text = "Previous"
        Me.previousbutton.UseVisualStyleBackColor = True
        '
        'nextButton
        '
        Me.nextButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nextButton.BackColor = System.Drawing.SystemColors.Control
        Me.nextButton.Location = New System.Drawing.Point(1105, 825)
        Me.nextButton.Name = "nextButton"
        Me.nextButton.Size = New System.Drawing.Size(60, 23)
        Me.nextButton.Text = "Next"
        Me.nextButton.UseVisualStyleBackColor = True
        '
        'tutlabel1
        '
        Me.tutlabel1.AutoSize = True
        Me.tutlabel1.ForeColor = System.Drawing.Color.White
        Me.tutlabel1.Location = New System.Drawing.Point(1170, 725)
        Me.tutlabel1.Name = "tutlabel1"
        '
        'mult1
        '
        Me.mult1.BackColor = System.Drawing.Color.Gold
        Me.mult1.Name = "mult1"
        Me.mult1.Size = New System.Drawing.Size(70, 36)
        Me.mult1.TabStop = False
        Me.mult1.Visible = False
        '
        'mult2
        '
        Me.mult2.BackColor = System.Drawing.Color.Gold
        Me.mult2.Name = "mult2"
        Me.mult2.Size = New System.Drawing.Size(70, 36)
        Me.mult2.TabStop = False
        Me.mult2.Visible = False
        '
        'mult3
        '
        Me.mult3.BackColor = System.Drawing.Color.Gold
        Me.mult3.Name = "mult3"
        Me.mult3.Size = New System.Drawing.Size(70, 36)
        Me.mult3.TabStop = False
        Me.mult3.Visible = False
        '
        'mult4
        '
        Me.mult4.BackColor = System.Drawing.Color.Gold
        Me.mult4.Name = "mult4"
        Me.mult4.Size = New System.Drawing.Size(70, 36)
        Me.mult4.TabStop = False
        Me.mult4.Visible = False
        '
        'mult5
        '
        Me.mult5.BackColor = System.Drawing.Color.Gold
        Me.mult5.Name = "mult5"
        Me.mult5.Size = New System.Drawing.Size(70, 36)
        Me.mult5.TabStop = False
        Me.mult5.Visible = False
        '
        'mult6
        '
        Me.mult6.BackColor = System.Drawing.Color.Gold
        Me.mult6.Name = "mult6"
        Me.mult6.Size = New System.Drawing.Size(70, 36)
        Me.mult6.TabStop = False
        Me.mult6.Visible = False
        '
        'mult7
        '
        Me.mult7.BackColor = System.Drawing.Color.Gold
        Me.mult7.Name = "mult7"
        Me.mult7.Size = New System.Drawing.Size(70, 36)
        Me.mult7.TabStop = False
        Me.mult7.Visible = False
        '
        'mult8
        '
        Me.mult8.BackColor = System.Drawing.Color.Gold
        Me.mult8.Name = "mult8"
        Me.mult8.Size = New System.Drawing.Size(70, 36)
        Me.mult8.TabStop = False
        Me.mult8.Visible = False
        '
        'mult9
        '
        Me.mult9.BackColor = System.Drawing.Color.Gold
        Me.mult9.Name = "mult9"
        Me.mult9.Size = New System.Drawing.Size(70, 36)
        Me.mult9.TabStop = False
        Me.mult9.Visible = False
        '
        'mult10
        '
        Me.mult10.BackColor = System.Drawing.Color.Gold
        Me.mult10.Name = "mult10"
        Me.mult10.Size = New System.Drawing.Size(70, 36)
        Me.mult10.TabStop = False
        Me.mult10.Visible = False
        '
        'stand
        '
        Me.stand.BackColor = System.Drawing.Color.DimGray
        Me.stand.Location = New System.Drawing.Point(965, 97)
        Me.stand.Name = "stand"
        Me.stand.Size = New System.Drawing.Size(156, 500)
        Me.stand.TabStop = False
        Me.stand.Visible = False
        '
        'Buttonextrasmallfont
        '
        Me.Buttonextrasmallfont.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonextrasmallfont.Name = "Buttonextrasmallfont"
        Me.Buttonextrasmallfont.Visible = False
        '
        'Buttonsmallerfont
        '
        Me.Buttonsmallerfont.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonsmallerfont.Name = "Buttonsmallerfont"
        Me.Buttonsmallerfont.Visible = False
        '
        'buttonsmallfont
        '
        Me.buttonsmallfont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonsmallfont.Name = "buttonsmallfont"
        Me.buttonsmallfont.Visible = False
        '
        'buttonmediumfont
        '
        Me.buttonmediumfont.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonmediumfont.Name = "buttonmediumfont"
        Me.buttonmediumfont.Visible = False
        '
        'buttonlargefont
        '
        Me.buttonlargefont.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonlargefont.Name = "buttonlargefont"
        Me.buttonlargefont.Visible = False
        '
        'buttonextralargefont
        '
        Me.buttonextralargefont.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonextralargefont.Name = "buttonextralargefont"
        Me.buttonextralargefont.Visible = False
        '
        'blankboxm0
        '
        Me.blankboxm0.Name = "blankboxm0"
        Me.blankboxm0.Visible = False
        '
        'blankboxm1
        '
        Me.blankboxm1.Name = "blankboxm1"
        Me.blankboxm1.Visible = False
        '
        'blankboxm2
        '
        Me.blankboxm2.Name = "blankboxm2"
        Me.blankboxm2.Visible = False
        '
        'blankboxm3
        '
        Me.blankboxm3.Name = "blankboxm3"
        Me.blankboxm3.Visible = False
        '
        'blankboxm4
        '
        Me.blankboxm4.Name = "blankboxm4"
        Me.blankboxm4.Visible = False
        '
        'blankboxm5
        '
        Me.blankboxm5.Name = "blankboxm5"
        Me.blankboxm5.Visible = False
        '
        'blankboxm6
        '
        Me.blankboxm6.Name = "blankboxm6"
        Me.blankboxm6.Visible = False
        '
        'blankboxm7
        '
        Me.blankboxm7.Name = "blankboxm7"
        Me.blankboxm7.Visible = False
        '
        'blankboxm8
        '
        Me.blankboxm8.Name = "blankboxm8"
        Me.blankboxm8.Visible = False
        '
        'blankboxm9
        '
        Me.blankboxm9.Name = "blankboxm9"
        Me.blankboxm9.Visible = False
        '
        'blankboxs0
        '
        Me.blankboxs0.Name = "blankboxs0"
        Me.blankboxs0.Visible = False
        '
        'blankboxs1
        '
        Me.blankboxs1.Name = "blankboxs1"
        Me.blankboxs1.Visible = False
        '
        'blankboxs2
        '
        Me.blankboxs2.Name = "blankboxs2"
        Me.blankboxs2.Visible = False
        '
        'blankboxs3
        '
        Me.blankboxs3.Name = "blankboxs3"
        Me.blankboxs3.Visible = False
        '
        'blankboxs4
        '
        Me.blankboxs4.Name = "blankboxs4"
        Me.blankboxs4.Visible = False
        '
        'blankboxs5
        '
        Me.blankboxs5.Name = "blankboxs5"
        Me.blankboxs5.Visible = False
        '
        'blankboxs6
        '
        Me.blankboxs6.Name = "blankboxs6"
        Me.blankboxs6.Visible = False
        '
        'blankboxs7
        '
        Me.blankboxs7.Name = "blankboxs7"
        Me.blankboxs7.Visible = False
        '
        'blankboxs8
        '
        Me.blankboxs8.Name = "blankboxs8"
        Me.blankboxs8.Visible = False
        '
        'blankboxs9
        '
        Me.blankboxs9.Name = "blankboxs9"
        Me.blankboxs9.Visible = False
        '
        'hourglassmed2
        '
        Me.hourglassmed2.Name = "hourglassmed2"
        Me.hourglassmed2.Visible = False
        '
        'hourglassmed1
        '
        Me.hourglassmed1.Name = "hourglassmed1"
        Me.hourglassmed1.Visible = False
        '
        'hourglassmed0
        '
        Me.hourglassmed0.Name = "hourglassmed0"
        Me.hourglassmed0.Visible = False
        '
        'hourglassmed10
        '
        Me.hourglassmed10.Name = "hourglassmed10"
        Me.hourglassmed10.Visible = False
        '
        'hourglassmed9
        '
        Me.hourglassmed9.Name = "hourglassmed9"
        Me.hourglassmed9.Visible = False
        '
        'hourglassmed8
        '
        Me.hourglassmed8.Name = "hourglassmed8"
        Me.hourglassmed8.Visible = False
        '
        'hourglassmed7
        '
        Me.hourglassmed7.Name = "hourglassmed7"
        Me.hourglassmed7.Visible = False
        '
        'hourglassmed6
        '
        Me.hourglassmed6.Name = "hourglassmed6"
        Me.hourglassmed6.Visible = False
        '
        'hourglassmed5
        '
        Me.hourglassmed5.Name = "hourglassmed5"
        Me.hourglassmed5.Visible = False
        '
        'hourglassmed4
        '
        Me.hourglassmed4.Name = "hourglassmed4"
        Me.hourglassmed4.Visible = False
        '
        'hourglassmed3
        '
        Me.hourglassmed3.Name = "hourglassmed3"
        Me.hourglassmed3.Visible = False
        '
        'hourglassmed19
        '
        Me.hourglassmed19.Name = "hourglassmed19"
        Me.hourglassmed19.Visible = False
        '
        'hourglassmed18
        '
        Me.hourglassmed18.Name = "hourglassmed18"
        Me.hourglassmed18.Visible = False
        '
        'hourglassmed17
        '
        Me.hourglassmed17.Name = "hourglassmed17"
        Me.hourglassmed17.Visible = False
        '
        'hourglassmed16
        '
        Me.hourglassmed16.Name = "hourglassmed16"
        Me.hourglassmed16.Visible = False
        '
        'hourglassmed15
        '
        Me.hourglassmed15.Name = "hourglassmed15"
        Me.hourglassmed15.Visible = False
        '
        'hourglassmed14
        '
        Me.hourglassmed14.Name = "hourglassmed14"
        Me.hourglassmed14.Visible = False
        '
        'dropanis10
        '
        Me.dropanis10.Name = "dropanis10"
        Me.dropanis10.Visible = False
        '
        'dropanis9
        '
        Me.dropanis9.Name = "dropanis9"
        Me.dropanis9.Visible = False
        '
        'dropanis8
        '
        Me.dropanis8.Name = "dropanis8"
        Me.dropanis8.Visible = False
        '
        'dropanis7
        '
        Me.dropanis7.Name = "dropanis7"
        Me.dropanis7.Visible = False
        '
        'dropanis6
        '
        Me.dropanis6.Name = "dropanis6"
        Me.dropanis6.Visible = False
        '
        'dropanis0
        '
        Me.dropanis0.Name = "dropanis0"
        Me.dropanis0.Visible = False
        '
        'dropanis5
        '
        Me.dropanis5.Name = "dropanis5"
        Me.dropanis5.Visible = False
        '
        'dropanis4
        '
        Me.dropanis4.Name = "dropanis4"
        Me.dropanis4.Visible = False
        '
        'dropanis3
        '
        Me.dropanis3.Name = "dropanis3"
        Me.dropanis3.Visible = False
        '
        'dropanis2
        '
        Me.dropanis2.Name = "dropanis2"
        Me.dropanis2.Visible = False
        '
        'dropanis1
        '
        Me.dropanis1.Name = "dropanis1"
        Me.dropanis1.Visible = False
        '
        'blankboxxl9
        '
        Me.blankboxxl9.Name = "blankboxxl9"
        Me.blankboxxl9.Visible = False
        '
        'blankboxxl8
        '
        Me.blankboxxl8.Name = "blankboxxl8"
        Me.blankboxxl8.Visible = False
        '
        'blankboxxl6
        '
        Me.blankboxxl6.Name = "blankboxxl6"
        Me.blankboxxl6.Visible = False
        '
        'blankboxxl7
        '
        Me.blankboxxl7.Name = "blankboxxl7"
        Me.blankboxxl7.Visible = False
        '
        'blankboxxl5
        '
        Me.blankboxxl5.Name = "blankboxxl5"
        Me.blankboxxl5.Visible = False
        '
        'blankboxxl4
        '
        Me.blankboxxl4.Name = "blankboxxl4"
        Me.blankboxxl4.Visible = False
        '
        'blankboxxl3
        '
        Me.blankboxxl3.Name = "blankboxxl3"
        Me.blankboxxl3.Visible = False
        '
        'blankboxxl2
        '
        Me.blankboxxl2.Name = "blankboxxl2"
        Me.blankboxxl2.Visible = False
        '
        'blankboxxl1
        '
        Me.blankboxxl1.Name = "blankboxxl1"
        Me.blankboxxl1.Visible = False
        '
        'blankboxxl0
        '
        Me.blankboxxl0.Name = "blankboxxl0"
        Me.blankboxxl0.Visible = False
        '
        'xlargedropgone1
        '
        Me.xlargedropgone1.Name = "xlargedropgone1"
        Me.xlargedropgone1.Visible = False
        '
        'xlargedropgone2
        '
        Me.xlargedropgone2.Name = "xlargedropgone2"
        Me.xlargedropgone2.Visible = False
        '
        'xlargedropgone3
        '
        Me.xlargedropgone3.Name = "xlargedropgone3"
        Me.xlargedropgone3.Visible = False
        '
        'hourglassxl19
        '
        Me.hourglassxl19.Name = "hourglassxl19"
        Me.hourglassxl19.Visible = False
        '
        'hourglassxl18
        '
        Me.hourglassxl18.Name = "hourglassxl18"
        Me.hourglassxl18.Visible = False
        '
        'hourglassxl17
        '
        Me.hourglassxl17.Name = "hourglassxl17"
        Me.hourglassxl17.Visible = False
        '
        'hourglassxl16
        '
        Me.hourglassxl16.Name = "hourglassxl16"
        Me.hourglassxl16.Visible = False
        '
        'hourglassxl15
        '
        Me.hourglassxl15.Name = "hourglassxl15"
        Me.hourglassxl15.Visible = False
        '
        'hourglassxl14
        '
        Me.hourglassxl14.Name = "hourglassxl14"
        Me.hourglassxl14.Visible = False
        '
        'hourglassxl13
        '
        Me.hourglassxl13.Name = "hourglassxl13"
        Me.hourglassxl13.Visible = False
        '
        'hourglassxl12
        '
        Me.hourglassxl12.Name = "hourglassxl12"
        Me.hourglassxl12.Visible = False
        '
        'hourglassxl11
        '
        Me.hourglassxl11.Name = "hourglassxl11"
        Me.hourglassxl11.Visible = False
        '
        'hourglassxl10
        '
        Me.hourglassxl10.Name = "hourglassxl10"
        Me.hourglassxl10.Visible = False
        '
        'hourglassxl9
        '
        Me.hourglassxl9.Name = "hourglassxl9"
        Me.hourglassxl9.Visible = False
        '
        'dropanixl3
        '
        Me.dropanixl3.Name = "dropanixl3"
        Me.dropanixl3.Visible = False
        '
        'hourglassxl7
        '
        Me.hourglassxl7.Name = "hourglassxl7"
        Me.hourglassxl7.Visible = False
        '
        'hourglassxl6
        '
        Me.hourglassxl6.Name = "hourglassxl6"
        Me.hourglassxl6.Visible = False
        '
        'hourglassxl5
        '
        Me.hourglassxl5.Name = "hourglassxl5"
        Me.hourglassxl5.Visible = False
        '
        'hourglassxl4
        '
        Me.hourglassxl4.Name = "hourglassxl4"
        Me.hourglassxl4.Visible = False
        '
        'hourglassxl3
        '
        Me.hourglassxl3.Name = "hourglassxl3"
        Me.hourglassxl3.Visible = False
        '
        'hourglassxl2
        '
        Me.hourglassxl2.Name = "hourglassxl2"
        Me.hourglassxl2.Visible = False
        '
        'hourglassxl1
        '
        Me.hourglassxl1.Name = "hourglassxl1"
        Me.hourglassxl1.Visible = False
        '
        'hourglassxl0
        '
        Me.hourglassxl0.Name = "hourglassxl0"
        Me.hourglassxl0.Visible = False
        '
        'dropanixl10
        '
        Me.dropanixl10.Name = "dropanixl10"
        Me.dropanixl10.Visible = False
        '
        'dropanixl9
        '
        Me.dropanixl9.Name = "dropanixl9"
        Me.dropanixl9.Visible = False
        '
        'dropanixl8
        '
        Me.dropanixl8.Name = "dropanixl8"
        Me.dropanixl8.Visible = False
        '
        'dropanixl7
        '
        Me.dropanixl7.Name = "dropanixl7"
        Me.dropanixl7.Visible = False
        '
        'dropanixl6
        '
        Me.dropanixl6.Name = "dropanixl6"
        Me.dropanixl6.Visible = False
        '
        'dropanixl5
        '
        Me.dropanixl5.Name = "dropanixl5"
        Me.dropanixl5.Visible = False
        '
        'dropanixl4
        '
        Me.dropanixl4.Name = "dropanixl4"
        Me.dropanixl4.Visible = False
        '
        'dropanixl3a
        '
        Me.dropanixl3a.Name = "dropanixl3a"
        Me.dropanixl3a.Visible = False
        '
        'dropanixl2
        '
        Me.dropanixl2.Name = "dropanixl2"
        Me.dropanixl2.Visible = False
        '
        'dropanixl1
        '
        Me.dropanixl1.Name = "dropanixl1"
        Me.dropanixl1.Visible = False
        '
        'dropanixl0
        '
        Me.dropanixl0.Name = "dropanixl0"
        Me.dropanixl0.Visible = False
        '
        'dcxl9
        '
        Me.dcxl9.Name = "dcxl9"
        Me.dcxl9.Visible = False
        '
        'dcxl8
        '
        Me.dcxl8.Name = "dcxl8"
        Me.dcxl8.Visible = False
        '
        'dcxl7
        '
        Me.dcxl7.Name = "dcxl7"
        Me.dcxl7.Visible = False
        '
        'dcxl6
        '
        Me.dcxl6.Name = "dcxl6"
        Me.dcxl6.Visible = False
        '
        'dcxl5
        '
        Me.dcxl5.Name = "dcxl5"
        Me.dcxl5.Visible = False
        '
        'dcxl4
        '
        Me.dcxl4.Name = "dcxl4"
        Me.dcxl4.Visible = False
        '
        'dcxl3
        '
        Me.dcxl3.Name = "dcxl3"
        Me.dcxl3.Visible = False
        '
        'dcxl2
        '
        Me.dcxl2.Name = "dcxl2"
        Me.dcxl2.Visible = False
        '
        'dcxl1
        '
        Me.dcxl1.Name = "dcxl1"
        Me.dcxl1.Visible = False
        '
        'dcxl0
        '
        Me.dcxl0.Name = "dcxl0"
        Me.dcxl0.Visible = False
        '
        'xldiamond
        '
        Me.xldiamond.Name = "xldiamond"
        Me.xldiamond.Visible = False
        '
        'dinkmci
        '
        Me.dinkmci.Name = "dinkmci"
        Me.dinkmci.Visible = False
        '
        'cluckmci
        '
        Me.cluckmci.Name = "cluckmci"
        Me.cluckmci.Visible = False
        '
        'dripclickmci
        '
        Me.dripclickmci.Name = "dripclickmci"
        Me.dripclickmci.Visible = False
        '
        'caughtmci
        '
        Me.caughtmci.Name = "caughtmci"
        Me.caughtmci.Visible = False
        '
        'badcolormci
        '
        Me.badcolormci.Name = "badcolormci"
        Me.badcolormci.Visible = False
        '
        'dripmci
        '
        Me.dripmci.Name = "dripmci"
        Me.dripmci.Visible = False
        '
        'endingmci
        '
        Me.endingmci.Name = "endingmci"
        Me.endingmci.Visible = False
        '
        'missmci
        '
        Me.missmci.Name = "missmci"
        Me.missmci.Visible = False
        '
        'hourglassmci
        '
        Me.hourglassmci.Name = "hourglassmci"
        Me.hourglassmci.Visible = False
        '
        'thememci
        '
        Me.thememci.Name = "thememci"
        Me.thememci.Visible = False
        '
        'levelmci
        '
        Me.levelmci.Name = "levelmci"
        Me.levelmci.Visible = False
        '
        'dropcolorlarge0
        '
        Me.dropcolorlarge0.Name = "dropcolorlarge0"
        Me.dropcolorlarge0.Visible = False
        '
        'blankbox
        '
        Me.blankbox.Name = "blankbox"
        Me.blankbox.Visible = False
        '
        'hourglass0
        '
        Me.hourglass0.Name = "hourglass0"
        Me.hourglass0.Visible = False
        '
        'hourglass1
        '
        Me.hourglass1.Name = "hourglass1"
        Me.hourglass1.Visible = False
        '
        'hourglass2
        '
        Me.hourglass2.Name = "hourglass2"
        Me.hourglass2.Visible = False
        '
        'hourglass3
        '
        Me.hourglass3.Name = "hourglass3"
        Me.hourglass3.Visible = False
        '
        'hourglass4
        '
        Me.hourglass4.Name = "hourglass4"
        Me.hourglass4.Visible = False
        '
        'hourglass5
        '
        Me.hourglass5.Name = "hourglass5"
        Me.hourglass5.Visible = False
        '
        'hourglass6
        '
        Me.hourglass6.Name = "hourglass6"
        Me.hourglass6.Visible = False
        '
        'hourglass7
        '
        Me.hourglass7.Name = "hourglass7"
        Me.hourglass7.Visible = False
        '
        'hourglass8
        '
        Me.hourglass8.Name = "hourglass8"
        Me.hourglass8.Visible = False
        '
        'hourglass9
        '
        Me.hourglass9.Name = "hourglass9"
        Me.hourglass9.Visible = False
        '
        'hourglass10
        '
        Me.hourglass10.Name = "hourglass10"
        Me.hourglass10.Visible = False
        '
        'hourglass11
        '
        Me.hourglass11.Name = "hourglass11"
        Me.hourglass11.Visible = False
        '
        'hourglass12
        '
        Me.hourglass12.Name = "hourglass12"
        Me.hourglass12.Visible = False
        '
        'hourglass13
        '
        Me.hourglass13.Name = "hourglass13"
        Me.hourglass13.Visible = False
        '
        'hourglass14
        '
        Me.hourglass14.Name = "hourglass14"
        Me.hourglass14.Visible = False
        '
        'hourglass15
        '
        Me.hourglass15.Name = "hourglass15"
        Me.hourglass15.Visible = False
        '
        'hourglass16
        '
        Me.hourglass16.Name = "hourglass16"
        Me.hourglass16.Visible = False
        '
        'hourglass17
        '
        Me.hourglass17.Name = "hourglass17"
        Me.hourglass17.Visible = False
        '
        'hourglass18
        '
        Me.hourglass18.Name = "hourglass18"
        Me.hourglass18.Visible = False
        '
        'hourglass19
        '
        Me.hourglass19.Name = "hourglass19"
        Me.hourglass19.Visible = False
        '
        'tutpic1
        '
        Me.tutpic1.Name = "tutpic1"
        Me.tutpic1.Visible = False
        '
        'tutpic2
        '
        Me.tutpic2.Name = "tutpic2"
        Me.tutpic2.Visible = False
        '
        'tutpic4
        '
        Me.tutpic4.Name = "tutpic4"
        Me.tutpic4.Visible = False
        '
        'tutpic5
        '
        Me.tutpic5.Name = "tutpic5"
        Me.tutpic5.Visible = False
        '
        'dropgonepic2
        '
        Me.dropgonepic2.Name = "dropgonepic2"
        Me.dropgonepic2.Visible = False
        '
        'dropgone3
        '
        Me.dropgone3.Name = "dropgone3"
        Me.dropgone3.Visible = False
        '
        'largedropgone
        '
        Me.largedropgone.Name = "largedropgone"
        Me.largedropgone.Visible = False
        '
        'largedropgone2
        '
        Me.largedropgone2.Name = "largedropgone2"
        Me.largedropgone2.Visible = False
        '
        'largedropgone3
        '
        Me.largedropgone3.Name = "largedropgone3"
        Me.largedropgone3.Visible = False
        '
        'blankbox0
        '
        Me.blankbox0.Name = "blankbox0"
        Me.blankbox0.Visible = False
        '
        'blankbox1
        '
        Me.blankbox1.Name = "blankbox1"
        Me.blankbox1.Visible = False
        '
        'blankbox2
        '
        Me.blankbox2.Name = "blankbox2"
        Me.blankbox2.Visible = False
        '
        'blankbox3
        '
        Me.blankbox3.Name = "blankbox3"
        Me.blankbox3.Visible = False
        '
        'blankbox4
        '
        Me.blankbox4.Name = "blankbox4"
        Me.blankbox4.Visible = False
        '
        'blankbox5
        '
        Me.blankbox5.Name = "blankbox5"
        Me.blankbox5.Visible = False
        '
        'blankbox6
        '
        Me.blankbox6.Name = "blankbox6"
        Me.blankbox6.Visible = False
        '
        'blankbox7
        '
        Me.blankbox7.Name = "blankbox7"
        Me.blankbox7.Visible = False
        '
        'blankbox8
        '
        Me.blankbox8.Name = "blankbox8"
        Me.blankbox8.Visible = False
        '
        'blankbox9
        '
        Me.blankbox9.Name = "blankbox9"
        Me.blankbox9.Visible = False
        '
        'dropcolorlarge1
        '
        Me.dropcolorlarge1.Name = "dropcolorlarge1"
        Me.dropcolorlarge1.Visible = False
        '
        'dropcolorlarge2
        '
        Me.dropcolorlarge2.Name = "dropcolorlarge2"
        Me.dropcolorlarge2.Visible = False
        '
        'dropcolorlarge3
        '
        Me.dropcolorlarge3.Name = "dropcolorlarge3"
        Me.dropcolorlarge3.Visible = False
        '
        'dropcolorlarge4
        '
        Me.dropcolorlarge4.Name = "dropcolorlarge4"
        Me.dropcolorlarge4.Visible = False
        '
        'dropcolorlarge5
        '
        Me.dropcolorlarge5.Name = "dropcolorlarge5"
        Me.dropcolorlarge5.Visible = False
        '
        'dropcolorlarge6
        '
        Me.dropcolorlarge6.Name = "dropcolorlarge6"
        Me.dropcolorlarge6.Visible = False
        '
        'dropcolorlarge7
        '
        Me.dropcolorlarge7.Name = "dropcolorlarge7"
        Me.dropcolorlarge7.Visible = False
        '
        'dropcolorlarge8
        '
        Me.dropcolorlarge8.Name = "dropcolorlarge8"
        Me.dropcolorlarge8.Visible = False
        '
        'dropcolorlarge9
        '
        Me.dropcolorlarge9.Name = "dropcolorlarge9"
        Me.dropcolorlarge9.Visible = False
        '
        'gonebad
        '
        Me.gonebad.Name = "gonebad"
        Me.gonebad.Visible = False
        '
        'hourglassmed13
        '
        Me.hourglassmed13.Name = "hourglassmed13"
        Me.hourglassmed13.Visible = False
        '
        'hourglassmed12
        '
        Me.hourglassmed12.Name = "hourglassmed12"
        Me.hourglassmed12.Visible = False
        '
        'hourglassmed11
        '
        Me.hourglassmed11.Name = "hourglassmed11"
        Me.hourglassmed11.Visible = False
        '
        'hourglasssmall19
        '
        Me.hourglasssmall19.Name = "hourglasssmall19"
        Me.hourglasssmall19.Visible = False
        '
        'hourglasssmall18
        '
        Me.hourglasssmall18.Name = "hourglasssmall18"
        Me.hourglasssmall18.Visible = False
        '
        'hourglasssmall17
        '
        Me.hourglasssmall17.Name = "hourglasssmall17"
        Me.hourglasssmall17.Visible = False
        '
        'hourglasssmall16
        '
        Me.hourglasssmall16.Name = "hourglasssmall16"
        Me.hourglasssmall16.Visible = False
        '
        'hourglasssmall15
        '
        Me.hourglasssmall15.Name = "hourglasssmall15"
        Me.hourglasssmall15.Visible = False
        '
        'hourglasssmall14
        '
        Me.hourglasssmall14.Name = "hourglasssmall14"
        Me.hourglasssmall14.Visible = False
        '
        'hourglasssmall13
        '
        Me.hourglasssmall13.Name = "hourglasssmall13"
        Me.hourglasssmall13.Visible = False
        '
        'hourglasssmall12
        '
        Me.hourglasssmall12.Name = "hourglasssmall12"
        Me.hourglasssmall12.Visible = False
        '
        'hourglasssmall11
        '
        Me.hourglasssmall11.Name = "hourglasssmall11"
        Me.hourglasssmall11.Visible = False
        '
        'hourglasssmall10
        '
        Me.hourglasssmall10.Name = "hourglasssmall10"
        Me.hourglasssmall10.Visible = False
        '
        'hourglasssmall9
        '
        Me.hourglasssmall9.Name = "hourglasssmall9"
        Me.hourglasssmall9.Visible = False
        '
        'hourglasssmall8
        '
        Me.hourglasssmall8.Name = "hourglasssmall8"
        Me.hourglasssmall8.Visible = False
        '
        'hourglasssmall7
        '
        Me.hourglasssmall7.Name = "hourglasssmall7"
        Me.hourglasssmall7.Visible = False
        '
        'hourglasssmall6
        '
        Me.hourglasssmall6.Name = "hourglasssmall6"
        Me.hourglasssmall6.Visible = False
        '
        'hourglasssmall5
        '
        Me.hourglasssmall5.Name = "hourglasssmall5"
        Me.hourglasssmall5.Visible = False
        '
        'hourglasssmall4
        '
        Me.hourglasssmall4.Name = "hourglasssmall4"
        Me.hourglasssmall4.Visible = False
        '
        'hourglasssmall3
        '
        Me.hourglasssmall3.Name = "hourglasssmall3"
        Me.hourglasssmall3.Visible = False
        '
        'hourglasssmall2
        '
        Me.hourglasssmall2.Name = "hourglasssmall2"
        Me.hourglasssmall2.Visible = False
        '
        'hourglasssmall1
        '
        Me.hourglasssmall1.Name = "hourglasssmall1"
        Me.hourglasssmall1.Visible = False
        '
        'hourglasssmall0
        '
        Me.hourglasssmall0.Name = "hourglasssmall0"
        Me.hourglasssmall0.Visible = False
        '
        'dropcolormed9
        '
        Me.dropcolormed9.Name = "dropcolormed9"
        Me.dropcolormed9.Visible = False
        '
        'dropcolormed7
        '
        Me.dropcolormed7.Name = "dropcolormed7"
        Me.dropcolormed7.Visible = False
        '
        'dropcolormed6
        '
        Me.dropcolormed6.Name = "dropcolormed6"
        Me.dropcolormed6.Visible = False
        '
        'dropcolormed5
        '
        Me.dropcolormed5.Name = "dropcolormed5"
        Me.dropcolormed5.Visible = False
        '
        'dropcolormed4
        '
        Me.dropcolormed4.Name = "dropcolormed4"
        Me.dropcolormed4.Visible = False
        '
        'dropcolormed3
        '
        Me.dropcolormed3.Name = "dropcolormed3"
        Me.dropcolormed3.Visible = False
        '
        'dropcolormed2
        '
        Me.dropcolormed2.Name = "dropcolormed2"
        Me.dropcolormed2.Visible = False
        '
        'dropcolormed1
        '
        Me.dropcolormed1.Name = "dropcolormed1"
        Me.dropcolormed1.Visible = False
        '
        'dropcolormed0
        '
        Me.dropcolormed0.Name = "dropcolormed0"
        Me.dropcolormed0.Visible = False
        '
        'dropcolorsmall9
        '
        Me.dropcolorsmall9.Name = "dropcolorsmall9"
        Me.dropcolorsmall9.Visible = False
        '
        'dropcolorsmall7
        '
        Me.dropcolorsmall7.Name = "dropcolorsmall7"
        Me.dropcolorsmall7.Visible = False
        '
        'dropcolorsmall6
        '
        Me.dropcolorsmall6.Name = "dropcolorsmall6"
        Me.dropcolorsmall6.Visible = False
        '
        'dropcolorsmall5
        '
        Me.dropcolorsmall5.Name = "dropcolorsmall5"
        Me.dropcolorsmall5.Visible = False
        '
        'dropcolorsmall4
        '
        Me.dropcolorsmall4.Name = "dropcolorsmall4"
        Me.dropcolorsmall4.Visible = False
        '
        'dropcolorsmall3
        '
        Me.dropcolorsmall3.Name = "dropcolorsmall3"
        Me.dropcolorsmall3.Visible = False
        '
        'dropcolorsmall2
        '
        Me.dropcolorsmall2.Name = "dropcolorsmall2"
        Me.dropcolorsmall2.Visible = False
        '
        'dropcolorsmall1
        '
        Me.dropcolorsmall1.Name = "dropcolorsmall1"
        Me.dropcolorsmall1.Visible = False
        '
        'dropcolorsmall0
        '
        Me.dropcolorsmall0.Name = "dropcolorsmall0"
        Me.dropcolorsmall0.Visible = False
        '
        'dropcolorsmall8
        '
        Me.dropcolorsmall8.Name = "dropcolorsmall8"
        Me.dropcolorsmall8.Visible = False
        '
        'dropcolormed8
        '
        Me.dropcolormed8.Name = "dropcolormed8"
        Me.dropcolormed8.Visible = False
        '
        'dropgonepic
        '
        Me.dropgonepic.Name = "dropgonepic"
        Me.dropgonepic.Visible = False
        '
        'dropgonepicsmall
        '
        Me.dropgonepicsmall.Name = "dropgonepicsmall"
        Me.dropgonepicsmall.Visible = False
        '
        'dropgonepicsmall2
        '
        Me.dropgonepicsmall2.Name = "dropgonepicsmall2"
        Me.dropgonepicsmall2.Visible = False
        '
        'dropgonepicsmall3
        '
        Me.dropgonepicsmall3.Name = "dropgonepicsmall3"
        Me.dropgonepicsmall3.Visible = False
        '
        'diamondlarge
        '
        Me.diamondlarge.Name = "diamondlarge"
        Me.diamondlarge.Visible = False
        '
        'diamondmedium
        '
        Me.diamondmedium.Name = "diamondmedium"
        Me.diamondmedium.Visible = False
        '
        'diamondsmall
        '
        Me.diamondsmall.Name = "diamondsmall"
        Me.diamondsmall.Visible = False
        '
        'dropani1
        '
        Me.dropani1.Name = "dropani1"
        Me.dropani1.Visible = False
        '
        'dropani2
        '
        Me.dropani2.Name = "dropani2"
        Me.dropani2.Visible = False
        '
        'dropani3
        '
        Me.dropani3.Name = "dropani3"
        Me.dropani3.Visible = False
        '
        'dropani4
        '
        Me.dropani4.Name = "dropani4"
        Me.dropani4.Visible = False
        '
        'dropani5
        '
        Me.dropani5.Name = "dropani5"
        Me.dropani5.Visible = False
        '
        'dropani0
        '
        Me.dropani0.Name = "dropani0"
        Me.dropani0.Visible = False
        '
        'dropani6
        '
        Me.dropani6.Name = "dropani6"
        Me.dropani6.Visible = False
        '
        'dropani7
        '
        Me.dropani7.Name = "dropani7"
        Me.dropani7.Visible = False
        '
        'dropani8
        '
        Me.dropani8.Name = "dropani8"
        Me.dropani8.Visible = False
        '
        'dropani9
        '
        Me.dropani9.Name = "dropani9"
        Me.dropani9.Visible = False
        '
        'dropani10
        '
        Me.dropani10.Name = "dropani10"
        Me.dropani10.Visible = False
        '
        'dropanim10
        '
        Me.dropanim10.Name = "dropanim10"
        Me.dropanim10.Visible = False
        '
        'dropanim9
        '
        Me.dropanim9.Name = "dropanim9"
        Me.dropanim9.Visible = False
        '
        'dropanim8
        '
        Me.dropanim8.Name = "dropanim8"
        Me.dropanim8.Visible = False
        '
        'dropanim7
        '
        Me.dropanim7.Name = "dropanim7"
        Me.dropanim7.Visible = False
        '
        'dropanim6
        '
        Me.dropanim6.Name = "dropanim6"
        Me.dropanim6.Visible = False
        '
        'dropanim0
        '
        Me.dropanim0.Name = "dropanim0"
        Me.dropanim0.Visible = False
        '
        'dropanim5
        '
        Me.dropanim5.Name = "dropanim5"
        Me.dropanim5.Visible = False
        '
        'dropanim4
        '
        Me.dropanim4.Name = "dropanim4"
        Me.dropanim4.Visible = False
        '
        'dropanim3
        '
        Me.dropanim3.Name = "dropanim3"
        Me.dropanim3.Visible = False
        '
        'dropanim2
        '
        Me.dropanim2.Name = "dropanim2"
        Me.dropanim2.Visible = False
        '
        'dropanim1
        '
        Me.dropanim1.Name = "dropanim1"
        Me.dropanim1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 100
        '
        'polr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1180, 960)
        Me.Controls.Add(Me.Button256)
        Me.Controls.Add(Me.ButtonPauseGame)
        Me.Controls.Add(Me.LabelScore)
        Me.Controls.Add(Me.Pleasewaitlabel)
        Me.Controls.Add(Me.difficultyLabel)
        Me.Controls.Add(Me.gameOverLabel)
        Me.Controls.Add(Me.SpeedLabel)
        Me.Controls.Add(Me.RandLabel)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBoxPOLR)
        Me.Controls.Add(Me.tutorialRichTextBox)
        Me.Controls.Add(Me.tutlabel3)
        Me.Controls.Add(Me.previousbutton)
        Me.Controls.Add(Me.nextButton)
        Me.Controls.Add(Me.tutlabel1)
        Me.Controls.Add(Me.mult1)
        Me.Controls.Add(Me.mult2)
        Me.Controls.Add(Me.mult3)
        Me.Controls.Add(Me.mult4)
        Me.Controls.Add(Me.mult5)
        Me.Controls.Add(Me.mult6)
        Me.Controls.Add(Me.mult7)
        Me.Controls.Add(Me.mult8)
        Me.Controls.Add(Me.mult9)
        Me.Controls.Add(Me.mult10)
        Me.Controls.Add(Me.stand)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.Button54)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button56)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Button59)
        Me.Controls.Add(Me.Button60)
        Me.Controls.Add(Me.Button61)
        Me.Controls.Add(Me.Button62)
        Me.Controls.Add(Me.Button63)
        Me.Controls.Add(Me.Button64)
        Me.Controls.Add(Me.Button65)
        Me.Controls.Add(Me.Button66)
        Me.Controls.Add(Me.Button67)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.Button69)
        Me.Controls.Add(Me.Button70)
        Me.Controls.Add(Me.Button71)
        Me.Controls.Add(Me.Button72)
        Me.Controls.Add(Me.Button73)
        Me.Controls.Add(Me.Button74)
        Me.Controls.Add(Me.Button75)
        Me.Controls.Add(Me.Button76)
        Me.Controls.Add(Me.Button77)
        Me.Controls.Add(Me.Button78)
        Me.Controls.Add(Me.Button79)
        Me.Controls.Add(Me.Button80)
        Me.Controls.Add(Me.Button81)
        Me.Controls.Add(Me.Button82)
        Me.Controls.Add(Me.Button83)
        Me.Controls.Add(Me.Button84)
        Me.Controls.Add(Me.Button85)
        Me.Controls.Add(Me.Button86)
        Me.Controls.Add(Me.Button87)
        Me.Controls.Add(Me.Button88)
        Me.Controls.Add(Me.Button89)
        Me.Controls.Add(Me.Button90)
        Me.Controls.Add(Me.Button91)
        Me.Controls.Add(Me.Button92)
        Me.Controls.Add(Me.Button93)
        Me.Controls.Add(Me.Button94)
        Me.Controls.Add(Me.Button95)
        Me.Controls.Add(Me.Button96)
        Me.Controls.Add(Me.Button97)
        Me.Controls.Add(Me.Button98)
        Me.Controls.Add(Me.Button99)
        Me.Controls.Add(Me.Button100)
        Me.Controls.Add(Me.Button101)
        Me.Controls.Add(Me.Button102)
        Me.Controls.Add(Me.Button103)
        Me.Controls.Add(Me.Button104)
        Me.Controls.Add(Me.Button105)
        Me.Controls.Add(Me.Button106)
        Me.Controls.Add(Me.Button107)
        Me.Controls.Add(Me.Button108)
        Me.Controls.Add(Me.Button109)
        Me.Controls.Add(Me.Button110)
        Me.Controls.Add(Me.Button111)
        Me.Controls.Add(Me.Button112)
        Me.Controls.Add(Me.Button113)
        Me.Controls.Add(Me.Button114)
        Me.Controls.Add(Me.Button115)
        Me.Controls.Add(Me.Button116)
        Me.Controls.Add(Me.Button117)
        Me.Controls.Add(Me.Button118)
        Me.Controls.Add(Me.Button119)
        Me.Controls.Add(Me.Button120)
        Me.Controls.Add(Me.Button121)
        Me.Controls.Add(Me.Button122)
        Me.Controls.Add(Me.Button123)
        Me.Controls.Add(Me.Button124)
        Me.Controls.Add(Me.Button125)
        Me.Controls.Add(Me.Button126)
        Me.Controls.Add(Me.Button127)
        Me.Controls.Add(Me.Button128)
        Me.Controls.Add(Me.Button129)
        Me.Controls.Add(Me.Button130)
        Me.Controls.Add(Me.Button131)
        Me.Controls.Add(Me.Button132)
        Me.Controls.Add(Me.Button133)
        Me.Controls.Add(Me.Button134)
        Me.Controls.Add(Me.Button135)
        Me.Controls.Add(Me.Button136)
        Me.Controls.Add(Me.Button137)
        Me.Controls.Add(Me.Button138)
        Me.Controls.Add(Me.Button139)
        Me.Controls.Add(Me.Button140)
        Me.Controls.Add(Me.Button141)
        Me.Controls.Add(Me.Button142)
        Me.Controls.Add(Me.Button143)
        Me.Controls.Add(Me.Button144)
        Me.Controls.Add(Me.Button145)
        Me.Controls.Add(Me.Button146)
        Me.Controls.Add(Me.Button147)
        Me.Controls.Add(Me.Button148)
        Me.Controls.Add(Me.Button149)
        Me.Controls.Add(Me.Button150)
        Me.Controls.Add(Me.Button151)
        Me.Controls.Add(Me.Button152)
        Me.Controls.Add(Me.Button153)
        Me.Controls.Add(Me.Button154)
        Me.Controls.Add(Me.Button155)
        Me.Controls.Add(Me.Button156)
        Me.Controls.Add(Me.Button157)
        Me.Controls.Add(Me.Button158)
        Me.Controls.Add(Me.Button159)
        Me.Controls.Add(Me.Button160)
        Me.Controls.Add(Me.Button161)
        Me.Controls.Add(Me.Button162)
        Me.Controls.Add(Me.Button163)
        Me.Controls.Add(Me.Button164)
        Me.Controls.Add(Me.Button165)
        Me.Controls.Add(Me.Button166)
        Me.Controls.Add(Me.Button167)
        Me.Controls.Add(Me.Button168)
        Me.Controls.Add(Me.Button169)
        Me.Controls.Add(Me.Button170)
        Me.Controls.Add(Me.Button171)
        Me.Controls.Add(Me.Button172)
        Me.Controls.Add(Me.Button173)
        Me.Controls.Add(Me.Button174)
        Me.Controls.Add(Me.Button175)
        Me.Controls.Add(Me.Button176)
        Me.Controls.Add(Me.Button177)
        Me.Controls.Add(Me.Button178)
        Me.Controls.Add(Me.Button179)
        Me.Controls.Add(Me.Button180)
        Me.Controls.Add(Me.Button181)
        Me.Controls.Add(Me.Button182)
        Me.Controls.Add(Me.Button183)
        Me.Controls.Add(Me.Button184)
        Me.Controls.Add(Me.Button185)
        Me.Controls.Add(Me.Button186)
        Me.Controls.Add(Me.Button187)
        Me.Controls.Add(Me.Button188)
        Me.Controls.Add(Me.Button189)
        Me.Controls.Add(Me.Button190)
        Me.Controls.Add(Me.Button191)
        Me.Controls.Add(Me.Button192)
        Me.Controls.Add(Me.Button193)
        Me.Controls.Add(Me.Button194)
        Me.Controls.Add(Me.Button195)
        Me.Controls.Add(Me.Button196)
        Me.Controls.Add(Me.Button197)
        Me.Controls.Add(Me.Button198)
        Me.Controls.Add(Me.Button199)
        Me.Controls.Add(Me.Button200)
        Me.Controls.Add(Me.Button201)
        Me.Controls.Add(Me.Button202)
        Me.Controls.Add(Me.Button203)
        Me.Controls.Add(Me.Button204)
        Me.Controls.Add(Me.Button205)
        Me.Controls.Add(Me.Button206)
        Me.Controls.Add(Me.Button207)
        Me.Controls.Add(Me.Button208)
        Me.Controls.Add(Me.Button209)
        Me.Controls.Add(Me.Button210)
        Me.Controls.Add(Me.Button211)
        Me.Controls.Add(Me.Button212)
        Me.Controls.Add(Me.Button213)
        Me.Controls.Add(Me.Button214)
        Me.Controls.Add(Me.Button215)
        Me.Controls.Add(Me.Button216)
        Me.Controls.Add(Me.Button217)
        Me.Controls.Add(Me.Button218)
        Me.Controls.Add(Me.Button219)
        Me.Controls.Add(Me.Button220)
        Me.Controls.Add(Me.Button221)
        Me.Controls.Add(Me.Button222)
        Me.Controls.Add(Me.Button223)
        Me.Controls.Add(Me.Button224)
        Me.Controls.Add(Me.Button225)
        Me.Controls.Add(Me.Button226)
        Me.Controls.Add(Me.Button227)
        Me.Controls.Add(Me.Button228)
        Me.Controls.Add(Me.Button229)
        Me.Controls.Add(Me.Button230)
        Me.Controls.Add(Me.Button231)
        Me.Controls.Add(Me.Button232)
        Me.Controls.Add(Me.Button233)
        Me.Controls.Add(Me.Button234)
        Me.Controls.Add(Me.Button235)
        Me.Controls.Add(Me.Button236)
        Me.Controls.Add(Me.Button237)
        Me.Controls.Add(Me.Button238)
        Me.Controls.Add(Me.Button239)
        Me.Controls.Add(Me.Button240)
        Me.Controls.Add(Me.Buttonextrasmallfont)
        Me.Controls.Add(Me.Buttonsmallerfont)
        Me.Controls.Add(Me.buttonsmallfont)
        Me.Controls.Add(Me.buttonmediumfont)
        Me.Controls.Add(Me.buttonlargefont)
        Me.Controls.Add(Me.buttonextralargefont)
        Me.Controls.Add(Me.blankboxm0)
        Me.Controls.Add(Me.blankboxm1)
        Me.Controls.Add(Me.blankboxm2)
        Me.Controls.Add(Me.blankboxm3)
        Me.Controls.Add(Me.blankboxm4)
        Me.Controls.Add(Me.blankboxm5)
        Me.Controls.Add(Me.blankboxm6)
        Me.Controls.Add(Me.blankboxm7)
        Me.Controls.Add(Me.blankboxm8)
        Me.Controls.Add(Me.blankboxm9)
        Me.Controls.Add(Me.blankboxs0)
        Me.Controls.Add(Me.blankboxs1)
        Me.Controls.Add(Me.blankboxs2)
        Me.Controls.Add(Me.blankboxs3)
        Me.Controls.Add(Me.blankboxs4)
        Me.Controls.Add(Me.blankboxs5)
        Me.Controls.Add(Me.blankboxs6)
        Me.Controls.Add(Me.blankboxs7)
        Me.Controls.Add(Me.blankboxs8)
        Me.Controls.Add(Me.blankboxs9)
        Me.Controls.Add(Me.hourglassmed2)
        Me.Controls.Add(Me.hourglassmed1)
        Me.Controls.Add(Me.hourglassmed0)
        Me.Controls.Add(Me.hourglassmed10)
        Me.Controls.Add(Me.hourglassmed9)
        Me.Controls.Add(Me.hourglassmed8)
        Me.Controls.Add(Me.hourglassmed7)
        Me.Controls.Add(Me.hourglassmed6)
        Me.Controls.Add(Me.hourglassmed5)
        Me.Controls.Add(Me.hourglassmed4)
        Me.Controls.Add(Me.hourglassmed3)
        Me.Controls.Add(Me.hourglassmed19)
        Me.Controls.Add(Me.hourglassmed18)
        Me.Controls.Add(Me.hourglassmed17)
        Me.Controls.Add(Me.hourglassmed16)
        Me.Controls.Add(Me.hourglassmed15)
        Me.Controls.Add(Me.hourglassmed14)
        Me.Controls.Add(Me.dropanis10)
        Me.Controls.Add(Me.dropanis9)
        Me.Controls.Add(Me.dropanis8)
        Me.Controls.Add(Me.dropanis7)
        Me.Controls.Add(Me.dropanis6)
        Me.Controls.Add(Me.dropanis0)
        Me.Controls.Add(Me.dropanis5)
        Me.Controls.Add(Me.dropanis4)
        Me.Controls.Add(Me.dropanis3)
        Me.Controls.Add(Me.dropanis2)
        Me.Controls.Add(Me.dropanis1)
        Me.Controls.Add(Me.blankboxxl9)
        Me.Controls.Add(Me.blankboxxl8)
        Me.Controls.Add(Me.blankboxxl6)
        Me.Controls.Add(Me.blankboxxl7)
        Me.Controls.Add(Me.blankboxxl5)
        Me.Controls.Add(Me.blankboxxl4)
        Me.Controls.Add(Me.blankboxxl3)
        Me.Controls.Add(Me.blankboxxl2)
        Me.Controls.Add(Me.blankboxxl1)
        Me.Controls.Add(Me.blankboxxl0)
        Me.Controls.Add(Me.xlargedropgone1)
        Me.Controls.Add(Me.xlargedropgone2)
        Me.Controls.Add(Me.xlargedropgone3)
        Me.Controls.Add(Me.hourglassxl19)
        Me.Controls.Add(Me.hourglassxl18)
        Me.Controls.Add(Me.hourglassxl17)
        Me.Controls.Add(Me.hourglassxl16)
        Me.Controls.Add(Me.hourglassxl15)
        Me.Controls.Add(Me.hourglassxl14)
        Me.Controls.Add(Me.hourglassxl13)
        Me.Controls.Add(Me.hourglassxl12)
        Me.Controls.Add(Me.hourglassxl11)
        Me.Controls.Add(Me.hourglassxl10)
        Me.Controls.Add(Me.hourglassxl9)
        Me.Controls.Add(Me.dropanixl3)
        Me.Controls.Add(Me.hourglassxl7)
        Me.Controls.Add(Me.hourglassxl6)
        Me.Controls.Add(Me.hourglassxl5)
        Me.Controls.Add(Me.hourglassxl4)
        Me.Controls.Add(Me.hourglassxl3)
        Me.Controls.Add(Me.hourglassxl2)
        Me.Controls.Add(Me.hourglassxl1)
        Me.Controls.Add(Me.hourglassxl0)
        Me.Controls.Add(Me.dropanixl10)
        Me.Controls.Add(Me.dropanixl9)
        Me.Controls.Add(Me.dropanixl8)
        Me.Controls.Add(Me.dropanixl7)
        Me.Controls.Add(Me.dropanixl6)
        Me.Controls.Add(Me.dropanixl5)
        Me.Controls.Add(Me.dropanixl4)
        Me.Controls.Add(Me.dropanixl3a)
        Me.Controls.Add(Me.dropanixl2)
        Me.Controls.Add(Me.dropanixl1)
        Me.Controls.Add(Me.dropanixl0)
        Me.Controls.Add(Me.dcxl9)
        Me.Controls.Add(Me.dcxl8)
        Me.Controls.Add(Me.dcxl7)
        Me.Controls.Add(Me.dcxl6)
        Me.Controls.Add(Me.dcxl5)
        Me.Controls.Add(Me.dcxl4)
        Me.Controls.Add(Me.dcxl3)
        Me.Controls.Add(Me.dcxl2)
        Me.Controls.Add(Me.dcxl1)
        Me.Controls.Add(Me.dcxl0)
        Me.Controls.Add(Me.xldiamond)
        Me.Controls.Add(Me.dinkmci)
        Me.Controls.Add(Me.cluckmci)
        Me.Controls.Add(Me.dripclickmci)
        Me.Controls.Add(Me.caughtmci)
        Me.Controls.Add(Me.badcolormci)
        Me.Controls.Add(Me.dripmci)
        Me.Controls.Add(Me.endingmci)
        Me.Controls.Add(Me.missmci)
        Me.Controls.Add(Me.hourglassmci)
        Me.Controls.Add(Me.thememci)
        Me.Controls.Add(Me.levelmci)
        Me.Controls.Add(Me.dropcolorlarge0)
        Me.Controls.Add(Me.blankbox)
        Me.Controls.Add(Me.hourglass0)
        Me.Controls.Add(Me.hourglass1)
        Me.Controls.Add(Me.hourglass2)
        Me.Controls.Add(Me.hourglass3)
        Me.Controls.Add(Me.hourglass4)
        Me.Controls.Add(Me.hourglass5)
        Me.Controls.Add(Me.hourglass6)
        Me.Controls.Add(Me.hourglass7)
        Me.Controls.Add(Me.hourglass8)
        Me.Controls.Add(Me.hourglass9)
        Me.Controls.Add(Me.hourglass10)
        Me.Controls.Add(Me.hourglass11)
        Me.Controls.Add(Me.hourglass12)
        Me.Controls.Add(Me.hourglass13)
        Me.Controls.Add(Me.hourglass14)
        Me.Controls.Add(Me.hourglass15)
        Me.Controls.Add(Me.hourglass16)
        Me.Controls.Add(Me.hourglass17)
        Me.Controls.Add(Me.hourglass18)
        Me.Controls.Add(Me.hourglass19)
        Me.Controls.Add(Me.tutpic1)
        Me.Controls.Add(Me.tutpic2)
        Me.Controls.Add(Me.tutpic4)
        Me.Controls.Add(Me.tutpic5)
        Me.Controls.Add(Me.dropgonepic2)
        Me.Controls.Add(Me.dropgone3)
        Me.Controls.Add(Me.largedropgone)
        Me.Controls.Add(Me.largedropgone2)
        Me.Controls.Add(Me.largedropgone3)
        Me.Controls.Add(Me.blankbox0)
        Me.Controls.Add(Me.blankbox1)
        Me.Controls.Add(Me.blankbox2)
        Me.Controls.Add(Me.blankbox3)
        Me.Controls.Add(Me.blankbox4)
        Me.Controls.Add(Me.blankbox5)
        Me.Controls.Add(Me.blankbox6)
        Me.Controls.Add(Me.blankbox7)
        Me.Controls.Add(Me.blankbox8)
        Me.Controls.Add(Me.blankbox9)
        Me.Controls.Add(Me.dropcolorlarge1)
        Me.Controls.Add(Me.dropcolorlarge2)
        Me.Controls.Add(Me.dropcolorlarge3)
        Me.Controls.Add(Me.dropcolorlarge4)
        Me.Controls.Add(Me.dropcolorlarge5)
        Me.Controls.Add(Me.dropcolorlarge6)
        Me.Controls.Add(Me.dropcolorlarge7)
        Me.Controls.Add(Me.dropcolorlarge8)
        Me.Controls.Add(Me.dropcolorlarge9)
        Me.Controls.Add(Me.gonebad)
        Me.Controls.Add(Me.hourglassmed13)
        Me.Controls.Add(Me.hourglassmed12)
        Me.Controls.Add(Me.hourglassmed11)
        Me.Controls.Add(Me.hourglasssmall19)
        Me.Controls.Add(Me.hourglasssmall18)
        Me.Controls.Add(Me.hourglasssmall17)
        Me.Controls.Add(Me.hourglasssmall16)
        Me.Controls.Add(Me.hourglasssmall15)
        Me.Controls.Add(Me.hourglasssmall14)
        Me.Controls.Add(Me.hourglasssmall13)
        Me.Controls.Add(Me.hourglasssmall12)
        Me.Controls.Add(Me.hourglasssmall11)
        Me.Controls.Add(Me.hourglasssmall10)
        Me.Controls.Add(Me.hourglasssmall9)
        Me.Controls.Add(Me.hourglasssmall8)
        Me.Controls.Add(Me.hourglasssmall7)
        Me.Controls.Add(Me.hourglasssmall6)
        Me.Controls.Add(Me.hourglasssmall5)
        Me.Controls.Add(Me.hourglasssmall4)
        Me.Controls.Add(Me.hourglasssmall3)
        Me.Controls.Add(Me.hourglasssmall2)
        Me.Controls.Add(Me.hourglasssmall1)
        Me.Controls.Add(Me.hourglasssmall0)
        Me.Controls.Add(Me.dropcolormed9)
        Me.Controls.Add(Me.dropcolormed7)
        Me.Controls.Add(Me.dropcolormed6)
        Me.Controls.Add(Me.dropcolormed5)
        Me.Controls.Add(Me.dropcolormed4)
        Me.Controls.Add(Me.dropcolormed3)
        Me.Controls.Add(Me.dropcolormed2)
        Me.Controls.Add(Me.dropcolormed1)
        Me.Controls.Add(Me.dropcolormed0)
        Me.Controls.Add(Me.dropcolorsmall9)
        Me.Controls.Add(Me.dropcolorsmall7)
        Me.Controls.Add(Me.dropcolorsmall6)
        Me.Controls.Add(Me.dropcolorsmall5)
        Me.Controls.Add(Me.dropcolorsmall4)
        Me.Controls.Add(Me.dropcolorsmall3)
        Me.Controls.Add(Me.dropcolorsmall2)
        Me.Controls.Add(Me.dropcolorsmall1)
        Me.Controls.Add(Me.dropcolorsmall0)
        Me.Controls.Add(Me.dropcolorsmall8)
        Me.Controls.Add(Me.dropcolormed8)
        Me.Controls.Add(Me.dropgonepic)
        Me.Controls.Add(Me.dropgonepicsmall)
        Me.Controls.Add(Me.dropgonepicsmall2)
        Me.Controls.Add(Me.dropgonepicsmall3)
        Me.Controls.Add(Me.diamondlarge)
        Me.Controls.Add(Me.diamondmedium)
        Me.Controls.Add(Me.diamondsmall)
        Me.Controls.Add(Me.dropani1)
        Me.Controls.Add(Me.dropani2)
        Me.Controls.Add(Me.dropani3)
        Me.Controls.Add(Me.dropani4)
        Me.Controls.Add(Me.dropani5)
        Me.Controls.Add(Me.dropani0)
        Me.Controls.Add(Me.dropani6)
        Me.Controls.Add(Me.dropani7)
        Me.Controls.Add(Me.dropani8)
        Me.Controls.Add(Me.dropani9)
        Me.Controls.Add(Me.dropani10)
        Me.Controls.Add(Me.dropanim10)
        Me.Controls.Add(Me.dropanim9)
        Me.Controls.Add(Me.dropanim8)
        Me.Controls.Add(Me.dropanim7)
        Me.Controls.Add(Me.dropanim6)
        Me.Controls.Add(Me.dropanim0)
        Me.Controls.Add(Me.dropanim5)
        Me.Controls.Add(Me.dropanim4)
        Me.Controls.Add(Me.dropanim3)
        Me.Controls.Add(Me.dropanim2)
        Me.Controls.Add(Me.dropanim1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "polr"
        Me.Text = "POLR"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
