''' <summary>
''' Checks Form1's dimension pages. Each case first fills and computes the operating values with
''' Betriebswerte.Betriebswerte_berechnet, then switches to tab 3, sets text boxes and sliders, and
''' clicks Button10 to run the geometry calculation. Geometrie_berechnet holds the standard geometry
''' example and lets a caller change one input just before the click, so the missing-input cases
''' here and the save tests in Dateien reuse it. Sliders are moved through Regler so their Scroll
''' handlers run as they do for a user. The order is fixed: operating values first, then the page 3
''' inputs, then the click.
''' </summary>
Public Class Abmessungen

    <Fact>
    Public Sub Welle_Nabe_und_Saugmund()
        Dim f = Betriebswerte.Betriebswerte_berechnet()
        f.TabControl1.SelectedIndex = 3
        Regler(f.TrackBar2, 15)
        f.WellenD.Text = "30"
        Regler(f.TrackBar1, 40)
        Ausloesen(f.TrackBar3, "Scroll")
        Regler(f.TrackBar3, f.TrackBar3.Maximum)
        Assert.Equal("4,9", f.SaugmundV.Text)
        Ausloesen(f.TrackBar4, "Scroll")
        Regler(f.TrackBar4, 1100)
        ' Some slider values reach their labels unchanged: TrackBar2 at 15 gives zulTorsion "15"
        ' and TrackBar1 at 40 gives NabenD "40".
        Assert.Equal({"15", "27,8", "40", "0,157", "4,9", "4,5", "104,1"},
                     {f.zulTorsion.Text, f.WellenDmin.Text, f.NabenD.Text, f.Einlaufziffer.Text, f.mSaugseitenV.Text, f.SaugmundV.Text, f.SaugmundD.Text})
        f.WellenD.Text = ""
        ' Clearing only the shaft diameter is expected to disable TrackBar1.
        Assert.False(f.TrackBar1.Enabled)
    End Sub

    <Fact>
    Public Sub Schaufeldaten()
        Dim f = NeuesForm1()
        ' Each tuple is (ComboBox2 index, minimum, maximum). Index 1, for example, must limit both
        ' TrackBar9 and TrackBar10 to 4..8 and reset both labels to the minimum 4.
        For Each fall In {(0, 3, 6), (1, 4, 8), (2, 1, 3)}
            f.ComboBox2.SelectedIndex = fall.Item1
            Assert.Equal({fall.Item2, fall.Item3, fall.Item2, fall.Item3}, {f.TrackBar9.Minimum, f.TrackBar9.Maximum, f.TrackBar10.Minimum, f.TrackBar10.Maximum})
            Assert.Equal({fall.Item2.ToString(), fall.Item2.ToString()}, {f.Label292.Text, f.Label130.Text})
        Next
        Regler(f.TrackBar9, 2)
        Regler(f.TrackBar10, 3)
        ' Some sliders hold scaled integers: TrackBar8 at 65 shows K_sch "6,5", and TrackBar7 at
        ' 700 and TrackBar12 at 1800 show "0,7" and "1,8". TrackBar9, TrackBar10 and TrackBar11
        ' show their values unchanged.
        Regler(f.TrackBar8, 65)
        Regler(f.TrackBar7, 700)
        Regler(f.TrackBar11, 0)
        Regler(f.TrackBar12, 1800)
        Assert.Equal({"2", "3", "6,5", "0,7", "0", "1,8"}, {f.Label292.Text, f.Label130.Text, f.K_sch.Text, f.k_M.Text, f.Label183.Text, f.Label184.Text})
    End Sub

    <Fact>
    Public Sub Vorauslegung_ueber_Druckziffer()
        Dim f = Betriebswerte.Betriebswerte_berechnet()
        f.TabControl1.SelectedIndex = 3
        f.WellenD.Text = "30"
        f.mSaugseitenV.Text = "4,5"
        f.SaugmundV.Text = "4,1"
        f.eta_sch.Text = "0,85"
        ' ComboBox5 swaps which slider is visible: index 0 shows TrackBar5 for β2, and index 1
        ' shows TrackBar6, whose value 110 later appears as Label172 "1,1".
        f.ComboBox5.SelectedIndex = 0
        Assert.True(f.TrackBar5.Visible And Not f.TrackBar6.Visible)
        f.ComboBox5.SelectedIndex = 1
        Assert.True(f.TrackBar6.Visible And Not f.TrackBar5.Visible)
        Regler(f.TrackBar6, 110)
        f.Button10.PerformClick()
        Assert.Equal({"1,1", "43,69", "43,69", "198", "198", "0,55"},
                     {f.Label172.Text, f.Beta2v.Text, f.beta2.Text, f.Label137.Text, f.Durchmesser2.Text, f.Label182.Text})
    End Sub

    ''' <summary>Das Beispiel der Geometrie nach den Betriebswerten: D_W 30, c0m 4,5, c_SM 4,1, Spiralgehäuse, K_sch 6,5, β2 25.</summary>
    Shared Sub Geometrie_berechnet(f As Form1, Optional abweichend As Action(Of Form1) = Nothing)
        f.TabControl1.SelectedIndex = 3
        f.WellenD.Text = "30"
        f.mSaugseitenV.Text = "4,5"
        f.SaugmundV.Text = "4,1"
        f.ComboBox3.SelectedIndex = 1
        Regler(f.TrackBar8, 65)
        f.eta_sch.Text = "0,85"
        f.ComboBox5.SelectedIndex = 0
        Regler(f.TrackBar5, 25)
        ' Checked before the click, so a failure here points at the β2 slider rather than at the
        ' calculation.
        Assert.Equal("25", f.beta2.Text)
        ' The optional change runs after all standard inputs and before Button10, so it can blank
        ' or alter exactly one input of the example.
        If abweichend IsNot Nothing Then abweichend(f)
        f.Button10.PerformClick()
    End Sub

    <Fact>
    Public Sub Berechne_Geometriedaten()
        Dim f = Betriebswerte.Betriebswerte_berechnet()
        ' Label182 is D1/D2: 109 / 214 = 0,509, shown as "0,51".
        Geometrie_berechnet(f)
        ' ψ'kor = 1,8 · D1/D2 · ψ' für D1/D2 ab 0,5
        Assert.Equal({"214", "109", "21", "16,437", "18,187", "7", "0,51", "1,063", "0,975"},
                     {f.Durchmesser2.Text, f.Durchmesser1.Text, f.Breite1.Text, f.uV1.Text, f.beta1.Text, f.z_La.Text, f.Label182.Text, f.Label183.Text, f.Label184.Text})
        ' u2 = c2m / (2 tan β2) + √(Y_sch∞ + (c2m / (2 tan β2))²) mit c2m = 0,87 · 4,5 und Y_sch∞ = 794,847; b2 = 117,647 / 3600 · τ2 / (c2m · π · 0,214 m) in mm
        Assert.Equal({"794,847", "32,702", "12,416"}, {f.Label297.Text, f.uV2.Text, f.Breite2.Text})
    End Sub

    <Fact>
    Public Sub Berechne_Geometriedaten_auf_leeren_Seiten()
        Dim f = NeuesForm1()
        f.TabControl1.SelectedIndex = 3
        f.Button10.PerformClick()
        ' With no inputs at all, the click leaves the diameters and β1 empty instead of failing,
        ' and the blade count shows "0".
        Assert.Equal({"", "", "", "0"}, {f.Durchmesser2.Text, f.Durchmesser1.Text, f.beta1.Text, f.z_La.Text})
    End Sub

    <Fact>
    Public Sub Berechne_Geometriedaten_mit_fehlenden_Eingaben()
        ' Ohne c_SM kein D_SM, also weder D1 noch τ1 und a1.
        Dim f = Betriebswerte.Betriebswerte_berechnet()
        Geometrie_berechnet(f, Sub(g) g.SaugmundV.Text = "")
        Assert.Equal({"", "", "214"}, {f.Durchmesser1.Text, f.aV1.Text, f.Durchmesser2.Text})
        ' Ohne ηsch keine Vorauslegung von D2.
        f = Betriebswerte.Betriebswerte_berechnet()
        ' Each case builds a fresh form, so no result of an earlier case remains in the text
        ' boxes.
        Geometrie_berechnet(f, Sub(g) g.eta_sch.Text = "")
        Assert.Equal({"", "109"}, {f.Durchmesser2.Text, f.Durchmesser1.Text})
        ' Ohne Vorauslegungsart kein D2, also weder τ2 noch a2.
        f = Betriebswerte.Betriebswerte_berechnet()
        Geometrie_berechnet(f, Sub(g) g.ComboBox5.SelectedIndex = -1)
        Assert.Equal({"", "", "109"}, {f.tau2.Text, f.aV2.Text, f.Durchmesser1.Text})
        ' c0m gelöscht und neu berechnet: Y_sch∞ und u2 bleiben stehen.
        f = Betriebswerte.Betriebswerte_berechnet()
        Geometrie_berechnet(f)
        f.mSaugseitenV.Text = ""
        f.Button10.PerformClick()
        Assert.Equal({"794,847", "32,702"}, {f.Label297.Text, f.uV2.Text})
    End Sub

    <Fact>
    Public Sub Saugkante_aus_Winkel_und_Geschwindigkeit()
        Dim f = NeuesForm1()
        f.beta1.Text = "18,187"
        f.uV1.Text = "16,437"
        ' berechne_beta1 takes no arguments and works on the form that NeuesForm1 made the default
        ' instance. With β1 18,187 and u1 16,437 it gives aV1 = 16,437 · tan 18,187° = 5,400.
        berechne_beta1()
        Assert.Equal("5,400", f.aV1.Text)
        f.uV1.Text = ""
        ' With u1 blank, the same call solves the other way: 5,400 / tan 18,187° = 16,437.
        berechne_beta1()
        Assert.Equal("16,437", f.uV1.Text)
        ' Schaufelzahl ohne D_SM bleibt aus.
        f.Durchmesser2.Text = "214"
        f.beta2.Text = "25"
        Schaufelzahl()
        Assert.Equal("0", f.z_La.Text)
    End Sub
End Class
