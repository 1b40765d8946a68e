Partial Class Form1
Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Me.Label87.Size = New System.Drawing.Size(17, 16)
        Me.Label87.TabIndex = 41
        Me.Label87.Text = "D"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.White
        Me.Label86.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(195, 62)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(13, 16)
        Me.Label86.TabIndex = 40
        Me.Label86.Text = "τ"
        '
        'WellenDmin
        '
        Me.WellenDmin.AutoSize = True
        Me.WellenDmin.BackColor = System.Drawing.Color.White
        Me.WellenDmin.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WellenDmin.Location = New System.Drawing.Point(250, 123)
        Me.WellenDmin.Name = "WellenDmin"
        Me.WellenDmin.Size = New System.Drawing.Size(0, 16)
        Me.WellenDmin.TabIndex = 38
        '
        'TrackBar2
        '
        Me.TrackBar2.AutoSize = False
        Me.TrackBar2.BackColor = System.Drawing.Color.White
        Me.TrackBar2.Location = New System.Drawing.Point(227, 96)
        Me.TrackBar2.Maximum = 23
        Me.TrackBar2.Minimum = 12
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(136, 18)
        Me.TrackBar2.TabIndex = 37
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar2.Value = 12
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.White
        Me.Label152.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(333, 152)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(30, 16)
        Me.Label152.TabIndex = 34
        Me.Label152.Text = "mm"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.White
        Me.Label151.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(333, 123)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(30, 16)
        Me.Label151.TabIndex = 33
        Me.Label151.Text = "mm"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.White
        Me.Label148.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(334, 72)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(23, 16)
        Me.Label148.TabIndex = 32
        Me.Label148.Text = "m²"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.White
        Me.Label149.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(335, 56)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(16, 15)
        Me.Label149.TabIndex = 30
        Me.Label149.Text = "N"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.White
        Me.Label146.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label146.Location = New System.Drawing.Point(210, 154)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(16, 13)
        Me.Label146.TabIndex = 29
        Me.Label146.Text = "W"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.White
        Me.Label145.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label145.Location = New System.Drawing.Point(210, 125)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(37, 13)
        Me.Label145.TabIndex = 28
        Me.Label145.Text = "W,min"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.White
        Me.Label142.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label142.Location = New System.Drawing.Point(215, 70)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(27, 13)
        Me.Label142.TabIndex = 27
        Me.Label142.Text = "t,zul"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.White
        Me.Label144.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(13, 121)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(152, 16)
        Me.Label144.TabIndex = 11
        Me.Label144.Text = "min. Wellendurchmesser"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.White
        Me.Label122.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(13, 150)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(154, 16)
        Me.Label122.TabIndex = 9
        Me.Label122.Text = "gew. Wellendurchmesser"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.White
        Me.Label120.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(14, 62)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(172, 16)
        Me.Label120.TabIndex = 7
        Me.Label120.Text = "zulässige Torsionsspannung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.White
        Me.Label119.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label119.Location = New System.Drawing.Point(13, 31)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(167, 16)
        Me.Label119.TabIndex = 6
        Me.Label119.Text = "Überschlägige Berechnung:"
        '
        'WellenD
        '
        Me.WellenD.BackColor = System.Drawing.Color.White
        Me.WellenD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WellenD.Location = New System.Drawing.Point(253, 146)
        Me.WellenD.Name = "WellenD"
        Me.WellenD.Size = New System.Drawing.Size(75, 22)
        Me.WellenD.TabIndex = 5
        '
        'zulTorsion
        '
        Me.zulTorsion.AutoSize = True
        Me.zulTorsion.BackColor = System.Drawing.Color.White
        Me.zulTorsion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zulTorsion.Location = New System.Drawing.Point(250, 67)
        Me.zulTorsion.Name = "zulTorsion"
        Me.zulTorsion.Size = New System.Drawing.Size(0, 16)
        Me.zulTorsion.TabIndex = 39
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.RoyalBlue
        Me.TabPage3.Controls.Add(Me.Label298)
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(Me.PictureBox5)
        Me.TabPage3.Controls.Add(Me.PictureBox6)
        Me.TabPage3.Controls.Add(Me.Pumpenbauart)
        Me.TabPage3.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(890, 628)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Pumpenbauart"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.BackColor = System.Drawing.Color.White
        Me.Label298.Location = New System.Drawing.Point(859, 44)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(0, 16)
        Me.Label298.TabIndex = 10
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(732, 69)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(151, 46)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Berechne restliche " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Betriebskennwerte"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Pumpenbauart
        '
        Me.Pumpenbauart.BackColor = System.Drawing.Color.White
        Me.Pumpenbauart.Controls.Add(Me.GroupBox12)
        Me.Pumpenbauart.Controls.Add(Me.GroupBox13)
        Me.Pumpenbauart.Controls.Add(Me.GroupBox14)
        Me.Pumpenbauart.Font = New System.Drawing.Font("Arial", 12.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pumpenbauart.Location = New System.Drawing.Point(-4, 0)
        Me.Pumpenbauart.Name = "Pumpenbauart"
        Me.Pumpenbauart.Size = New System.Drawing.Size(730, 638)
        Me.Pumpenbauart.TabIndex = 0
        Me.Pumpenbauart.TabStop = False
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.White
        Me.GroupBox12.Controls.Add(Me.Label13)
        Me.GroupBox12.Controls.Add(Me.Label26)
        Me.GroupBox12.Controls.Add(Me.VFlut)
        Me.GroupBox12.Controls.Add(Me.Label106)
        Me.GroupBox12.Controls.Add(Me.Label109)
        Me.GroupBox12.Controls.Add(Me.Label103)
        Me.GroupBox12.Controls.Add(Me.SpezDrehzahlM)
        Me.GroupBox12.Controls.Add(Me.spezDrehzahl)
        Me.GroupBox12.Controls.Add(Me.Label262)
        Me.GroupBox12.Controls.Add(Me.Label99)
        Me.GroupBox12.Controls.Add(Me.Label85)
        Me.GroupBox12.Controls.Add(Me.Label289)
        Me.GroupBox12.Controls.Add(Me.Label288)
        Me.GroupBox12.Controls.Add(Me.Label284)
        Me.GroupBox12.Controls.Add(Me.Label117)
        Me.GroupBox12.Controls.Add(Me.Label286)
        Me.GroupBox12.Controls.Add(Me.Label285)
        Me.GroupBox12.Controls.Add(Me.Label116)
        Me.GroupBox12.Controls.Add(Me.Label115)
        Me.GroupBox12.Controls.Add(Me.Label108)
        Me.GroupBox12.Controls.Add(Me.Label88)
        Me.GroupBox12.Controls.Add(Me.Label102)
        Me.GroupBox12.Controls.Add(Me.Label105)
        Me.GroupBox12.Controls.Add(Me.Label101)
        Me.GroupBox12.Controls.Add(Me.Label100)
        Me.GroupBox12.Controls.Add(Me.Label94)
        Me.GroupBox12.Controls.Add(Me.Label93)
        Me.GroupBox12.Controls.Add(Me.Label92)
        Me.GroupBox12.Controls.Add(Me.Label91)
        Me.GroupBox12.Controls.Add(Me.Label90)
        Me.GroupBox12.Controls.Add(Me.Label89)
        Me.GroupBox12.Controls.Add(Me.Stufenarbeit)
        Me.GroupBox12.Controls.Add(Me.Flutzahl)
        Me.GroupBox12.Controls.Add(Me.Stufenzahl)
        Me.GroupBox12.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(6, 25)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(357, 343)
        Me.GroupBox12.TabIndex = 1
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Stufenzahl"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(323, 219)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 16)
        Me.Label13.TabIndex = 80
        Me.Label13.Text = "1"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label26.Location = New System.Drawing.Point(323, 234)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(15, 16)
        Me.Label26.TabIndex = 81
        Me.Label26.Text = "s"
        '
        'VFlut
        '
        Me.VFlut.AutoSize = True
        Me.VFlut.BackColor = System.Drawing.Color.White
        Me.VFlut.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VFlut.Location = New System.Drawing.Point(240, 304)
        Me.VFlut.Name = "VFlut"
        Me.VFlut.Size = New System.Drawing.Size(0, 16)
        Me.VFlut.TabIndex = 79
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.White
        Me.Label106.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(323, 113)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(15, 16)
        Me.Label106.TabIndex = 18
        Me.Label106.Text = "1"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.White
        Me.Label109.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(323, 296)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(23, 16)
        Me.Label109.TabIndex = 21
        Me.Label109.Text = "m³"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.White
        Me.Label103.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(323, 177)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(23, 16)
        Me.Label103.TabIndex = 15
        Me.Label103.Text = "m²"
        '
        'SpezDrehzahlM
        '
        Me.SpezDrehzahlM.AutoSize = True
        Me.SpezDrehzahlM.BackColor = System.Drawing.Color.White
        Me.SpezDrehzahlM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpezDrehzahlM.Location = New System.Drawing.Point(240, 223)
        Me.SpezDrehzahlM.Name = "SpezDrehzahlM"
        Me.SpezDrehzahlM.Size = New System.Drawing.Size(0, 16)
        Me.SpezDrehzahlM.TabIndex = 78
        '
        'spezDrehzahl
        '
        Me.spezDrehzahl.AutoSize = True
        Me.spezDrehzahl.BackColor = System.Drawing.Color.White
        Me.spezDrehzahl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spezDrehzahl.Location = New System.Drawing.Point(240, 116)
        Me.spezDrehzahl.Name = "spezDrehzahl"
        Me.spezDrehzahl.Size = New System.Drawing.Size(0, 16)
        Me.spezDrehzahl.TabIndex = 77
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.BackColor = System.Drawing.Color.White
        Me.Label262.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.Location = New System.Drawing.Point(200, 223)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(15, 16)
        Me.Label262.TabIndex = 76
        Me.Label262.Text = "n"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.White
        Me.Label99.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label99.Location = New System.Drawing.Point(213, 238)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(24, 13)
        Me.Label99.TabIndex = 75
        Me.Label99.Text = "y,M"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.White
        Me.Label85.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(15, 223)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(170, 16)
        Me.Label85.TabIndex = 74
        Me.Label85.Text = "spez. Drehzahl d. Maschine"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.BackColor = System.Drawing.Color.White
        Me.Label289.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.Location = New System.Drawing.Point(200, 264)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(11, 16)
        Me.Label289.TabIndex = 72
        Me.Label289.Text = "j"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.BackColor = System.Drawing.Color.White
        Me.Label288.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.Location = New System.Drawing.Point(200, 150)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(11, 16)
        Me.Label288.TabIndex = 71
        Me.Label288.Text = "i"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.BackColor = System.Drawing.Color.White
        Me.Label284.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(200, 113)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(15, 16)
        Me.Label284.TabIndex = 70
        Me.Label284.Text = "n"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.White
        Me.Label117.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label117.Location = New System.Drawing.Point(221, 120)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(12, 13)
        Me.Label117.TabIndex = 26
        Me.Label117.Text = "y"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.BackColor = System.Drawing.Color.White
        Me.Label286.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(200, 304)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(17, 16)
        Me.Label286.TabIndex = 68
        Me.Label286.Text = "V"
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.BackColor = System.Drawing.Color.White
        Me.Label285.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(200, 183)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(26, 16)
        Me.Label285.TabIndex = 69
        Me.Label285.Text = "ΔY"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.White
        Me.Label116.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label116.Location = New System.Drawing.Point(221, 311)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(16, 13)
        Me.Label116.TabIndex = 25
        Me.Label116.Text = "Fl"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.White
        Me.Label115.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(202, 285)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(13, 19)
        Me.Label115.TabIndex = 24
        Me.Label115.Text = "."
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.White
        Me.Label108.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label108.Location = New System.Drawing.Point(323, 313)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(16, 16)
        Me.Label108.TabIndex = 23
        Me.Label108.Text = "h"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.White
        Me.Label88.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(15, 113)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(130, 16)
        Me.Label88.TabIndex = 6
        Me.Label88.Text = "Spezifische Drehzahl"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.White
        Me.Label102.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label102.Location = New System.Drawing.Point(323, 195)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(20, 16)
        Me.Label102.TabIndex = 17
        Me.Label102.Text = "s²"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.White
        Me.Label105.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label105.Location = New System.Drawing.Point(323, 128)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(15, 16)
        Me.Label105.TabIndex = 20
        Me.Label105.Text = "s"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.White
        Me.Label101.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(224, 60)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(116, 16)
        Me.Label101.TabIndex = 14
        Me.Label101.Text = "=   0,03...0,12  1/s"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.White
        Me.Label100.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label100.Location = New System.Drawing.Point(194, 70)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(33, 13)
        Me.Label100.TabIndex = 13
        Me.Label100.Text = "y (,M)"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.White
        Me.Label94.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(15, 304)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(156, 16)
        Me.Label94.TabIndex = 12
        Me.Label94.Text = "Volumendurchsatz je Flut"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.White
        Me.Label93.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(15, 183)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(113, 16)
        Me.Label93.TabIndex = 11
        Me.Label93.Text = "spez. Stufenarbeit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.White
        Me.Label92.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(15, 262)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(54, 16)
        Me.Label92.TabIndex = 10
        Me.Label92.Text = "Flutzahl"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.White
        Me.Label91.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(15, 150)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(69, 16)
        Me.Label91.TabIndex = 9
        Me.Label91.Text = "Stufenzahl"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.White
        Me.Label90.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(15, 60)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(172, 16)
        Me.Label90.TabIndex = 8
        Me.Label90.Text = "bei spezifischer Drehzahl   n"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.White
        Me.Label89.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(15, 37)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(240, 16)
        Me.Label89.TabIndex = 7
        Me.Label89.Text = "Bauart: Radial-Kreiselpumpe (Radform I)"
        '
        'Stufenarbeit
        '
        Me.Stufenarbeit.BackColor = System.Drawing.Color.White
        Me.Stufenarbeit.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Stufenarbeit.Location = New System.Drawing.Point(243, 178)
        Me.Stufenarbeit.Name = "Stufenarbeit"
        Me.Stufenarbeit.Size = New System.Drawing.Size(75, 23)
        Me.Stufenarbeit.TabIndex = 3
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.White
        Me.GroupBox13.Controls.Add(Me.Label291)
        Me.GroupBox13.Controls.Add(Me.Label290)
        Me.GroupBox13.Controls.Add(Me.Label118)
        Me.GroupBox13.Controls.Add(Me.Label114)
        Me.GroupBox13.Controls.Add(Me.Label113)
        Me.GroupBox13.Controls.Add(Me.PictureBox14)
        Me.GroupBox13.Controls.Add(Me.PictureBox13)
        Me.GroupBox13.Controls.Add(Me.Label96)
        Me.GroupBox13.Controls.Add(Me.Label95)
        Me.GroupBox13.Controls.Add(Me.eta_sch)
        Me.GroupBox13.Controls.Add(Me.eta_e)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(367, 25)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(355, 456)
        Me.GroupBox13.TabIndex = 1
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Wirkungsgrade"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.BackColor = System.Drawing.Color.White
        Me.Label291.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.Location = New System.Drawing.Point(219, 63)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(15, 16)
        Me.Label291.TabIndex = 70
        Me.Label291.Text = "η"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.BackColor = System.Drawing.Color.White
        Me.Label290.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.Location = New System.Drawing.Point(219, 98)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(15, 16)
        Me.Label290.TabIndex = 69
        Me.Label290.Text = "η"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label118.Location = New System.Drawing.Point(62, 202)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(249, 18)
        Me.Label118.TabIndex = 16
        Me.Label118.Text = "Diagramm: Pumpenwirkungsgrade"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.White
        Me.Label114.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label114.Location = New System.Drawing.Point(236, 72)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(13, 13)
        Me.Label114.TabIndex = 15
        Me.Label114.Text = "e"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.White
        Me.Label113.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label113.Location = New System.Drawing.Point(236, 105)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(22, 13)
        Me.Label113.TabIndex = 14
        Me.Label113.Text = "sch"
        '
        'PictureBox13
        '
        Me.PictureBox13.ErrorImage = Nothing
        Me.PictureBox13.Image = My.Resources.Resources.Wirkungsgrade
        Me.PictureBox13.Location = New System.Drawing.Point(34, 230)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(297, 205)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 6
        Me.PictureBox13.TabStop = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.White
        Me.Label96.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(7, 98)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(155, 16)
        Me.Label96.TabIndex = 4
        Me.Label96.Text = "Schauflungswirkungsgrad"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.White
        Me.Label95.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(7, 63)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(186, 16)
        Me.Label95.TabIndex = 3
        Me.Label95.Text = "effektiver Pumpenwirkungsgrad"
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.White
        Me.GroupBox14.Controls.Add(Me.Label287)
        Me.GroupBox14.Controls.Add(Me.Label112)
        Me.GroupBox14.Controls.Add(Me.Label111)
        Me.GroupBox14.Controls.Add(Me.Label98)
        Me.GroupBox14.Controls.Add(Me.P_e)
        Me.GroupBox14.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(369, 487)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(355, 81)
        Me.GroupBox14.TabIndex = 1
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Leistung"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.BackColor = System.Drawing.Color.White
        Me.Label287.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(200, 44)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(17, 16)
        Me.Label287.TabIndex = 71
        Me.Label287.Text = "P"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.White
        Me.Label112.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label112.Location = New System.Drawing.Point(324, 44)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(28, 16)
        Me.Label112.TabIndex = 6
        Me.Label112.Text = "kW"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.White
        Me.Label111.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label111.Location = New System.Drawing.Point(221, 48)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(13, 13)
        Me.Label111.TabIndex = 5
        Me.Label111.Text = "e"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.White
        Me.Label98.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(10, 44)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(101, 16)
        Me.Label98.TabIndex = 2
        Me.Label98.Text = "Antriebsleistung"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.RoyalBlue
        Me.TabPage2.Controls.Add(Me.PictureBox4)
        Me.TabPage2.Controls.Add(Me.PictureBox3)
        Me.TabPage2.Controls.Add(Me.Vorgaben)
        Me.TabPage2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(890, 628)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Vorgaben"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Image = My.Resources.Resources.diskette_small
        Me.PictureBox4.Location = New System.Drawing.Point(795, 576)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'Vorgaben
        '
        Me.Vorgaben.BackColor = System.Drawing.Color.White
        Me.Vorgaben.Controls.Add(Me.GroupBox11)
        Me.Vorgaben.Controls.Add(Me.GroupBox4)
        Me.Vorgaben.Controls.Add(Me.GroupBox6)
        Me.Vorgaben.Controls.Add(Me.GroupBox7)
        Me.Vorgaben.Controls.Add(Me.GroupBox9)
        Me.Vorgaben.Controls.Add(Me.GroupBox10)
        Me.Vorgaben.Controls.Add(Me.GroupBox5)
        Me.Vorgaben.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vorgaben.Location = New System.Drawing.Point(-4, 0)
        Me.Vorgaben.Name = "Vorgaben"
        Me.Vorgaben.Size = New System.Drawing.Size(730, 653)
        Me.Vorgaben.TabIndex = 0
        Me.Vorgaben.TabStop = False
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.White
        Me.GroupBox11.Controls.Add(Me.RadioButton8)
        Me.GroupBox11.Controls.Add(Me.RadioButton9)
        Me.GroupBox11.Controls.Add(Me.RadioButton10)
        Me.GroupBox11.Controls.Add(Me.Label270)
        Me.GroupBox11.Controls.Add(Me.Label269)
        Me.GroupBox11.Controls.Add(Me.Label268)
        Me.GroupBox11.Controls.Add(Me.Label21)
        Me.GroupBox11.Controls.Add(Me.Label25)
        Me.GroupBox11.Controls.Add(Me.Label27)
        Me.GroupBox11.Controls.Add(Me.Label_index)
        Me.GroupBox11.Controls.Add(Me.Label29)
        Me.GroupBox11.Controls.Add(Me.verlDL)
        Me.GroupBox11.Controls.Add(Me.etaDL)
        Me.GroupBox11.Controls.Add(Me.dHDL)
        Me.GroupBox11.Controls.Add(Me.Label30)
        Me.GroupBox11.Controls.Add(Me.Label31)
        Me.GroupBox11.Controls.Add(Me.Label32)
        Me.GroupBox11.Controls.Add(Me.Label33)
        Me.GroupBox11.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(5, 275)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(355, 168)
        Me.GroupBox11.TabIndex = 23
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Druckleitung"
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Font = New System.Drawing.Font("Arial", 10.25!)
        Me.RadioButton8.Location = New System.Drawing.Point(6, 86)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton8.TabIndex = 27
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Font = New System.Drawing.Font("Arial", 10.25!)
        Me.RadioButton9.Location = New System.Drawing.Point(7, 127)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton9.TabIndex = 26
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Checked = True
        Me.RadioButton10.Font = New System.Drawing.Font("Arial", 10.25!)
        Me.RadioButton10.Location = New System.Drawing.Point(6, 44)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton10.TabIndex = 25
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.Location = New System.Drawing.Point(188, 119)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(17, 16)
        Me.Label270.TabIndex = 23
        Me.Label270.Text = "Y"
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.Location = New System.Drawing.Point(188, 80)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(15, 16)
        Me.Label269.TabIndex = 22
        Me.Label269.Text = "η"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.Location = New System.Drawing.Point(185, 44)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(26, 16)
        Me.Label268.TabIndex = 21
        Me.Label268.Text = "ΔH"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(321, 127)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(18, 15)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "s²"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(321, 111)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 16)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "m²"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(321, 42)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 16)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "m"
        '
        'Label_index
        '
        Me.Label_index.AutoSize = True
        Me.Label_index.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.Label_index.Location = New System.Drawing.Point(213, 131)
        Me.Label_index.Name = "Label_index"
        Me.Label_index.Size = New System.Drawing.Size(22, 10)
        Me.Label_index.TabIndex = 9
        Me.Label_index.Text = "V,DL"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.Label29.Location = New System.Drawing.Point(213, 57)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(15, 10)
        Me.Label29.TabIndex = 7
        Me.Label29.Text = "DL"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(27, 125)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(131, 16)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "Druckleitungsverluste"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(27, 34)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(152, 32)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "Höhenunterschied in der " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Druckleitung"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.Label32.Location = New System.Drawing.Point(213, 95)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(15, 10)
        Me.Label32.TabIndex = 8
        Me.Label32.Text = "DL"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(26, 86)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(149, 16)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "Druckleitungswiderstand"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.RadioButton5)
        Me.GroupBox4.Controls.Add(Me.RadioButton4)
        Me.GroupBox4.Controls.Add(Me.RadioButton3)
        Me.GroupBox4.Controls.Add(Me.Label267)
        Me.GroupBox4.Controls.Add(Me.Label266)
        Me.GroupBox4.Controls.Add(Me.Label265)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.verlSL)
        Me.GroupBox4.Controls.Add(Me.etaSL)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Hs)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(5, 133)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(355, 140)
        Me.GroupBox4.TabIndex = 20
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Saugleitung"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Arial", 10.25!)
        Me.RadioButton5.Location = New System.Drawing.Point(6, 106)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton5.TabIndex = 24
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Arial", 10.25!)
        Me.RadioButton4.Location = New System.Drawing.Point(6, 70)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton4.TabIndex = 23
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Font = New System.Drawing.Font("Arial", 10.25!)
        Me.RadioButton3.Location = New System.Drawing.Point(6, 37)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton3.TabIndex = 22
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.Location = New System.Drawing.Point(188, 104)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(17, 16)
        Me.Label267.TabIndex = 21
        Me.Label267.Text = "Y"
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.Location = New System.Drawing.Point(188, 35)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(17, 16)
        Me.Label266.TabIndex = 20
        Me.Label266.Text = "H"
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(188, 69)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(15, 16)
        Me.Label265.TabIndex = 19
        Me.Label265.Text = "η"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(321, 110)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(18, 15)
        Me.Label39.TabIndex = 18
        Me.Label39.Text = "s²"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(321, 94)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(23, 16)
        Me.Label40.TabIndex = 16
        Me.Label40.Text = "m²"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(323, 34)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(19, 16)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "m"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.Label19.Location = New System.Drawing.Point(213, 113)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 10)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "V,SL"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(26, 103)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(127, 16)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Saugleitungsverluste"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.Label18.Location = New System.Drawing.Point(213, 79)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(14, 10)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "SL"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
    End Sub

End Class
