Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(26, 36)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 16)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Saughöhe"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(27, 68)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(145, 16)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Saugleitungswiderstand"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label17.Location = New System.Drawing.Point(212, 39)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 14)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "s"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.Label279)
        Me.GroupBox6.Controls.Add(Me.Label278)
        Me.GroupBox6.Controls.Add(Me.Label272)
        Me.GroupBox6.Controls.Add(Me.Labelwasserdruck)
        Me.GroupBox6.Controls.Add(Me.Label261)
        Me.GroupBox6.Controls.Add(Me.Labelwasserdichte)
        Me.GroupBox6.Controls.Add(Me.combowassertemp)
        Me.GroupBox6.Controls.Add(Me.Label81)
        Me.GroupBox6.Controls.Add(Me.Label82)
        Me.GroupBox6.Controls.Add(Me.Label83)
        Me.GroupBox6.Controls.Add(Me.Label80)
        Me.GroupBox6.Controls.Add(Me.ComboBox1)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.Controls.Add(Me.DruckDa)
        Me.GroupBox6.Controls.Add(Me.TextboxWasserdichte)
        Me.GroupBox6.Controls.Add(Me.texttemp)
        Me.GroupBox6.Controls.Add(Me.Label37)
        Me.GroupBox6.Controls.Add(Me.Label36)
        Me.GroupBox6.Controls.Add(Me.Label35)
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(363, 27)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(363, 173)
        Me.GroupBox6.TabIndex = 21
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Medium"
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.BackColor = System.Drawing.Color.White
        Me.Label279.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(199, 146)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(15, 16)
        Me.Label279.TabIndex = 26
        Me.Label279.Text = "p"
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.BackColor = System.Drawing.Color.White
        Me.Label278.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.Location = New System.Drawing.Point(199, 64)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(15, 16)
        Me.Label278.TabIndex = 25
        Me.Label278.Text = "θ"
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.BackColor = System.Drawing.Color.White
        Me.Label272.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.Location = New System.Drawing.Point(199, 103)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(15, 16)
        Me.Label272.TabIndex = 24
        Me.Label272.Text = "ρ"
        '
        'Labelwasserdruck
        '
        Me.Labelwasserdruck.AutoSize = True
        Me.Labelwasserdruck.BackColor = System.Drawing.Color.White
        Me.Labelwasserdruck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelwasserdruck.Location = New System.Drawing.Point(247, 149)
        Me.Labelwasserdruck.Name = "Labelwasserdruck"
        Me.Labelwasserdruck.Size = New System.Drawing.Size(0, 16)
        Me.Labelwasserdruck.TabIndex = 23
        Me.Labelwasserdruck.Visible = False
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.BackColor = System.Drawing.Color.White
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(250, 149)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(0, 16)
        Me.Label261.TabIndex = 22
        '
        'Labelwasserdichte
        '
        Me.Labelwasserdichte.AutoSize = True
        Me.Labelwasserdichte.BackColor = System.Drawing.Color.White
        Me.Labelwasserdichte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelwasserdichte.Location = New System.Drawing.Point(247, 107)
        Me.Labelwasserdichte.Name = "Labelwasserdichte"
        Me.Labelwasserdichte.Size = New System.Drawing.Size(0, 16)
        Me.Labelwasserdichte.TabIndex = 21
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.White
        Me.Label81.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(330, 147)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(26, 16)
        Me.Label81.TabIndex = 19
        Me.Label81.Text = "bar"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.White
        Me.Label82.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(330, 119)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(22, 15)
        Me.Label82.TabIndex = 18
        Me.Label82.Text = "m³"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.White
        Me.Label83.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(330, 104)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(20, 15)
        Me.Label83.TabIndex = 16
        Me.Label83.Text = "kg"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.White
        Me.Label80.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(330, 67)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(22, 16)
        Me.Label80.TabIndex = 14
        Me.Label80.Text = "°C"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.Label38.Location = New System.Drawing.Point(215, 154)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(15, 10)
        Me.Label38.TabIndex = 11
        Me.Label38.Text = "Da"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(21, 146)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(77, 16)
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "Dampfdruck"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(21, 107)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(45, 16)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "Dichte"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(21, 69)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(73, 16)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "Temperatur"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(22, 34)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(54, 16)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "Medium"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.Label128)
        Me.GroupBox7.Controls.Add(Me.Label45)
        Me.GroupBox7.Controls.Add(Me.DruckUW)
        Me.GroupBox7.Controls.Add(Me.Label276)
        Me.GroupBox7.Controls.Add(Me.Label277)
        Me.GroupBox7.Controls.Add(Me.RadioButton13)
        Me.GroupBox7.Controls.Add(Me.Label46)
        Me.GroupBox7.Controls.Add(Me.RadioButton14)
        Me.GroupBox7.Controls.Add(Me.HoeheNN)
        Me.GroupBox7.Controls.Add(Me.Label274)
        Me.GroupBox7.Controls.Add(Me.Label275)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.Label43)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.GeschwUW)
        Me.GroupBox7.Controls.Add(Me.Label42)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(5, 443)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(355, 143)
        Me.GroupBox7.TabIndex = 22
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Unterwasser"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.White
        Me.Label128.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(196, 44)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(15, 16)
        Me.Label128.TabIndex = 36
        Me.Label128.Text = "c"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(319, 112)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(26, 16)
        Me.Label45.TabIndex = 35
        Me.Label45.Text = "bar"
        '
        'DruckUW
        '
        Me.DruckUW.BackColor = System.Drawing.Color.White
        Me.DruckUW.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DruckUW.ForeColor = System.Drawing.Color.Black
        Me.DruckUW.Location = New System.Drawing.Point(243, 108)
        Me.DruckUW.Name = "DruckUW"
        Me.DruckUW.Size = New System.Drawing.Size(75, 22)
        Me.DruckUW.TabIndex = 34
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.BackColor = System.Drawing.Color.White
        Me.Label276.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(212, 116)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(23, 14)
        Me.Label276.TabIndex = 33
        Me.Label276.Text = "uw"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.BackColor = System.Drawing.Color.White
        Me.Label277.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(196, 111)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(15, 16)
        Me.Label277.TabIndex = 32
        Me.Label277.Text = "p"
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.BackColor = System.Drawing.Color.White
        Me.RadioButton13.Checked = True
        Me.RadioButton13.Font = New System.Drawing.Font("Arial", 10.25!)
        Me.RadioButton13.Location = New System.Drawing.Point(7, 79)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton13.TabIndex = 31
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.UseVisualStyleBackColor = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(320, 78)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(19, 16)
        Me.Label46.TabIndex = 19
        Me.Label46.Text = "m"
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.BackColor = System.Drawing.Color.White
        Me.RadioButton14.Font = New System.Drawing.Font("Arial", 10.25!)
        Me.RadioButton14.Location = New System.Drawing.Point(8, 113)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton14.TabIndex = 30
        Me.RadioButton14.UseVisualStyleBackColor = False
        '
        'HoeheNN
        '
        Me.HoeheNN.BackColor = System.Drawing.Color.White
        Me.HoeheNN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoeheNN.ForeColor = System.Drawing.Color.Black
        Me.HoeheNN.Location = New System.Drawing.Point(243, 74)
        Me.HoeheNN.Name = "HoeheNN"
        Me.HoeheNN.Size = New System.Drawing.Size(75, 22)
        Me.HoeheNN.TabIndex = 18
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.BackColor = System.Drawing.Color.White
        Me.Label274.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(28, 111)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(150, 16)
        Me.Label274.TabIndex = 29
        Me.Label274.Text = "Druck des Unterwassers"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.BackColor = System.Drawing.Color.White
        Me.Label275.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(27, 79)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(89, 16)
        Me.Label275.TabIndex = 28
        Me.Label275.Text = "Höhe über NN"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(196, 77)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(15, 16)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = "z"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label23.Location = New System.Drawing.Point(321, 50)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(15, 16)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "s"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(321, 35)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(19, 16)
        Me.Label43.TabIndex = 12
        Me.Label43.Text = "m"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.Label24.Location = New System.Drawing.Point(213, 54)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(18, 10)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "UW"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(28, 31)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(163, 32)
        Me.Label42.TabIndex = 7
        Me.Label42.Text = "Strömungsgeschwindigkeit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "des Unterwassers"
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Controls.Add(Me.Liefergrad)
        Me.GroupBox9.Controls.Add(Me.TrackBar13)
        Me.GroupBox9.Controls.Add(Me.Label281)
        Me.GroupBox9.Controls.Add(Me.Label280)
        Me.GroupBox9.Controls.Add(Me.RadioButton12)
        Me.GroupBox9.Controls.Add(Me.RadioButton11)
        Me.GroupBox9.Controls.Add(Me.Label11)
        Me.GroupBox9.Controls.Add(Me.Label12)
        Me.GroupBox9.Controls.Add(Me.Label58)
        Me.GroupBox9.Controls.Add(Me.Label64)
        Me.GroupBox9.Controls.Add(Me.Label57)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.V_pktLa)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Controls.Add(Me.Label60)
        Me.GroupBox9.Controls.Add(Me.V_pkt)
        Me.GroupBox9.Controls.Add(Me.Label7)
        Me.GroupBox9.Controls.Add(Me.Label9)
        Me.GroupBox9.Controls.Add(Me.Label264)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(363, 201)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(363, 150)
        Me.GroupBox9.TabIndex = 18
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Laufraddurchsatz"
        '
        'Liefergrad
        '
        Me.Liefergrad.AutoSize = True
        Me.Liefergrad.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Liefergrad.Location = New System.Drawing.Point(253, 29)
        Me.Liefergrad.Name = "Liefergrad"
        Me.Liefergrad.Size = New System.Drawing.Size(33, 16)
        Me.Liefergrad.TabIndex = 84
        Me.Liefergrad.Text = "0,85"
        '
        'TrackBar13
        '
        Me.TrackBar13.AutoSize = False
        Me.TrackBar13.Location = New System.Drawing.Point(223, 46)
        Me.TrackBar13.Maximum = 950
        Me.TrackBar13.Minimum = 850
        Me.TrackBar13.Name = "TrackBar13"
        Me.TrackBar13.Size = New System.Drawing.Size(125, 18)
        Me.TrackBar13.TabIndex = 83
        Me.TrackBar13.TickFrequency = 10
        Me.TrackBar13.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar13.Value = 850
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(201, 118)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(17, 16)
        Me.Label281.TabIndex = 28
        Me.Label281.Text = "V"
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(201, 29)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(15, 16)
        Me.Label280.TabIndex = 27
        Me.Label280.Text = "λ"
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Font = New System.Drawing.Font("Arial", 10.25!)
        Me.RadioButton12.Location = New System.Drawing.Point(7, 120)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton12.TabIndex = 24
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Checked = True
        Me.RadioButton11.Font = New System.Drawing.Font("Arial", 10.25!)
        Me.RadioButton11.Location = New System.Drawing.Point(7, 78)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton11.TabIndex = 23
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(332, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 16)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "m³"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label12.Location = New System.Drawing.Point(332, 85)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 16)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "h"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(332, 111)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(23, 16)
        Me.Label58.TabIndex = 13
        Me.Label58.Text = "m³"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(219, 123)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(19, 14)
        Me.Label64.TabIndex = 16
        Me.Label64.Text = "La"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label57.Location = New System.Drawing.Point(332, 127)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(16, 16)
        Me.Label57.TabIndex = 15
        Me.Label57.Text = "h"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(198, 99)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(17, 19)
        Me.Label61.TabIndex = 12
        Me.Label61.Text = " ."
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(22, 118)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(107, 16)
        Me.Label62.TabIndex = 10
        Me.Label62.Text = "Laufraddurchsatz"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(213, 35)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(13, 14)
        Me.Label59.TabIndex = 9
        Me.Label59.Text = "L"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(17, 29)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(64, 16)
        Me.Label60.TabIndex = 7
        Me.Label60.Text = "Liefergrad" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(22, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(116, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Volumendurchsatz"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(202, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 19)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "."
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(201, 82)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(17, 16)
        Me.Label264.TabIndex = 11
        Me.Label264.Text = "V"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.White
        Me.GroupBox10.Controls.Add(Me.Label283)
        Me.GroupBox10.Controls.Add(Me.Label282)
        Me.GroupBox10.Controls.Add(Me.Label123)
        Me.GroupBox10.Controls.Add(Me.Label66)
        Me.GroupBox10.Controls.Add(Me.Label71)
        Me.GroupBox10.Controls.Add(Me.Label77)
        Me.GroupBox10.Controls.Add(Me.nmax)
        Me.GroupBox10.Controls.Add(Me.Label79)
        Me.GroupBox10.Controls.Add(Me.Label273)
        Me.GroupBox10.Controls.Add(Me.zulSaughoehe)
        Me.GroupBox10.Controls.Add(Me.Halteenergie)
        Me.GroupBox10.Controls.Add(Me.Label70)
        Me.GroupBox10.Controls.Add(Me.RadioButton16)
        Me.GroupBox10.Controls.Add(Me.RadioButton15)
        Me.GroupBox10.Controls.Add(Me.Label271)
        Me.GroupBox10.Controls.Add(Me.Label53)
        Me.GroupBox10.Controls.Add(Me.Saugzahl)
        Me.GroupBox10.Controls.Add(Me.Label52)
        Me.GroupBox10.Controls.Add(Me.Label55)
        Me.GroupBox10.Controls.Add(Me.Label65)
        Me.GroupBox10.Controls.Add(Me.Label56)
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.Controls.Add(Me.ComboBox6)
        Me.GroupBox10.Controls.Add(Me.Label75)
        Me.GroupBox10.Controls.Add(Me.Label74)
        Me.GroupBox10.Controls.Add(Me.Label72)
        Me.GroupBox10.Controls.Add(Me.Label73)
        Me.GroupBox10.Controls.Add(Me.Label69)
        Me.GroupBox10.Controls.Add(Me.Drehzahl)
        Me.GroupBox10.Controls.Add(Me.Label68)
        Me.GroupBox10.Controls.Add(Me.Label67)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(363, 353)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(363, 272)
        Me.GroupBox10.TabIndex = 19
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Festlegung der Laufraddrehzahl"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.BackColor = System.Drawing.Color.White
        Me.Label283.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(201, 203)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(15, 16)
        Me.Label283.TabIndex = 69
        Me.Label283.Text = "n"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.BackColor = System.Drawing.Color.White
        Me.Label282.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(201, 40)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(17, 16)
        Me.Label282.TabIndex = 68
        Me.Label282.Text = "H"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.White
        Me.Label123.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(201, 122)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(15, 16)
        Me.Label123.TabIndex = 67
        Me.Label123.Text = "n"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.White
        Me.Label66.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(295, 128)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(0, 16)
        Me.Label66.TabIndex = 66
        Me.Label66.Visible = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.White
        Me.Label71.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(330, 124)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(15, 16)
        Me.Label71.TabIndex = 63
        Me.Label71.Text = "1"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.White
        Me.Label77.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label77.Location = New System.Drawing.Point(330, 139)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(15, 16)
        Me.Label77.TabIndex = 65
        Me.Label77.Text = "s"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.White
        Me.Label79.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(21, 120)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(175, 16)
        Me.Label79.TabIndex = 61
        Me.Label79.Text = "Richtwert für Laufraddrehzahl"
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.BackColor = System.Drawing.Color.White
        Me.Label273.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(201, 243)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(17, 16)
        Me.Label273.TabIndex = 50
        Me.Label273.Text = "S"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.White
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(219, 251)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(13, 14)
        Me.Label70.TabIndex = 48
        Me.Label70.Text = "y"
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Font = New System.Drawing.Font("Arial", 10.25!)
        Me.RadioButton16.Location = New System.Drawing.Point(4, 80)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton16.TabIndex = 58
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Checked = True
        Me.RadioButton15.Font = New System.Drawing.Font("Arial", 10.25!)
        Me.RadioButton15.Location = New System.Drawing.Point(5, 42)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton15.TabIndex = 57
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.BackColor = System.Drawing.Color.White
        Me.Label271.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(201, 78)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(17, 16)
        Me.Label271.TabIndex = 55
        Me.Label271.Text = "Y"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(330, 71)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(23, 16)
        Me.Label53.TabIndex = 52
        Me.Label53.Text = "m²"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label52.Location = New System.Drawing.Point(330, 87)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(20, 16)
        Me.Label52.TabIndex = 54
        Me.Label52.Text = "s²"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.Label55.Location = New System.Drawing.Point(218, 84)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(20, 10)
        Me.Label55.TabIndex = 51
        Me.Label55.Text = "H,M"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.White
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(20, 243)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(153, 16)
        Me.Label65.TabIndex = 46
        Me.Label65.Text = "Saugzahl       (0,4...0,45)"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(20, 78)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(177, 16)
        Me.Label56.TabIndex = 50
        Me.Label56.Text = "spez. Maschinenhalteenergie"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(295, 209)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 16)
        Me.Label5.TabIndex = 30
        Me.Label5.Visible = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.White
        Me.Label75.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(330, 198)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(15, 16)
        Me.Label75.TabIndex = 23
        Me.Label75.Text = "1"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.White
        Me.Label74.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label74.Location = New System.Drawing.Point(330, 213)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(15, 16)
        Me.Label74.TabIndex = 25
        Me.Label74.Text = "s"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.White
        Me.Label72.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(330, 39)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(19, 16)
        Me.Label72.TabIndex = 22
        Me.Label72.Text = "m"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.White
        Me.Label73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(219, 49)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(36, 14)
        Me.Label73.TabIndex = 21
        Me.Label73.Text = "s,max"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.White
        Me.Label69.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(20, 169)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(77, 16)
        Me.Label69.TabIndex = 12
        Me.Label69.Text = "Motorbauart"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(21, 40)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(158, 16)
        Me.Label68.TabIndex = 11
        Me.Label68.Text = "max. zulässige Saughöhe"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.White
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(20, 203)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(154, 16)
        Me.Label67.TabIndex = 10
        Me.Label67.Text = "gewählte Laufraddrehzahl"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.RadioButton7)
        Me.GroupBox5.Controls.Add(Me.RadioButton6)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Y)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.Label263)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Hges)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(6, 27)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(354, 105)
        Me.GroupBox5.TabIndex = 16
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Hauptdaten"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Font = New System.Drawing.Font("Arial", 10.25!)
        Me.RadioButton7.Location = New System.Drawing.Point(6, 31)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton7.TabIndex = 45
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Font = New System.Drawing.Font("Arial", 10.25!)
        Me.RadioButton6.Location = New System.Drawing.Point(6, 68)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton6.TabIndex = 44
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(187, 66)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(17, 16)
        Me.Label28.TabIndex = 42
        Me.Label28.Text = "Y"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label47.Location = New System.Drawing.Point(317, 79)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(20, 16)
        Me.Label47.TabIndex = 35
        Me.Label47.Text = "s²"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(317, 59)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(23, 16)
        Me.Label48.TabIndex = 33
        Me.Label48.Text = "m²"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label49.Location = New System.Drawing.Point(317, 61)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(24, 16)
        Me.Label49.TabIndex = 34
        Me.Label49.Text = "__"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(26, 66)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(156, 16)
        Me.Label51.TabIndex = 31
        Me.Label51.Text = "Spezifische Stutzenarbeit"
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.BackColor = System.Drawing.Color.White
        Me.Label263.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(187, 27)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(17, 16)
        Me.Label263.TabIndex = 10
        Me.Label263.Text = "H"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(318, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 16)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "m"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(209, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 14)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "ges"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(25, 28)
        Me.Label6.Name = "Label6"
    End Sub
End Class
