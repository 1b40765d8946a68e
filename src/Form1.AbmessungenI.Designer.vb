Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TrackBar11
        '
        Me.TrackBar11.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar11.Visible = False
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(189, 86)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(20, 16)
        Me.Label239.TabIndex = 42
        Me.Label239.Text = "ψ'"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(218, 86)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(0, 16)
        Me.Label183.TabIndex = 41
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(189, 148)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(20, 16)
        Me.Label181.TabIndex = 40
        Me.Label181.Text = "ψ'"
        Me.Label181.Visible = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label50.Location = New System.Drawing.Point(202, 161)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(20, 13)
        Me.Label50.TabIndex = 39
        Me.Label50.Text = "kor"
        Me.Label50.Visible = False
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(19, 148)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(105, 16)
        Me.Label242.TabIndex = 38
        Me.Label242.Text = "Modifikation von"
        Me.Label242.Visible = False
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label240.Location = New System.Drawing.Point(201, 49)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(13, 13)
        Me.Label240.TabIndex = 36
        Me.Label240.Text = "2"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label238.Location = New System.Drawing.Point(169, 49)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(13, 13)
        Me.Label238.TabIndex = 34
        Me.Label238.Text = "1"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(228, 148)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(0, 16)
        Me.Label184.TabIndex = 13
        Me.Label184.Visible = False
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(19, 86)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(140, 16)
        Me.Label186.TabIndex = 11
        Me.Label186.Text = "Schaufelwinkelbeiwert"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(218, 37)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(0, 16)
        Me.Label182.TabIndex = 7
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(19, 37)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(184, 16)
        Me.Label180.TabIndex = 5
        Me.Label180.Text = "Durchmesserverhältnis D    /D"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.RoyalBlue
        Me.TabPage4.Controls.Add(Me.Button10)
        Me.TabPage4.Controls.Add(Me.PictureBox8)
        Me.TabPage4.Controls.Add(Me.PictureBox7)
        Me.TabPage4.Controls.Add(Me.Abmessungen1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(890, 628)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Abmessungen I"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.AutoSize = True
        Me.Button10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(732, 53)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(151, 46)
        Me.Button10.TabIndex = 14
        Me.Button10.Text = "Berechne " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Geometriedaten"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.diskette_small
        Me.PictureBox8.Location = New System.Drawing.Point(786, 581)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 2
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.Symbol_Drucker
        Me.PictureBox7.Location = New System.Drawing.Point(786, 535)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 1
        Me.PictureBox7.TabStop = False
        '
        'Abmessungen1
        '
        Me.Abmessungen1.BackColor = System.Drawing.Color.White
        Me.Abmessungen1.Controls.Add(Me.GroupBox21)
        Me.Abmessungen1.Controls.Add(Me.GroupBox16)
        Me.Abmessungen1.Controls.Add(Me.GroupBox17)
        Me.Abmessungen1.Controls.Add(Me.GroupBox18)
        Me.Abmessungen1.Controls.Add(Me.GroupBox20)
        Me.Abmessungen1.Controls.Add(Me.GroupBox15)
        Me.Abmessungen1.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abmessungen1.Location = New System.Drawing.Point(-4, 0)
        Me.Abmessungen1.Name = "Abmessungen1"
        Me.Abmessungen1.Size = New System.Drawing.Size(730, 638)
        Me.Abmessungen1.TabIndex = 0
        Me.Abmessungen1.TabStop = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label327)
        Me.GroupBox21.Controls.Add(Me.Label304)
        Me.GroupBox21.Controls.Add(Me.Label141)
        Me.GroupBox21.Controls.Add(Me.Label136)
        Me.GroupBox21.Controls.Add(Me.Label167)
        Me.GroupBox21.Controls.Add(Me.Label137)
        Me.GroupBox21.Controls.Add(Me.Label296)
        Me.GroupBox21.Controls.Add(Me.Label295)
        Me.GroupBox21.Controls.Add(Me.TrackBar7)
        Me.GroupBox21.Controls.Add(Me.k_M)
        Me.GroupBox21.Controls.Add(Me.Label294)
        Me.GroupBox21.Controls.Add(Me.TrackBar6)
        Me.GroupBox21.Controls.Add(Me.Label172)
        Me.GroupBox21.Controls.Add(Me.Label140)
        Me.GroupBox21.Controls.Add(Me.TrackBar5)
        Me.GroupBox21.Controls.Add(Me.Label173)
        Me.GroupBox21.Controls.Add(Me.Label171)
        Me.GroupBox21.Controls.Add(Me.Beta2v)
        Me.GroupBox21.Controls.Add(Me.Label164)
        Me.GroupBox21.Controls.Add(Me.ComboBox5)
        Me.GroupBox21.Controls.Add(Me.Label139)
        Me.GroupBox21.Controls.Add(Me.Label138)
        Me.GroupBox21.Controls.Add(Me.Label135)
        Me.GroupBox21.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.Location = New System.Drawing.Point(379, 315)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(345, 286)
        Me.GroupBox21.TabIndex = 4
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Vorauslegung Druckkante"
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.BackColor = System.Drawing.Color.White
        Me.Label327.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label327.Location = New System.Drawing.Point(309, 243)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(30, 16)
        Me.Label327.TabIndex = 91
        Me.Label327.Text = "mm"
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.BackColor = System.Drawing.Color.White
        Me.Label304.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.Location = New System.Drawing.Point(178, 244)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(17, 16)
        Me.Label304.TabIndex = 89
        Me.Label304.Text = "D"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.White
        Me.Label141.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label141.Location = New System.Drawing.Point(193, 137)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(13, 13)
        Me.Label141.TabIndex = 88
        Me.Label141.Text = "2"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.White
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(176, 127)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(15, 16)
        Me.Label136.TabIndex = 87
        Me.Label136.Text = "β"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.White
        Me.Label167.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(176, 183)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(17, 16)
        Me.Label167.TabIndex = 86
        Me.Label167.Text = "ψ"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.Color.White
        Me.Label137.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Black
        Me.Label137.Location = New System.Drawing.Point(241, 243)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(0, 16)
        Me.Label137.TabIndex = 85
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.BackColor = System.Drawing.Color.White
        Me.Label296.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label296.Location = New System.Drawing.Point(192, 82)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(16, 13)
        Me.Label296.TabIndex = 84
        Me.Label296.Text = "M"
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.BackColor = System.Drawing.Color.White
        Me.Label295.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.Location = New System.Drawing.Point(178, 68)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(15, 16)
        Me.Label295.TabIndex = 83
        Me.Label295.Text = "k"
        '
        'TrackBar7
        '
        Me.TrackBar7.AutoSize = False
        Me.TrackBar7.BackColor = System.Drawing.Color.White
        Me.TrackBar7.Location = New System.Drawing.Point(203, 87)
        Me.TrackBar7.Maximum = 850
        Me.TrackBar7.Minimum = 600
        Me.TrackBar7.Name = "TrackBar7"
        Me.TrackBar7.Size = New System.Drawing.Size(125, 18)
        Me.TrackBar7.TabIndex = 82
        Me.TrackBar7.TickFrequency = 10
        Me.TrackBar7.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar7.Value = 600
        '
        'k_M
        '
        Me.k_M.AutoSize = True
        Me.k_M.BackColor = System.Drawing.Color.White
        Me.k_M.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.k_M.Location = New System.Drawing.Point(241, 68)
        Me.k_M.Name = "k_M"
        Me.k_M.Size = New System.Drawing.Size(28, 16)
        Me.k_M.TabIndex = 80
        Me.k_M.Text = "0,6"
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.BackColor = System.Drawing.Color.White
        Me.Label294.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.Location = New System.Drawing.Point(15, 68)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(135, 16)
        Me.Label294.TabIndex = 79
        Me.Label294.Text = "Minderleistungsfaktor"
        '
        'TrackBar6
        '
        Me.TrackBar6.AutoSize = False
        Me.TrackBar6.BackColor = System.Drawing.Color.White
        Me.TrackBar6.Location = New System.Drawing.Point(203, 204)
        Me.TrackBar6.Maximum = 120
        Me.TrackBar6.Minimum = 80
        Me.TrackBar6.Name = "TrackBar6"
        Me.TrackBar6.Size = New System.Drawing.Size(125, 18)
        Me.TrackBar6.TabIndex = 78
        Me.TrackBar6.TickFrequency = 100000
        Me.TrackBar6.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar6.Value = 100
        Me.TrackBar6.Visible = False
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.BackColor = System.Drawing.Color.White
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(241, 183)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(15, 16)
        Me.Label172.TabIndex = 77
        Me.Label172.Text = "1"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(367, 291)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(30, 16)
        Me.Label140.TabIndex = 76
        Me.Label140.Text = "mm"
        '
        'TrackBar5
        '
        Me.TrackBar5.AutoSize = False
        Me.TrackBar5.BackColor = System.Drawing.Color.White
        Me.TrackBar5.Location = New System.Drawing.Point(203, 146)
        Me.TrackBar5.Maximum = 40
        Me.TrackBar5.Minimum = 20
        Me.TrackBar5.Name = "TrackBar5"
        Me.TrackBar5.Size = New System.Drawing.Size(125, 18)
        Me.TrackBar5.TabIndex = 44
        Me.TrackBar5.TickFrequency = 100000
        Me.TrackBar5.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar5.Value = 20
        Me.TrackBar5.Visible = False
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.White
        Me.Label173.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label173.Location = New System.Drawing.Point(309, 121)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(14, 16)
        Me.Label173.TabIndex = 43
        Me.Label173.Text = "°"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(367, 257)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(30, 16)
        Me.Label171.TabIndex = 41
        Me.Label171.Text = "mm"
        '
        'Beta2v
        '
        Me.Beta2v.AutoSize = True
        Me.Beta2v.BackColor = System.Drawing.Color.White
        Me.Beta2v.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Beta2v.Location = New System.Drawing.Point(241, 127)
        Me.Beta2v.Name = "Beta2v"
        Me.Beta2v.Size = New System.Drawing.Size(24, 16)
        Me.Beta2v.TabIndex = 40
        Me.Beta2v.Text = "20"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.White
        Me.Label164.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label164.Location = New System.Drawing.Point(195, 251)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(13, 13)
        Me.Label164.TabIndex = 34
        Me.Label164.Text = "2"
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.Color.White
        Me.ComboBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Vorgabe: Relativströmungswinkel β2", "Vorgabe: Druckkantendurchmesser D2"})
        Me.ComboBox5.Location = New System.Drawing.Point(15, 31)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(324, 24)
        Me.ComboBox5.TabIndex = 18
        Me.ComboBox5.Text = "Bitte Orientierungswert angeben"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.BackColor = System.Drawing.Color.White
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(15, 244)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(161, 16)
        Me.Label139.TabIndex = 15
        Me.Label139.Text = "Vorauswahl Durchmesser"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.Color.White
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(15, 183)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(70, 16)
        Me.Label138.TabIndex = 14
        Me.Label138.Text = "Druckziffer"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.White
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(15, 127)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(149, 16)
        Me.Label135.TabIndex = 11
        Me.Label135.Text = "Relativströmungswinkel"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label121)
        Me.GroupBox16.Controls.Add(Me.NabenD)
        Me.GroupBox16.Controls.Add(Me.TrackBar1)
        Me.GroupBox16.Controls.Add(Me.Label153)
        Me.GroupBox16.Controls.Add(Me.Label147)
        Me.GroupBox16.Controls.Add(Me.Label124)
        Me.GroupBox16.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(7, 210)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(368, 73)
        Me.GroupBox16.TabIndex = 1
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Nabe"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(191, 26)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(17, 16)
        Me.Label121.TabIndex = 43
        Me.Label121.Text = "D"
        '
        'NabenD
        '
        Me.NabenD.AutoSize = True
        Me.NabenD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NabenD.Location = New System.Drawing.Point(250, 26)
        Me.NabenD.Name = "NabenD"
        Me.NabenD.Size = New System.Drawing.Size(0, 16)
        Me.NabenD.TabIndex = 37
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.Enabled = False
        Me.TrackBar1.Location = New System.Drawing.Point(227, 50)
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(130, 18)
        Me.TrackBar1.TabIndex = 36
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(333, 26)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(30, 16)
        Me.Label153.TabIndex = 35
        Me.Label153.Text = "mm"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label147.Location = New System.Drawing.Point(210, 31)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(14, 13)
        Me.Label147.TabIndex = 30
        Me.Label147.Text = "N"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(14, 26)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(172, 16)
        Me.Label124.TabIndex = 8
        Me.Label124.Text = "gewählt. Nabendurchmesser"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label302)
        Me.GroupBox17.Controls.Add(Me.Label301)
        Me.GroupBox17.Controls.Add(Me.Label300)
        Me.GroupBox17.Controls.Add(Me.Label299)
        Me.GroupBox17.Controls.Add(Me.SaugmundD)
        Me.GroupBox17.Controls.Add(Me.TrackBar4)
        Me.GroupBox17.Controls.Add(Me.SaugmundV)
        Me.GroupBox17.Controls.Add(Me.mSaugseitenV)
        Me.GroupBox17.Controls.Add(Me.Einlaufziffer)
        Me.GroupBox17.Controls.Add(Me.TrackBar3)
        Me.GroupBox17.Controls.Add(Me.Label163)
        Me.GroupBox17.Controls.Add(Me.Label160)
        Me.GroupBox17.Controls.Add(Me.Label157)
        Me.GroupBox17.Controls.Add(Me.Label161)
        Me.GroupBox17.Controls.Add(Me.Label158)
        Me.GroupBox17.Controls.Add(Me.Label156)
        Me.GroupBox17.Controls.Add(Me.Label155)
        Me.GroupBox17.Controls.Add(Me.Label154)
        Me.GroupBox17.Controls.Add(Me.Label129)
        Me.GroupBox17.Controls.Add(Me.Label127)
        Me.GroupBox17.Controls.Add(Me.Label126)
        Me.GroupBox17.Controls.Add(Me.Label125)
        Me.GroupBox17.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.Location = New System.Drawing.Point(7, 288)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(368, 226)
        Me.GroupBox17.TabIndex = 1
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Saugmund"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.Location = New System.Drawing.Point(191, 189)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(17, 16)
        Me.Label302.TabIndex = 47
        Me.Label302.Text = "D"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.Location = New System.Drawing.Point(190, 128)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(15, 16)
        Me.Label301.TabIndex = 46
        Me.Label301.Text = "c"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(191, 89)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(15, 16)
        Me.Label300.TabIndex = 45
        Me.Label300.Text = "c"
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.Location = New System.Drawing.Point(191, 27)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(14, 16)
        Me.Label299.TabIndex = 44
        Me.Label299.Text = "ε"
        '
        'SaugmundD
        '
        Me.SaugmundD.AutoSize = True
        Me.SaugmundD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaugmundD.Location = New System.Drawing.Point(250, 189)
        Me.SaugmundD.Name = "SaugmundD"
        Me.SaugmundD.Size = New System.Drawing.Size(0, 16)
        Me.SaugmundD.TabIndex = 43
        '
        'TrackBar4
        '
        Me.TrackBar4.AutoSize = False
        Me.TrackBar4.Location = New System.Drawing.Point(227, 159)
        Me.TrackBar4.Maximum = 1250
        Me.TrackBar4.Minimum = 1000
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.Size = New System.Drawing.Size(125, 18)
        Me.TrackBar4.TabIndex = 42
        Me.TrackBar4.TickFrequency = 100000
        Me.TrackBar4.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar4.Value = 1000
        '
        'SaugmundV
        '
        Me.SaugmundV.AutoSize = True
        Me.SaugmundV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaugmundV.Location = New System.Drawing.Point(250, 128)
        Me.SaugmundV.Name = "SaugmundV"
        Me.SaugmundV.Size = New System.Drawing.Size(0, 16)
        Me.SaugmundV.TabIndex = 41
        '
        'mSaugseitenV
        '
        Me.mSaugseitenV.AutoSize = True
        Me.mSaugseitenV.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mSaugseitenV.Location = New System.Drawing.Point(250, 89)
        Me.mSaugseitenV.Name = "mSaugseitenV"
        Me.mSaugseitenV.Size = New System.Drawing.Size(0, 16)
        Me.mSaugseitenV.TabIndex = 40
        '
        'Einlaufziffer
        '
        Me.Einlaufziffer.AutoSize = True
        Me.Einlaufziffer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Einlaufziffer.Location = New System.Drawing.Point(250, 27)
        Me.Einlaufziffer.Name = "Einlaufziffer"
        Me.Einlaufziffer.Size = New System.Drawing.Size(0, 16)
        Me.Einlaufziffer.TabIndex = 39
        '
        'TrackBar3
        '
        Me.TrackBar3.AutoSize = False
        Me.TrackBar3.Location = New System.Drawing.Point(227, 46)
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Size = New System.Drawing.Size(125, 18)
        Me.TrackBar3.TabIndex = 38
        Me.TrackBar3.TickFrequency = 100
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(328, 189)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(30, 16)
        Me.Label163.TabIndex = 37
        Me.Label163.Text = "mm"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label160.Location = New System.Drawing.Point(332, 138)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(15, 16)
        Me.Label160.TabIndex = 17
        Me.Label160.Text = "s"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label157.Location = New System.Drawing.Point(332, 102)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(15, 16)
        Me.Label157.TabIndex = 36
        Me.Label157.Text = "s"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(332, 123)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(18, 15)
        Me.Label161.TabIndex = 15
        Me.Label161.Text = "m"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(332, 87)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(18, 15)
        Me.Label158.TabIndex = 34
        Me.Label158.Text = "m"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label156.Location = New System.Drawing.Point(210, 193)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(23, 13)
        Me.Label156.TabIndex = 33
        Me.Label156.Text = "SM"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label155.Location = New System.Drawing.Point(210, 132)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(23, 13)
        Me.Label155.TabIndex = 32
        Me.Label155.Text = "SM"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label154.Location = New System.Drawing.Point(210, 99)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(22, 13)
        Me.Label154.TabIndex = 31
        Me.Label154.Text = "0m"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(13, 189)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(145, 16)
        Me.Label129.TabIndex = 14
        Me.Label129.Text = "Saugmunddurchmesser"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(14, 129)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(162, 16)
        Me.Label127.TabIndex = 12
        Me.Label127.Text = "Saugmundgeschwindigkeit"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(14, 81)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(137, 32)
        Me.Label126.TabIndex = 11
        Me.Label126.Text = "meridiane Saugseiten-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "geschwindigkeit "
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(14, 27)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(74, 16)
        Me.Label125.TabIndex = 10
        Me.Label125.Text = "Einlaufziffer"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.ComboBox3)
        Me.GroupBox18.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.Location = New System.Drawing.Point(7, 520)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(368, 81)
        Me.GroupBox18.TabIndex = 1
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Leitvorrichtung"
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.White
        Me.ComboBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"mit Leitrad (beschaufelt)", "mit Spiralgehäuse als einziger Leitvorrichtung", "mit Leitring (schaufellosem Ringraum) als Leitvorrichtung"})
        Me.ComboBox3.Location = New System.Drawing.Point(16, 35)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(336, 24)
        Me.ComboBox3.TabIndex = 0
        Me.ComboBox3.Text = "Bitte Art der Leitvorrichtung wählen"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label175)
        Me.GroupBox20.Controls.Add(Me.Label303)
        Me.GroupBox20.Controls.Add(Me.Label143)
        Me.GroupBox20.Controls.Add(Me.Label307)
        Me.GroupBox20.Controls.Add(Me.Label306)
        Me.GroupBox20.Controls.Add(Me.Label292)
        Me.GroupBox20.Controls.Add(Me.Label130)
        Me.GroupBox20.Controls.Add(Me.TrackBar10)
        Me.GroupBox20.Controls.Add(Me.TrackBar9)
        Me.GroupBox20.Controls.Add(Me.ComboBox2)
        Me.GroupBox20.Controls.Add(Me.z_La)
        Me.GroupBox20.Controls.Add(Me.ComboBox4)
        Me.GroupBox20.Controls.Add(Me.TrackBar8)
        Me.GroupBox20.Controls.Add(Me.K_sch)
        Me.GroupBox20.Controls.Add(Me.Label179)
        Me.GroupBox20.Controls.Add(Me.Label178)
        Me.GroupBox20.Controls.Add(Me.Label134)
        Me.GroupBox20.Controls.Add(Me.Label177)
        Me.GroupBox20.Controls.Add(Me.Label133)
        Me.GroupBox20.Controls.Add(Me.Label176)
        Me.GroupBox20.Controls.Add(Me.Label132)
        Me.GroupBox20.Controls.Add(Me.Label174)
        Me.GroupBox20.Controls.Add(Me.Label131)
        Me.GroupBox20.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.Location = New System.Drawing.Point(379, 22)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(345, 287)
        Me.GroupBox20.TabIndex = 1
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Schaufeln"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.White
        Me.Label175.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(178, 255)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(15, 16)
        Me.Label175.TabIndex = 108
        Me.Label175.Text = "z"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.BackColor = System.Drawing.Color.White
        Me.Label303.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.Location = New System.Drawing.Point(9, 165)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(93, 16)
        Me.Label303.TabIndex = 107
        Me.Label303.Text = "Schaufeldicke"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.White
        Me.Label143.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(178, 120)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(15, 16)
        Me.Label143.TabIndex = 106
        Me.Label143.Text = "s"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.BackColor = System.Drawing.Color.White
        Me.Label307.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.Location = New System.Drawing.Point(178, 165)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(15, 16)
        Me.Label307.TabIndex = 105
        Me.Label307.Text = "s"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.BackColor = System.Drawing.Color.White
        Me.Label306.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.Location = New System.Drawing.Point(178, 210)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(17, 16)
        Me.Label306.TabIndex = 104
        Me.Label306.Text = "K"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.BackColor = System.Drawing.Color.White
        Me.Label292.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.Location = New System.Drawing.Point(241, 122)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(15, 16)
        Me.Label292.TabIndex = 99
        Me.Label292.Text = "0"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.White
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(241, 165)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(15, 16)
        Me.Label130.TabIndex = 98
        Me.Label130.Text = "0"
        '
        'TrackBar10
        '
        Me.TrackBar10.AutoSize = False
        Me.TrackBar10.BackColor = System.Drawing.Color.White
        Me.TrackBar10.Location = New System.Drawing.Point(203, 187)
        Me.TrackBar10.Maximum = 0
        Me.TrackBar10.Name = "TrackBar10"
        Me.TrackBar10.Size = New System.Drawing.Size(125, 18)
        Me.TrackBar10.TabIndex = 97
        Me.TrackBar10.TickFrequency = 100000
        Me.TrackBar10.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar9
        '
        Me.TrackBar9.AutoSize = False
        Me.TrackBar9.BackColor = System.Drawing.Color.White
        Me.TrackBar9.Location = New System.Drawing.Point(203, 141)
        Me.TrackBar9.Maximum = 0
        Me.TrackBar9.Name = "TrackBar9"
        Me.TrackBar9.Size = New System.Drawing.Size(125, 18)
        Me.TrackBar9.TabIndex = 96
        Me.TrackBar9.TickFrequency = 100000
        Me.TrackBar9.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.White
        Me.ComboBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Grauguss, Kupferlegierungen, Sonderstahlguss", "Leichtmetallguss", "Blech"})
        Me.ComboBox2.Location = New System.Drawing.Point(6, 62)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(333, 24)
        Me.ComboBox2.TabIndex = 95
        Me.ComboBox2.Text = "Bitte Schaufelwerkstoff wählen"
        '
        'z_La
        '
        Me.z_La.AutoSize = True
        Me.z_La.BackColor = System.Drawing.Color.White
        Me.z_La.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.z_La.Location = New System.Drawing.Point(241, 255)
        Me.z_La.Name = "z_La"
        Me.z_La.Size = New System.Drawing.Size(15, 16)
        Me.z_La.TabIndex = 89
        Me.z_La.Text = "0"
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.White
        Me.ComboBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Gegossene Schaufeln", "Gefräste, gepresste, gewalzte Schaufeln, Blechausführung", "Druckguss, usw."})
        Me.ComboBox4.Location = New System.Drawing.Point(6, 27)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(333, 24)
        Me.ComboBox4.TabIndex = 8
        Me.ComboBox4.Text = "Bitte Schaufelausführung wählen"
        '
        'TrackBar8
        '
        Me.TrackBar8.AutoSize = False
        Me.TrackBar8.BackColor = System.Drawing.Color.White
        Me.TrackBar8.Location = New System.Drawing.Point(203, 228)
        Me.TrackBar8.Maximum = 80
        Me.TrackBar8.Minimum = 50
        Me.TrackBar8.Name = "TrackBar8"
        Me.TrackBar8.Size = New System.Drawing.Size(125, 18)
        Me.TrackBar8.TabIndex = 88
        Me.TrackBar8.TickFrequency = 100000
        Me.TrackBar8.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar8.Value = 50
        '
        'K_sch
        '
        Me.K_sch.AutoSize = True
        Me.K_sch.BackColor = System.Drawing.Color.White
        Me.K_sch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K_sch.Location = New System.Drawing.Point(241, 211)
        Me.K_sch.Name = "K_sch"
        Me.K_sch.Size = New System.Drawing.Size(15, 16)
        Me.K_sch.TabIndex = 44
        Me.K_sch.Text = "0"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(367, 136)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(30, 16)
        Me.Label179.TabIndex = 43
        Me.Label179.Text = "mm"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(367, 91)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(30, 16)
        Me.Label178.TabIndex = 42
        Me.Label178.Text = "mm"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.White
        Me.Label134.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label134.Location = New System.Drawing.Point(189, 259)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(19, 13)
        Me.Label134.TabIndex = 41
        Me.Label134.Text = "La"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.White
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(9, 255)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(84, 16)
        Me.Label177.TabIndex = 40
        Me.Label177.Text = "Schaufelzahl"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.White
        Me.Label133.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label133.Location = New System.Drawing.Point(217, 216)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(22, 13)
        Me.Label133.TabIndex = 39
        Me.Label133.Text = "sch"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.White
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(9, 210)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(93, 16)
        Me.Label176.TabIndex = 38
        Me.Label176.Text = "Schaufelfaktor"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.White
        Me.Label132.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label132.Location = New System.Drawing.Point(189, 171)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(13, 13)
        Me.Label132.TabIndex = 37
        Me.Label132.Text = "2"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.White
        Me.Label174.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label174.Location = New System.Drawing.Point(189, 130)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(13, 13)
        Me.Label174.TabIndex = 35
        Me.Label174.Text = "1"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.White
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(9, 120)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(93, 16)
        Me.Label131.TabIndex = 10
        Me.Label131.Text = "Schaufeldicke"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label97)
        Me.GroupBox15.Controls.Add(Me.Label87)
        Me.GroupBox15.Controls.Add(Me.Label86)
        Me.GroupBox15.Controls.Add(Me.WellenDmin)
        Me.GroupBox15.Controls.Add(Me.TrackBar2)
        Me.GroupBox15.Controls.Add(Me.Label152)
        Me.GroupBox15.Controls.Add(Me.Label151)
        Me.GroupBox15.Controls.Add(Me.Label148)
        Me.GroupBox15.Controls.Add(Me.Label149)
        Me.GroupBox15.Controls.Add(Me.Label146)
        Me.GroupBox15.Controls.Add(Me.Label145)
        Me.GroupBox15.Controls.Add(Me.Label142)
        Me.GroupBox15.Controls.Add(Me.Label144)
        Me.GroupBox15.Controls.Add(Me.Label122)
        Me.GroupBox15.Controls.Add(Me.Label120)
        Me.GroupBox15.Controls.Add(Me.Label119)
        Me.GroupBox15.Controls.Add(Me.WellenD)
        Me.GroupBox15.Controls.Add(Me.zulTorsion)
        Me.GroupBox15.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(7, 22)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(368, 181)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Welle"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.White
        Me.Label97.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(191, 149)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(17, 16)
        Me.Label97.TabIndex = 42
        Me.Label97.Text = "D"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.White
        Me.Label87.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(191, 121)
        Me.Label87.Name = "Label87"
    End Sub

End Class
