''' <summary>
''' Tests the Vorgaben page (tab 1) and the operating-value calculation on tab 2.
''' Betriebswerte_berechnet fills the standard example into a fresh Form1, lets a caller alter
''' inputs, then selects tab 2 and clicks Button4. The Abmessungen and Dateien tests start from the
''' form it returns. Other cases call argument-free procedures such as Berechne_Hoehen directly;
''' they rely on these acting on the default Form1 that NeuesForm1 set up. Expected texts use the
''' comma as decimal separator.
''' </summary>
Public Class Betriebswerte

    <Fact>
    Public Sub Medium_Wasser_oder_Sonstiges()
        Dim f = NeuesForm1()
        f.TabControl1.SelectedIndex = 1
        f.ComboBox1.SelectedIndex = 0
        Assert.True(f.combowassertemp.Visible And f.Labelwasserdichte.Visible And f.Labelwasserdruck.Visible)
        Assert.False(f.texttemp.Visible Or f.TextboxWasserdichte.Visible Or f.DruckDa.Visible)
        ' Index 3 of the water temperature list must give density 998,2 and vapour pressure 0,024,
        ' the same index the standard example uses.
        f.combowassertemp.SelectedIndex = 3
        Assert.Equal("998,2", f.Labelwasserdichte.Text)
        Assert.Equal("0,024", f.Labelwasserdruck.Text)
        f.ComboBox1.SelectedIndex = 1
        Assert.True(f.texttemp.Visible And f.TextboxWasserdichte.Visible And f.DruckDa.Visible)
        Assert.False(f.combowassertemp.Visible Or f.Labelwasserdichte.Visible)
    End Sub

    <Fact>
    Public Sub Antrieb_waehlt_die_Drehzahl()
        Dim f = NeuesForm1()
        f.TabControl1.SelectedIndex = 1
        f.ComboBox6.SelectedIndex = 0
        Assert.Equal("48", f.Label5.Text)
        f.ComboBox6.SelectedIndex = 1
        Assert.Equal("24", f.Label5.Text)
        Assert.False(f.Drehzahl.Visible)
        ' Text typed into the hidden Drehzahl box is expected to be cleared, together with Label5,
        ' when index 2 shows the box.
        f.Drehzahl.Text = "30"
        f.ComboBox6.SelectedIndex = 2
        Assert.True(f.Drehzahl.Visible)
        Assert.False(f.Label5.Visible)
        Assert.Equal("", f.Drehzahl.Text)
        Assert.Equal("", f.Label5.Text)
    End Sub

    <Fact>
    Public Sub Optionen_geben_genau_ihre_Eingaben_frei()
        Dim f = NeuesForm1()
        ' Each tuple is (option, inputs it must enable, inputs it must disable). Checking
        ' RadioButton6, for example, frees Hges and locks Y.
        Dim faelle = {
            (f.RadioButton6, {f.Hges}, {f.Y}), (f.RadioButton7, {f.Y}, {f.Hges}),
            (f.RadioButton3, {f.etaSL, f.verlSL}, {f.Hs}), (f.RadioButton4, {f.Hs, f.verlSL}, {f.etaSL}), (f.RadioButton5, {f.Hs, f.etaSL}, {f.verlSL}),
            (f.RadioButton10, {f.etaDL, f.verlDL}, {f.dHDL}), (f.RadioButton8, {f.dHDL, f.verlDL}, {f.etaDL}), (f.RadioButton9, {f.dHDL, f.etaDL}, {f.verlDL}),
            (f.RadioButton14, {f.HoeheNN}, {f.DruckUW}), (f.RadioButton13, {f.DruckUW}, {f.HoeheNN}),
            (f.RadioButton12, {f.V_pkt}, {f.V_pktLa}), (f.RadioButton11, {f.V_pktLa}, {f.V_pkt}),
            (f.RadioButton16, {f.zulSaughoehe}, {f.Halteenergie}), (f.RadioButton15, {f.Halteenergie}, {f.zulSaughoehe})}
        For Each fall In faelle
            fall.Item1.Checked = True
            ' The message names both the option and the text box, so a failing pair can be found
            ' among the fourteen cases.
            Assert.All(fall.Item2, Sub(t) Assert.True(t.Enabled, fall.Item1.Name & ": " & t.Name))
            Assert.All(fall.Item3, Sub(t) Assert.False(t.Enabled, fall.Item1.Name & ": " & t.Name))
        Next
    End Sub

    ''' <summary>Das Beispiel der Betriebswerte: Hges 50, ΔH_DL 45, V̇ 100, Wasser 20 °C, 2-poliger Motor.</summary>
    Shared Function Betriebswerte_berechnet(Optional abweichend As Action(Of Form1) = Nothing) As Form1
        Dim f = NeuesForm1()
        ' RadioButton6 and RadioButton9 make Hges, dHDL and etaDL inputs, which leaves Y and
        ' verlDL to be computed.
        f.RadioButton6.Checked = True
        f.RadioButton9.Checked = True
        f.Hges.Text = "50"
        f.dHDL.Text = "45"
        f.etaSL.Text = "0,9"
        f.etaDL.Text = "0,9"
        f.V_pkt.Text = "100"
        f.ComboBox1.SelectedIndex = 0
        f.combowassertemp.SelectedIndex = 3
        f.ComboBox6.SelectedIndex = 0
        f.eta_e.Text = "0,7"
        f.Stufenzahl.Text = "1"
        f.Flutzahl.Text = "1"
        f.Saugzahl.Text = "0,4"
        f.RadioButton14.Checked = True
        f.HoeheNN.Text = "100"
        f.GeschwUW.Text = "0"
        ' The change runs after every default and before the tab switch and click. This lets it
        ' clear or replace single inputs, or, as in Dateien, save the page before anything is
        ' calculated.
        If abweichend IsNot Nothing Then abweichend(f)
        f.TabControl1.SelectedIndex = 2
        f.Button4.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub Berechne_restliche_Betriebskennwerte()
        Dim f = Betriebswerte_berechnet()
        ' Worked: Y = 9,81 · 50 = 490,5; Hs = 50 − 45 = 5; P_e = 998,2 · 9,81 · 50 · (100 / 3600)
        ' / 0,7 W = 19 429 W. V_pktLa = 100 / 0,85 = 117,647, so a fresh form's Liefergrad is
        ' 0,85.
        Assert.Equal({"490,500", "5", "117,647", "0,077", "19,429", "1,001", "60,501", "3,310"},
                     {f.Y.Text, f.Hs.Text, f.V_pktLa.Text, f.spezDrehzahl.Text, f.P_e.Text, f.DruckUW.Text, f.Halteenergie.Text, f.zulSaughoehe.Text})
    End Sub

    <Fact>
    Public Sub Fehlende_oder_abweichende_Eingaben()
        ' Sonstiger Antrieb ohne Drehzahl: alles, was n braucht, bleibt leer, auch D_W,min am Regler.
        Dim f = Betriebswerte_berechnet(Sub(g) g.ComboBox6.SelectedIndex = 2)
        ' The shaft slider is moved after the calculation, so its handler runs without a speed,
        ' and WellenDmin must stay empty as well.
        Regler(f.TrackBar2, 15)
        Assert.Equal({"", "", "", "19,429"}, {f.spezDrehzahl.Text, f.Halteenergie.Text, f.WellenDmin.Text, f.P_e.Text})
        ' Stufenzahl aus ΔY: 490,5 / 245,25 sind genau 2 Stufen.
        f = Betriebswerte_berechnet(Sub(g)
                                        g.Stufenzahl.Text = ""
                                        g.Stufenarbeit.Text = "245,25"
                                    End Sub)
        Assert.Equal("2", f.Stufenzahl.Text)
        ' Wasser ohne Temperatur: keine Dichte, also keine Leistung und keine Saughöhe.
        f = Betriebswerte_berechnet(Sub(g)
                                        ' Blanking both water labels gives water with no
                                        ' temperature chosen. The 1000 typed in
                                        ' TextboxWasserdichte is not used for water, and the
                                        ' density label turns red.
                                        g.Labelwasserdichte.Text = ""
                                        g.Labelwasserdruck.Text = ""
                                        g.TextboxWasserdichte.Text = "1000"
                                    End Sub)
        Assert.Equal({"", ""}, {f.P_e.Text, f.zulSaughoehe.Text})
        Assert.Equal(Color.Red, f.Labelwasserdichte.ForeColor)
        ' Sonstiges Medium ohne Dampfdruck: Leistung ja, Saughöhe nein.
        f = Betriebswerte_berechnet(Sub(g)
                                        g.ComboBox1.SelectedIndex = 1
                                        g.TextboxWasserdichte.Text = "998,2"
                                    End Sub)
        ' Typing 998,2 as density gives the same P_e as water at index 3. With no vapour pressure
        ' in DruckDa, zulSaughoehe stays empty.
        Assert.Equal({"19,429", ""}, {f.P_e.Text, f.zulSaughoehe.Text})
    End Sub

    <Fact>
    Public Sub Druckleitungshoehe_aus_Gesamt_und_Saughoehe()
        Dim f = NeuesForm1()
        f.TabControl1.SelectedIndex = 1
        f.RadioButton6.Checked = True
        f.Hges.Text = "50"
        f.Hs.Text = "5"
        ' Called directly on the default form: dHDL = Hges − Hs = 50 − 5 = 45, and Y = 9,81 · 50 =
        ' 490,5.
        Berechne_Hoehen()
        Assert.Equal({"490,500", "45"}, {f.Y.Text, f.dHDL.Text})
    End Sub

    <Fact>
    Public Sub Liefergrad_folgt_dem_Regler()
        Dim f = NeuesForm1()
        ' TrackBar13 carries Liefergrad in thousandths, so 900 gives "0,9". V_pktLa then becomes
        ' 90 / 0,9 = 100.
        Regler(f.TrackBar13, 900)
        Assert.Equal("0,9", f.Liefergrad.Text)
        f.V_pkt.Text = "90"
        berechne_Laufraddurchsatz()
        Assert.Equal("100,000", f.V_pktLa.Text)
    End Sub

    <Fact>
    Public Sub Lupe_vergroessert_das_Wirkungsgraddiagramm()
        Dim f = NeuesForm1()
        Ausloesen(f.PictureBox14, "Click")
        Assert.True(Fenster.wirkungsgrade.Visible)
        ' The diagram window is closed so it does not stay open into later tests.
        Fenster.wirkungsgrade.Close()
    End Sub
End Class
