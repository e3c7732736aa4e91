<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class highscores
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.easyname1 = New System.Windows.Forms.Label
        Me.easyname2 = New System.Windows.Forms.Label
        Me.easyname3 = New System.Windows.Forms.Label
        Me.easyname4 = New System.Windows.Forms.Label
        Me.easyname5 = New System.Windows.Forms.Label
        Me.medium5 = New System.Windows.Forms.Label
        Me.medium4 = New System.Windows.Forms.Label
        Me.medium3 = New System.Windows.Forms.Label
        Me.medium2 = New System.Windows.Forms.Label
        Me.medium1 = New System.Windows.Forms.Label
        Me.hard5 = New System.Windows.Forms.Label
        Me.hard4 = New System.Windows.Forms.Label
        Me.hard3 = New System.Windows.Forms.Label
        Me.hard2 = New System.Windows.Forms.Label
        Me.hard1 = New System.Windows.Forms.Label
        Me.harder5 = New System.Windows.Forms.Label
        Me.harder4 = New System.Windows.Forms.Label
        Me.harder3 = New System.Windows.Forms.Label
        Me.harder2 = New System.Windows.Forms.Label
        Me.harder1 = New System.Windows.Forms.Label
        Me.ehard5 = New System.Windows.Forms.Label
        Me.ehard4 = New System.Windows.Forms.Label
        Me.ehard3 = New System.Windows.Forms.Label
        Me.ehard2 = New System.Windows.Forms.Label
        Me.ehard1 = New System.Windows.Forms.Label
        Me.meltdown5 = New System.Windows.Forms.Label
        Me.meltdown4 = New System.Windows.Forms.Label
        Me.meltdown3 = New System.Windows.Forms.Label
        Me.meltdown2 = New System.Windows.Forms.Label
        Me.meltdown1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(451, 385)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Melt-Down"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(451, 198)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Extra-Hard"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(451, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Harder"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(53, 385)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Hard"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(39, 198)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Medium"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(87, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Easy"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(664, 648)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(190, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'easyname1
        '
        Me.easyname1.AutoSize = True
        Me.easyname1.Location = New System.Drawing.Point(153, 49)
        Me.easyname1.Name = "easyname1"
        Me.easyname1.Size = New System.Drawing.Size(30, 13)
        Me.easyname1.TabIndex = 7
        Me.easyname1.Text = "Easy"
        '
        'easyname2
        '
        Me.easyname2.AutoSize = True
        Me.easyname2.Location = New System.Drawing.Point(153, 72)
        Me.easyname2.Name = "easyname2"
        Me.easyname2.Size = New System.Drawing.Size(30, 13)
        Me.easyname2.TabIndex = 8
        Me.easyname2.Text = "Easy"
        '
        'easyname3
        '
        Me.easyname3.AutoSize = True
        Me.easyname3.Location = New System.Drawing.Point(153, 103)
        Me.easyname3.Name = "easyname3"
        Me.easyname3.Size = New System.Drawing.Size(30, 13)
        Me.easyname3.TabIndex = 9
        Me.easyname3.Text = "Easy"
        '
        'easyname4
        '
        Me.easyname4.AutoSize = True
        Me.easyname4.Location = New System.Drawing.Point(153, 135)
        Me.easyname4.Name = "easyname4"
        Me.easyname4.Size = New System.Drawing.Size(30, 13)
        Me.easyname4.TabIndex = 10
        Me.easyname4.Text = "Easy"
        '
        'easyname5
        '
        Me.easyname5.AutoSize = True
        Me.easyname5.Location = New System.Drawing.Point(153, 166)
        Me.easyname5.Name = "easyname5"
        Me.easyname5.Size = New System.Drawing.Size(30, 13)
        Me.easyname5.TabIndex = 11
        Me.easyname5.Text = "Easy"
        '
        'medium5
        '
        Me.medium5.AutoSize = True
        Me.medium5.Location = New System.Drawing.Point(153, 338)
        Me.medium5.Name = "medium5"
        Me.medium5.Size = New System.Drawing.Size(30, 13)
        Me.medium5.TabIndex = 16
        Me.medium5.Text = "Easy"
        '
        'medium4
        '
        Me.medium4.AutoSize = True
        Me.medium4.Location = New System.Drawing.Point(153, 307)
        Me.medium4.Name = "medium4"
        Me.medium4.Size = New System.Drawing.Size(30, 13)
        Me.medium4.TabIndex = 15
        Me.medium4.Text = "Easy"
        '
        'medium3
        '
        Me.medium3.AutoSize = True
        Me.medium3.Location = New System.Drawing.Point(153, 275)
        Me.medium3.Name = "medium3"
        Me.medium3.Size = New System.Drawing.Size(30, 13)
        Me.medium3.TabIndex = 14
        Me.medium3.Text = "Easy"
        '
        'medium2
        '
        Me.medium2.AutoSize = True
        Me.medium2.Location = New System.Drawing.Point(153, 250)
        Me.medium2.Name = "medium2"
        Me.medium2.Size = New System.Drawing.Size(30, 13)
        Me.medium2.TabIndex = 13
        Me.medium2.Text = "Easy"
        '
        'medium1
        '
        Me.medium1.AutoSize = True
        Me.medium1.Location = New System.Drawing.Point(153, 221)
        Me.medium1.Name = "medium1"
        Me.medium1.Size = New System.Drawing.Size(30, 13)
        Me.medium1.TabIndex = 12
        Me.medium1.Text = "Easy"
        '
        'hard5
        '
        Me.hard5.AutoSize = True
        Me.hard5.Location = New System.Drawing.Point(153, 523)
        Me.hard5.Name = "hard5"
        Me.hard5.Size = New System.Drawing.Size(30, 13)
        Me.hard5.TabIndex = 21
        Me.hard5.Text = "Easy"
        '
        'hard4
        '
        Me.hard4.AutoSize = True
        Me.hard4.Location = New System.Drawing.Point(153, 492)
        Me.hard4.Name = "hard4"
        Me.hard4.Size = New System.Drawing.Size(30, 13)
        Me.hard4.TabIndex = 20
        Me.hard4.Text = "Easy"
        '
        'hard3
        '
        Me.hard3.AutoSize = True
        Me.hard3.Location = New System.Drawing.Point(153, 460)
        Me.hard3.Name = "hard3"
        Me.hard3.Size = New System.Drawing.Size(30, 13)
        Me.hard3.TabIndex = 19
        Me.hard3.Text = "Easy"
        '
        'hard2
        '
        Me.hard2.AutoSize = True
        Me.hard2.Location = New System.Drawing.Point(153, 429)
        Me.hard2.Name = "hard2"
        Me.hard2.Size = New System.Drawing.Size(30, 13)
        Me.hard2.TabIndex = 18
        Me.hard2.Text = "Easy"
        '
        'hard1
        '
        Me.hard1.AutoSize = True
        Me.hard1.Location = New System.Drawing.Point(153, 406)
        Me.hard1.Name = "hard1"
        Me.hard1.Size = New System.Drawing.Size(30, 13)
        Me.hard1.TabIndex = 17
        Me.hard1.Text = "Easy"
        '
        'harder5
        '
        Me.harder5.AutoSize = True
        Me.harder5.Location = New System.Drawing.Point(549, 166)
        Me.harder5.Name = "harder5"
        Me.harder5.Size = New System.Drawing.Size(30, 13)
        Me.harder5.TabIndex = 26
        Me.harder5.Text = "Easy"
        '
        'harder4
        '
        Me.harder4.AutoSize = True
        Me.harder4.Location = New System.Drawing.Point(549, 135)
        Me.harder4.Name = "harder4"
        Me.harder4.Size = New System.Drawing.Size(30, 13)
        Me.harder4.TabIndex = 25
        Me.harder4.Text = "Easy"
        '
        'harder3
        '
        Me.harder3.AutoSize = True
        Me.harder3.Location = New System.Drawing.Point(549, 103)
        Me.harder3.Name = "harder3"
        Me.harder3.Size = New System.Drawing.Size(30, 13)
        Me.harder3.TabIndex = 24
        Me.harder3.Text = "Easy"
        '
        'harder2
        '
        Me.harder2.AutoSize = True
        Me.harder2.Location = New System.Drawing.Point(549, 72)
        Me.harder2.Name = "harder2"
        Me.harder2.Size = New System.Drawing.Size(30, 13)
        Me.harder2.TabIndex = 23
        Me.harder2.Text = "Easy"
        '
        'harder1
        '
        Me.harder1.AutoSize = True
        Me.harder1.Location = New System.Drawing.Point(549, 49)
        Me.harder1.Name = "harder1"
        Me.harder1.Size = New System.Drawing.Size(30, 13)
        Me.harder1.TabIndex = 22
        Me.harder1.Text = "Easy"
        '
        'ehard5
        '
        Me.ehard5.AutoSize = True
        Me.ehard5.Location = New System.Drawing.Point(549, 338)
        Me.ehard5.Name = "ehard5"
        Me.ehard5.Size = New System.Drawing.Size(30, 13)
        Me.ehard5.TabIndex = 31
        Me.ehard5.Text = "Easy"
        '
        'ehard4
        '
        Me.ehard4.AutoSize = True
        Me.ehard4.Location = New System.Drawing.Point(549, 307)
        Me.ehard4.Name = "ehard4"
        Me.ehard4.Size = New System.Drawing.Size(30, 13)
        Me.ehard4.TabIndex = 30
        Me.ehard4.Text = "Easy"
        '
        'ehard3
        '
        Me.ehard3.AutoSize = True
        Me.ehard3.Location = New System.Drawing.Point(549, 275)
        Me.ehard3.Name = "ehard3"
        Me.ehard3.Size = New System.Drawing.Size(30, 13)
        Me.ehard3.TabIndex = 29
        Me.ehard3.Text = "Easy"
        '
        'ehard2
        '
        Me.ehard2.AutoSize = True
        Me.ehard2.Location = New System.Drawing.Point(549, 244)
        Me.ehard2.Name = "ehard2"
        Me.ehard2.Size = New System.Drawing.Size(30, 13)
        Me.ehard2.TabIndex = 28
        Me.ehard2.Text = "Easy"
        '
        'ehard1
        '
        Me.ehard1.AutoSize = True
        Me.ehard1.Location = New System.Drawing.Point(549, 221)
        Me.ehard1.Name = "ehard1"
        Me.ehard1.Size = New System.Drawing.Size(30, 13)
        Me.ehard1.TabIndex = 27
        Me.ehard1.Text = "Easy"
        '
        'meltdown5
        '
        Me.meltdown5.AutoSize = True
        Me.meltdown5.Location = New System.Drawing.Point(549, 523)
        Me.meltdown5.Name = "meltdown5"
        Me.meltdown5.Size = New System.Drawing.Size(30, 13)
        Me.meltdown5.TabIndex = 37
        Me.meltdown5.Text = "Easy"
        '
        'meltdown4
        '
        Me.meltdown4.AutoSize = True
        Me.meltdown4.Location = New System.Drawing.Point(549, 492)
        Me.meltdown4.Name = "meltdown4"
        Me.meltdown4.Size = New System.Drawing.Size(30, 13)
        Me.meltdown4.TabIndex = 36
        Me.meltdown4.Text = "Easy"
        '
        'meltdown3
        '
        Me.meltdown3.AutoSize = True
        Me.meltdown3.Location = New System.Drawing.Point(549, 460)
        Me.meltdown3.Name = "meltdown3"
        Me.meltdown3.Size = New System.Drawing.Size(30, 13)
        Me.meltdown3.TabIndex = 35
        Me.meltdown3.Text = "Easy"
        '
        'meltdown2
        '
        Me.meltdown2.AutoSize = True
        Me.meltdown2.Location = New System.Drawing.Point(549, 429)
        Me.meltdown2.Name = "meltdown2"
        Me.meltdown2.Size = New System.Drawing.Size(30, 13)
        Me.meltdown2.TabIndex = 34
        Me.meltdown2.Text = "Easy"
        '
        'meltdown1
        '
        Me.meltdown1.AutoSize = True
        Me.meltdown1.Location = New System.Drawing.Point(549, 406)
        Me.meltdown1.Name = "meltdown1"
        Me.meltdown1.Size = New System.Drawing.Size(30, 13)
        Me.meltdown1.TabIndex = 33
        Me.meltdown1.Text = "Easy"
        '
        'highscores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(894, 717)
        Me.Controls.Add(Me.meltdown5)
        Me.Controls.Add(Me.meltdown4)
        Me.Controls.Add(Me.meltdown3)
        Me.Controls.Add(Me.meltdown2)
        Me.Controls.Add(Me.meltdown1)
        Me.Controls.Add(Me.ehard5)
        Me.Controls.Add(Me.ehard4)
        Me.Controls.Add(Me.ehard3)
        Me.Controls.Add(Me.ehard2)
        Me.Controls.Add(Me.ehard1)
        Me.Controls.Add(Me.harder5)
        Me.Controls.Add(Me.harder4)
        Me.Controls.Add(Me.harder3)
        Me.Controls.Add(Me.harder2)
        Me.Controls.Add(Me.harder1)
        Me.Controls.Add(Me.hard5)
        Me.Controls.Add(Me.hard4)
        Me.Controls.Add(Me.hard3)
        Me.Controls.Add(Me.hard2)
        Me.Controls.Add(Me.hard1)
        Me.Controls.Add(Me.medium5)
        Me.Controls.Add(Me.medium4)
        Me.Controls.Add(Me.medium3)
        Me.Controls.Add(Me.medium2)
        Me.Controls.Add(Me.medium1)
        Me.Controls.Add(Me.easyname5)
        Me.Controls.Add(Me.easyname4)
        Me.Controls.Add(Me.easyname3)
        Me.Controls.Add(Me.easyname2)
        Me.Controls.Add(Me.easyname1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "highscores"
        Me.Text = "High Scores"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents easyname1 As System.Windows.Forms.Label
    Friend WithEvents easyname2 As System.Windows.Forms.Label
    Friend WithEvents easyname3 As System.Windows.Forms.Label
    Friend WithEvents easyname4 As System.Windows.Forms.Label
    Friend WithEvents easyname5 As System.Windows.Forms.Label
    Friend WithEvents medium5 As System.Windows.Forms.Label
    Friend WithEvents medium4 As System.Windows.Forms.Label
    Friend WithEvents medium3 As System.Windows.Forms.Label
    Friend WithEvents medium2 As System.Windows.Forms.Label
    Friend WithEvents medium1 As System.Windows.Forms.Label
    Friend WithEvents hard5 As System.Windows.Forms.Label
    Friend WithEvents hard4 As System.Windows.Forms.Label
    Friend WithEvents hard3 As System.Windows.Forms.Label
    Friend WithEvents hard2 As System.Windows.Forms.Label
    Friend WithEvents hard1 As System.Windows.Forms.Label
    Friend WithEvents harder5 As System.Windows.Forms.Label
    Friend WithEvents harder4 As System.Windows.Forms.Label
    Friend WithEvents harder3 As System.Windows.Forms.Label
    Friend WithEvents harder2 As System.Windows.Forms.Label
    Friend WithEvents harder1 As System.Windows.Forms.Label
    Friend WithEvents ehard5 As System.Windows.Forms.Label
    Friend WithEvents ehard4 As System.Windows.Forms.Label
    Friend WithEvents ehard3 As System.Windows.Forms.Label
    Friend WithEvents ehard2 As System.Windows.Forms.Label
    Friend WithEvents ehard1 As System.Windows.Forms.Label
    Friend WithEvents meltdown5 As System.Windows.Forms.Label
    Friend WithEvents meltdown4 As System.Windows.Forms.Label
    Friend WithEvents meltdown3 As System.Windows.Forms.Label
    Friend WithEvents meltdown2 As System.Windows.Forms.Label
    Friend WithEvents meltdown1 As System.Windows.Forms.Label
End Class
