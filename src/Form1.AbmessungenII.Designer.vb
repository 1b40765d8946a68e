Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'Label325
        '
        Me.Label325.Location = New System.Drawing.Point(181, 115)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(17, 16)
        Me.Label325.TabIndex = 95
        Me.Label325.Text = "Y"
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.Location = New System.Drawing.Point(181, 38)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(15, 16)
        Me.Label324.TabIndex = 94
        Me.Label324.Text = "k"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(230, 79)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(0, 16)
        Me.Label241.TabIndex = 64
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label260.Location = New System.Drawing.Point(195, 119)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(29, 13)
        Me.Label260.TabIndex = 63
        Me.Label260.Text = "sch∞"
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label259.Location = New System.Drawing.Point(195, 42)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(16, 13)
        Me.Label259.TabIndex = 62
        Me.Label259.Text = "M"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label235.Location = New System.Drawing.Point(302, 121)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(20, 16)
        Me.Label235.TabIndex = 26
        Me.Label235.Text = "s²"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(302, 105)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(23, 16)
        Me.Label236.TabIndex = 24
        Me.Label236.Text = "m²"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(6, 115)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(153, 16)
        Me.Label206.TabIndex = 23
        Me.Label206.Text = "spez. theoretische Arbeit"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(6, 79)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(140, 16)
        Me.Label205.TabIndex = 21
        Me.Label205.Text = "Arbeitsminderungszahl"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(6, 38)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(118, 16)
        Me.Label204.TabIndex = 19
        Me.Label204.Text = "Minderarbeitsfaktor"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Label321)
        Me.GroupBox23.Controls.Add(Me.Label319)
        Me.GroupBox23.Controls.Add(Me.Label313)
        Me.GroupBox23.Controls.Add(Me.Label312)
        Me.GroupBox23.Controls.Add(Me.Label311)
        Me.GroupBox23.Controls.Add(Me.Label310)
        Me.GroupBox23.Controls.Add(Me.Label308)
        Me.GroupBox23.Controls.Add(Me.Label249)
        Me.GroupBox23.Controls.Add(Me.Label248)
        Me.GroupBox23.Controls.Add(Me.Label247)
        Me.GroupBox23.Controls.Add(Me.Label246)
        Me.GroupBox23.Controls.Add(Me.Label245)
        Me.GroupBox23.Controls.Add(Me.Label244)
        Me.GroupBox23.Controls.Add(Me.Label243)
        Me.GroupBox23.Controls.Add(Me.Label185)
        Me.GroupBox23.Controls.Add(Me.Label218)
        Me.GroupBox23.Controls.Add(Me.Label217)
        Me.GroupBox23.Controls.Add(Me.Label216)
        Me.GroupBox23.Controls.Add(Me.Label213)
        Me.GroupBox23.Controls.Add(Me.Label214)
        Me.GroupBox23.Controls.Add(Me.Label210)
        Me.GroupBox23.Controls.Add(Me.Label211)
        Me.GroupBox23.Controls.Add(Me.Label198)
        Me.GroupBox23.Controls.Add(Me.Label208)
        Me.GroupBox23.Controls.Add(Me.Label194)
        Me.GroupBox23.Controls.Add(Me.tau1)
        Me.GroupBox23.Controls.Add(Me.Label193)
        Me.GroupBox23.Controls.Add(Me.Label192)
        Me.GroupBox23.Controls.Add(Me.Label191)
        Me.GroupBox23.Controls.Add(Me.Label190)
        Me.GroupBox23.Controls.Add(Me.Label187)
        Me.GroupBox23.Controls.Add(Me.Label189)
        Me.GroupBox23.Controls.Add(Me.Label188)
        Me.GroupBox23.Controls.Add(Me.beta1)
        Me.GroupBox23.Controls.Add(Me.rV1)
        Me.GroupBox23.Controls.Add(Me.aV1)
        Me.GroupBox23.Controls.Add(Me.uV1)
        Me.GroupBox23.Controls.Add(Me.Breite1)
        Me.GroupBox23.Controls.Add(Me.Durchmesser1)
        Me.GroupBox23.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(338, 353)
        Me.GroupBox23.TabIndex = 1
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Saugkante"
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.BackColor = System.Drawing.Color.White
        Me.Label321.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.Location = New System.Drawing.Point(184, 315)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(15, 16)
        Me.Label321.TabIndex = 87
        Me.Label321.Text = "τ"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.BackColor = System.Drawing.Color.White
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(183, 278)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(15, 16)
        Me.Label319.TabIndex = 86
        Me.Label319.Text = "β"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.BackColor = System.Drawing.Color.White
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(184, 71)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(16, 16)
        Me.Label313.TabIndex = 85
        Me.Label313.Text = "b"
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.BackColor = System.Drawing.Color.White
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(183, 113)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(15, 16)
        Me.Label312.TabIndex = 84
        Me.Label312.Text = "u"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.BackColor = System.Drawing.Color.White
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(183, 157)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(15, 16)
        Me.Label311.TabIndex = 83
        Me.Label311.Text = "c"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.BackColor = System.Drawing.Color.White
        Me.Label310.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.Location = New System.Drawing.Point(183, 189)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(17, 16)
        Me.Label310.TabIndex = 82
        Me.Label310.Text = "w"
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.BackColor = System.Drawing.Color.White
        Me.Label308.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.Location = New System.Drawing.Point(184, 35)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(18, 16)
        Me.Label308.TabIndex = 81
        Me.Label308.Text = "D"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.BackColor = System.Drawing.Color.White
        Me.Label249.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label249.ForeColor = System.Drawing.Color.Gray
        Me.Label249.Location = New System.Drawing.Point(163, 253)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(13, 13)
        Me.Label249.TabIndex = 48
        Me.Label249.Text = "1"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.BackColor = System.Drawing.Color.White
        Me.Label248.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label248.Location = New System.Drawing.Point(201, 319)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(13, 13)
        Me.Label248.TabIndex = 47
        Me.Label248.Text = "1"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.BackColor = System.Drawing.Color.White
        Me.Label247.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label247.Location = New System.Drawing.Point(201, 199)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(13, 13)
        Me.Label247.TabIndex = 46
        Me.Label247.Text = "1"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.BackColor = System.Drawing.Color.White
        Me.Label246.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label246.Location = New System.Drawing.Point(201, 283)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(13, 13)
        Me.Label246.TabIndex = 45
        Me.Label246.Text = "1"
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.BackColor = System.Drawing.Color.White
        Me.Label245.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label245.Location = New System.Drawing.Point(201, 163)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(13, 13)
        Me.Label245.TabIndex = 44
        Me.Label245.Text = "1"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.BackColor = System.Drawing.Color.White
        Me.Label244.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label244.Location = New System.Drawing.Point(201, 122)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(13, 13)
        Me.Label244.TabIndex = 43
        Me.Label244.Text = "1"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.BackColor = System.Drawing.Color.White
        Me.Label243.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label243.Location = New System.Drawing.Point(201, 77)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(13, 13)
        Me.Label243.TabIndex = 42
        Me.Label243.Text = "1"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.Color.White
        Me.Label185.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label185.Location = New System.Drawing.Point(201, 41)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(13, 13)
        Me.Label185.TabIndex = 41
        Me.Label185.Text = "1"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.BackColor = System.Drawing.Color.White
        Me.Label218.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label218.Location = New System.Drawing.Point(303, 273)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(14, 16)
        Me.Label218.TabIndex = 40
        Me.Label218.Text = "°"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.BackColor = System.Drawing.Color.White
        Me.Label217.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label217.Location = New System.Drawing.Point(302, 35)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(30, 16)
        Me.Label217.TabIndex = 39
        Me.Label217.Text = "mm"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.BackColor = System.Drawing.Color.White
        Me.Label216.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label216.Location = New System.Drawing.Point(303, 71)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(30, 16)
        Me.Label216.TabIndex = 38
        Me.Label216.Text = "mm"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.BackColor = System.Drawing.Color.White
        Me.Label213.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label213.Location = New System.Drawing.Point(305, 203)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(15, 16)
        Me.Label213.TabIndex = 26
        Me.Label213.Text = "s"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.BackColor = System.Drawing.Color.White
        Me.Label214.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(305, 187)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(19, 16)
        Me.Label214.TabIndex = 24
        Me.Label214.Text = "m"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.BackColor = System.Drawing.Color.White
        Me.Label210.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label210.Location = New System.Drawing.Point(305, 166)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(15, 16)
        Me.Label210.TabIndex = 23
        Me.Label210.Text = "s"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.BackColor = System.Drawing.Color.White
        Me.Label211.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(305, 150)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(19, 16)
        Me.Label211.TabIndex = 21
        Me.Label211.Text = "m"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.Color.White
        Me.Label198.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label198.Location = New System.Drawing.Point(305, 125)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(15, 16)
        Me.Label198.TabIndex = 20
        Me.Label198.Text = "s"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.BackColor = System.Drawing.Color.White
        Me.Label208.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(305, 109)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(19, 16)
        Me.Label208.TabIndex = 18
        Me.Label208.Text = "m"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.BackColor = System.Drawing.Color.White
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Gray
        Me.Label194.Location = New System.Drawing.Point(19, 241)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(188, 16)
        Me.Label194.TabIndex = 15
        Me.Label194.Text = "Drallfreie Zuströmung: α    = 90°"
        '
        'tau1
        '
        Me.tau1.BackColor = System.Drawing.Color.White
        Me.tau1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tau1.Location = New System.Drawing.Point(222, 310)
        Me.tau1.Name = "tau1"
        Me.tau1.Size = New System.Drawing.Size(75, 22)
        Me.tau1.TabIndex = 14
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.BackColor = System.Drawing.Color.White
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(20, 277)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(149, 16)
        Me.Label193.TabIndex = 13
        Me.Label193.Text = "Relativströmungswinkel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.BackColor = System.Drawing.Color.White
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(19, 193)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(146, 16)
        Me.Label192.TabIndex = 12
        Me.Label192.Text = "Relativgeschwindigkeit"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.Color.White
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(19, 157)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(149, 16)
        Me.Label191.TabIndex = 11
        Me.Label191.Text = "Absolutgeschwindigkeit"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.BackColor = System.Drawing.Color.White
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(19, 116)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(158, 16)
        Me.Label190.TabIndex = 10
        Me.Label190.Text = "Umfangsgeschwindigkeit"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.Color.White
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(20, 313)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(164, 16)
        Me.Label187.TabIndex = 7
        Me.Label187.Text = "Schaufelverengungsfaktor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.Color.White
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(20, 73)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(87, 16)
        Me.Label189.TabIndex = 9
        Me.Label189.Text = "Laufradbreite"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.BackColor = System.Drawing.Color.White
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(19, 35)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(158, 16)
        Me.Label188.TabIndex = 8
        Me.Label188.Text = "Saugkantendurchmesser"
        '
        'beta1
        '
        Me.beta1.BackColor = System.Drawing.Color.White
        Me.beta1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beta1.Location = New System.Drawing.Point(222, 274)
        Me.beta1.Name = "beta1"
        Me.beta1.Size = New System.Drawing.Size(75, 22)
        Me.beta1.TabIndex = 6
        '
        'rV1
        '
        Me.rV1.BackColor = System.Drawing.Color.White
        Me.rV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rV1.Location = New System.Drawing.Point(221, 189)
        Me.rV1.Name = "rV1"
        Me.rV1.Size = New System.Drawing.Size(75, 22)
        Me.rV1.TabIndex = 5
        '
        'aV1
        '
        Me.aV1.BackColor = System.Drawing.Color.White
        Me.aV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aV1.Location = New System.Drawing.Point(221, 154)
        Me.aV1.Name = "aV1"
        Me.aV1.Size = New System.Drawing.Size(75, 22)
        Me.aV1.TabIndex = 4
        '
        'uV1
        '
        Me.uV1.BackColor = System.Drawing.Color.White
        Me.uV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uV1.Location = New System.Drawing.Point(221, 113)
        Me.uV1.Name = "uV1"
        Me.uV1.Size = New System.Drawing.Size(75, 22)
        Me.uV1.TabIndex = 3
        '
        'Breite1
        '
        Me.Breite1.BackColor = System.Drawing.Color.White
        Me.Breite1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Breite1.Location = New System.Drawing.Point(222, 68)
        Me.Breite1.Name = "Breite1"
        Me.Breite1.Size = New System.Drawing.Size(75, 22)
        Me.Breite1.TabIndex = 2
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label207)
        Me.GroupBox24.Controls.Add(Me.Label197)
        Me.GroupBox24.Controls.Add(Me.Label199)
        Me.GroupBox24.Controls.Add(Me.Label200)
        Me.GroupBox24.Controls.Add(Me.Label323)
        Me.GroupBox24.Controls.Add(Me.Label322)
        Me.GroupBox24.Controls.Add(Me.Label320)
        Me.GroupBox24.Controls.Add(Me.Label318)
        Me.GroupBox24.Controls.Add(Me.Label316)
        Me.GroupBox24.Controls.Add(Me.Label317)
        Me.GroupBox24.Controls.Add(Me.Label315)
        Me.GroupBox24.Controls.Add(Me.Label314)
        Me.GroupBox24.Controls.Add(Me.Label309)
        Me.GroupBox24.Controls.Add(Me.Durchmesser2)
        Me.GroupBox24.Controls.Add(Me.Label258)
        Me.GroupBox24.Controls.Add(Me.Label257)
        Me.GroupBox24.Controls.Add(Me.Label256)
        Me.GroupBox24.Controls.Add(Me.Label255)
        Me.GroupBox24.Controls.Add(Me.Label254)
        Me.GroupBox24.Controls.Add(Me.Label253)
        Me.GroupBox24.Controls.Add(Me.Label252)
        Me.GroupBox24.Controls.Add(Me.Label251)
        Me.GroupBox24.Controls.Add(Me.Label250)
        Me.GroupBox24.Controls.Add(Me.Label232)
        Me.GroupBox24.Controls.Add(Me.Label233)
        Me.GroupBox24.Controls.Add(Me.Label229)
        Me.GroupBox24.Controls.Add(Me.Label230)
        Me.GroupBox24.Controls.Add(Me.Label226)
        Me.GroupBox24.Controls.Add(Me.Label227)
        Me.GroupBox24.Controls.Add(Me.Label223)
        Me.GroupBox24.Controls.Add(Me.Label224)
        Me.GroupBox24.Controls.Add(Me.Label222)
        Me.GroupBox24.Controls.Add(Me.Label221)
        Me.GroupBox24.Controls.Add(Me.Label220)
        Me.GroupBox24.Controls.Add(Me.Label219)
        Me.GroupBox24.Controls.Add(Me.Label203)
        Me.GroupBox24.Controls.Add(Me.Label202)
        Me.GroupBox24.Controls.Add(Me.Label201)
        Me.GroupBox24.Controls.Add(Me.Label196)
        Me.GroupBox24.Controls.Add(Me.Label195)
        Me.GroupBox24.Controls.Add(Me.tau2)
        Me.GroupBox24.Controls.Add(Me.alpha2)
        Me.GroupBox24.Controls.Add(Me.beta2)
        Me.GroupBox24.Controls.Add(Me.rV2)
        Me.GroupBox24.Controls.Add(Me.TextBox68)
        Me.GroupBox24.Controls.Add(Me.aV2)
        Me.GroupBox24.Controls.Add(Me.uV2)
        Me.GroupBox24.Controls.Add(Me.Breite2)
        Me.GroupBox24.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox24.Location = New System.Drawing.Point(352, 32)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(346, 353)
        Me.GroupBox24.TabIndex = 1
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Druckkante"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.BackColor = System.Drawing.Color.White
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(9, 171)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(149, 16)
        Me.Label207.TabIndex = 93
        Me.Label207.Text = "Absolutgeschwindigkeit"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.BackColor = System.Drawing.Color.White
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(9, 206)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(146, 16)
        Me.Label197.TabIndex = 92
        Me.Label197.Text = "Relativgeschwindigkeit"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.BackColor = System.Drawing.Color.White
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(9, 141)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(149, 16)
        Me.Label199.TabIndex = 91
        Me.Label199.Text = "Absolutgeschwindigkeit"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.BackColor = System.Drawing.Color.White
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(9, 100)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(158, 16)
        Me.Label200.TabIndex = 90
        Me.Label200.Text = "Umfangsgeschwindigkeit"
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.BackColor = System.Drawing.Color.White
        Me.Label323.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.Location = New System.Drawing.Point(179, 283)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(15, 16)
        Me.Label323.TabIndex = 89
        Me.Label323.Text = "α"
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.BackColor = System.Drawing.Color.White
        Me.Label322.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.Location = New System.Drawing.Point(179, 320)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(15, 16)
        Me.Label322.TabIndex = 88
        Me.Label322.Text = "τ"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.BackColor = System.Drawing.Color.White
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(179, 241)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(15, 16)
        Me.Label320.TabIndex = 87
        Me.Label320.Text = "β"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.BackColor = System.Drawing.Color.White
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(179, 206)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(17, 16)
        Me.Label318.TabIndex = 86
        Me.Label318.Text = "w"
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.BackColor = System.Drawing.Color.White
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(179, 135)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(15, 16)
        Me.Label316.TabIndex = 86
        Me.Label316.Text = "c"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.BackColor = System.Drawing.Color.White
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(179, 171)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(15, 16)
        Me.Label317.TabIndex = 87
        Me.Label317.Text = "c"
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.BackColor = System.Drawing.Color.White
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(179, 100)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(15, 16)
        Me.Label315.TabIndex = 86
        Me.Label315.Text = "u"
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.BackColor = System.Drawing.Color.White
        Me.Label314.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.Location = New System.Drawing.Point(176, 67)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(16, 16)
        Me.Label314.TabIndex = 86
        Me.Label314.Text = "b"
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.BackColor = System.Drawing.Color.White
        Me.Label309.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.Location = New System.Drawing.Point(174, 30)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(18, 16)
        Me.Label309.TabIndex = 82
        Me.Label309.Text = "D"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.BackColor = System.Drawing.Color.White
        Me.Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(193, 292)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(13, 13)
        Me.Label258.TabIndex = 62
        Me.Label258.Text = "2"
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.BackColor = System.Drawing.Color.White
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(192, 326)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(13, 13)
        Me.Label257.TabIndex = 61
        Me.Label257.Text = "2"
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.BackColor = System.Drawing.Color.White
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(192, 251)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(13, 13)
        Me.Label256.TabIndex = 60
        Me.Label256.Text = "2"
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.BackColor = System.Drawing.Color.White
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(192, 213)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(13, 13)
        Me.Label255.TabIndex = 59
        Me.Label255.Text = "2"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.BackColor = System.Drawing.Color.White
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(192, 177)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(21, 13)
        Me.Label254.TabIndex = 58
        Me.Label254.Text = "2m"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.BackColor = System.Drawing.Color.White
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(192, 141)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(13, 13)
        Me.Label253.TabIndex = 57
        Me.Label253.Text = "2"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.BackColor = System.Drawing.Color.White
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(192, 109)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(13, 13)
        Me.Label252.TabIndex = 56
        Me.Label252.Text = "2"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.BackColor = System.Drawing.Color.White
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(192, 73)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(13, 13)
        Me.Label251.TabIndex = 55
        Me.Label251.Text = "2"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.BackColor = System.Drawing.Color.White
        Me.Label250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(192, 42)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(13, 13)
        Me.Label250.TabIndex = 54
        Me.Label250.Text = "2"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.BackColor = System.Drawing.Color.White
        Me.Label232.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label232.Location = New System.Drawing.Point(315, 215)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(15, 16)
        Me.Label232.TabIndex = 53
        Me.Label232.Text = "s"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.BackColor = System.Drawing.Color.White
        Me.Label233.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(315, 200)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(19, 16)
        Me.Label233.TabIndex = 51
        Me.Label233.Text = "m"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.BackColor = System.Drawing.Color.White
        Me.Label229.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label229.Location = New System.Drawing.Point(315, 178)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(15, 16)
        Me.Label229.TabIndex = 50
        Me.Label229.Text = "s"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.BackColor = System.Drawing.Color.White
        Me.Label230.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(315, 162)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(19, 16)
        Me.Label230.TabIndex = 48
        Me.Label230.Text = "m"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.BackColor = System.Drawing.Color.White
        Me.Label226.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label226.Location = New System.Drawing.Point(315, 142)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(15, 16)
        Me.Label226.TabIndex = 47
        Me.Label226.Text = "s"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.BackColor = System.Drawing.Color.White
        Me.Label227.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(315, 126)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(19, 16)
        Me.Label227.TabIndex = 45
        Me.Label227.Text = "m"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.BackColor = System.Drawing.Color.White
        Me.Label223.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label223.Location = New System.Drawing.Point(315, 106)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(15, 16)
        Me.Label223.TabIndex = 44
        Me.Label223.Text = "s"
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.BackColor = System.Drawing.Color.White
        Me.Label224.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(315, 92)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(19, 16)
        Me.Label224.TabIndex = 42
        Me.Label224.Text = "m"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.BackColor = System.Drawing.Color.White
        Me.Label222.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label222.Location = New System.Drawing.Point(312, 281)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(14, 16)
        Me.Label222.TabIndex = 41
        Me.Label222.Text = "°"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.BackColor = System.Drawing.Color.White
        Me.Label221.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label221.Location = New System.Drawing.Point(312, 240)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(14, 16)
        Me.Label221.TabIndex = 40
        Me.Label221.Text = "°"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.BackColor = System.Drawing.Color.White
        Me.Label220.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label220.Location = New System.Drawing.Point(312, 65)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(30, 16)
        Me.Label220.TabIndex = 39
        Me.Label220.Text = "mm"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.BackColor = System.Drawing.Color.White
        Me.Label219.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label219.Location = New System.Drawing.Point(312, 30)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(30, 16)
        Me.Label219.TabIndex = 38
        Me.Label219.Text = "mm"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.BackColor = System.Drawing.Color.White
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(6, 320)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(164, 16)
        Me.Label203.TabIndex = 17
        Me.Label203.Text = "Schaufelverengungsfaktor"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.BackColor = System.Drawing.Color.White
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(6, 283)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(152, 16)
        Me.Label202.TabIndex = 16
        Me.Label202.Text = "Absolutströmungswinkel"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.BackColor = System.Drawing.Color.White
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(6, 242)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(149, 16)
        Me.Label201.TabIndex = 15
        Me.Label201.Text = "Relativströmungswinkel"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.BackColor = System.Drawing.Color.White
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(6, 67)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(87, 16)
        Me.Label196.TabIndex = 10
        Me.Label196.Text = "Laufradbreite"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.Color.White
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(6, 32)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(161, 16)
        Me.Label195.TabIndex = 9
        Me.Label195.Text = "Druckkantendurchmesser"
        '
        'tau2
        '
        Me.tau2.BackColor = System.Drawing.Color.White
        Me.tau2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tau2.Location = New System.Drawing.Point(231, 317)
        Me.tau2.Name = "tau2"
        Me.tau2.Size = New System.Drawing.Size(75, 22)
        Me.tau2.TabIndex = 8
        '
        'alpha2
        '
        Me.alpha2.BackColor = System.Drawing.Color.White
        Me.alpha2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alpha2.Location = New System.Drawing.Point(231, 280)
        Me.alpha2.Name = "alpha2"
        Me.alpha2.Size = New System.Drawing.Size(75, 22)
        Me.alpha2.TabIndex = 7
        '
        'beta2
        '
        Me.beta2.BackColor = System.Drawing.Color.White
        Me.beta2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beta2.Location = New System.Drawing.Point(231, 242)
        Me.beta2.Name = "beta2"
        Me.beta2.Size = New System.Drawing.Size(75, 22)
        Me.beta2.TabIndex = 6
        '
        'rV2
        '
        Me.rV2.BackColor = System.Drawing.Color.White
        Me.rV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rV2.Location = New System.Drawing.Point(231, 204)
        Me.rV2.Name = "rV2"
        Me.rV2.Size = New System.Drawing.Size(75, 22)
        Me.rV2.TabIndex = 5
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.White
        Me.TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(231, 168)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(75, 22)
        Me.TextBox68.TabIndex = 4
        '
        'aV2
        '
        Me.aV2.BackColor = System.Drawing.Color.White
        Me.aV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aV2.Location = New System.Drawing.Point(231, 132)
        Me.aV2.Name = "aV2"
        Me.aV2.Size = New System.Drawing.Size(75, 22)
        Me.aV2.TabIndex = 3
        '
        'uV2
        '
        Me.uV2.BackColor = System.Drawing.Color.White
        Me.uV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uV2.Location = New System.Drawing.Point(231, 97)
        Me.uV2.Name = "uV2"
        Me.uV2.Size = New System.Drawing.Size(75, 22)
        Me.uV2.TabIndex = 2
        '
        'Breite2
        '
        Me.Breite2.BackColor = System.Drawing.Color.White
        Me.Breite2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Breite2.Location = New System.Drawing.Point(231, 64)
        Me.Breite2.Name = "Breite2"
        Me.Breite2.Size = New System.Drawing.Size(75, 22)
        Me.Breite2.TabIndex = 1
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.TrackBar12)
        Me.GroupBox22.Controls.Add(Me.TrackBar11)
        Me.GroupBox22.Controls.Add(Me.Label239)
        Me.GroupBox22.Controls.Add(Me.Label183)
        Me.GroupBox22.Controls.Add(Me.Label181)
        Me.GroupBox22.Controls.Add(Me.Label50)
        Me.GroupBox22.Controls.Add(Me.Label242)
        Me.GroupBox22.Controls.Add(Me.Label240)
        Me.GroupBox22.Controls.Add(Me.Label238)
        Me.GroupBox22.Controls.Add(Me.Label184)
        Me.GroupBox22.Controls.Add(Me.Label186)
        Me.GroupBox22.Controls.Add(Me.Label182)
        Me.GroupBox22.Controls.Add(Me.Label180)
        Me.GroupBox22.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.Location = New System.Drawing.Point(8, 391)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(338, 208)
        Me.GroupBox22.TabIndex = 0
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Schaufelwinkelbeiwert"
        '
        'TrackBar12
        '
        Me.TrackBar12.AutoSize = False
        Me.TrackBar12.Location = New System.Drawing.Point(192, 182)
        Me.TrackBar12.Maximum = 2000
        Me.TrackBar12.Minimum = 1600
        Me.TrackBar12.Name = "TrackBar12"
        Me.TrackBar12.Size = New System.Drawing.Size(137, 18)
        Me.TrackBar12.TabIndex = 80
        Me.TrackBar12.TickFrequency = 100000
        Me.TrackBar12.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar12.Value = 1600
        Me.TrackBar12.Visible = False
        '
        'TrackBar11
        '
        Me.TrackBar11.AutoSize = False
        Me.TrackBar11.Location = New System.Drawing.Point(192, 107)
        Me.TrackBar11.Maximum = 0
        Me.TrackBar11.Name = "TrackBar11"
        Me.TrackBar11.Size = New System.Drawing.Size(133, 18)
        Me.TrackBar11.TabIndex = 79
        Me.TrackBar11.TickFrequency = 100000
    End Sub

End Class
