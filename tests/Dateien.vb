''' <summary>
''' Tests saving and loading values as semicolon-separated CSV files. The writers and lese_csv take
''' no arguments, so each test first sets the module-wide sdatei and datname, or dateipfad for
''' reading. Felder snapshots every control text on the four data pages. A save followed by a load
''' into a fresh form can then be compared field by field.
''' </summary>
Public Class Dateien

    Shared Function Felder(f As Form1) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)
        Dim sammeln As Action(Of Control) = Sub(c)
                                                Dim t = c.Text.Trim()
                                                ' Numbers pass through CDbl, so "490,500" as written
                                                ' and "490,5" as read back count as equal. When two
                                                ' controls share a name, the later one wins.
                                                d(c.Name) = If(IsNumeric(t), CDbl(t).ToString(), t)
                                                For Each k As Control In c.Controls
                                                    sammeln(k)
                                                Next
                                            End Sub
        ' Only pages 1 to 4 are read, leaving out Startseite and Hilfe.
        For i = 1 To 4
            sammeln(f.TabControl1.TabPages(i))
        Next
        Return d
    End Function

    <Fact>
    Public Sub Alles_sichern_und_wieder_laden()
        Dim f = Betriebswerte.Betriebswerte_berechnet()
        Regler(f.TrackBar2, 15)
        Ausloesen(f.TrackBar3, "Scroll")
        Abmessungen.Geometrie_berechnet(f)
        Regler(f.TrackBar13, 900)
        f.ComboBox2.SelectedIndex = 1
        Regler(f.TrackBar9, 6)
        ' The trailing slash is removed because the tests join paths with "/".
        sdatei = IO.Path.GetTempPath().TrimEnd("/"c)
        datname = "rundlauf"
        gesamtliste()
        Dim vorher = Felder(f)
        ' Rows are written as description; symbol; value; unit.
        Assert.Contains("gewaehlte Laufraddrehzahl; n; 48; 1/s", IO.File.ReadAllLines(sdatei & "/rundlauf.csv"))
        f = NeuesForm1()
        dateipfad = sdatei & "/rundlauf.csv"
        lese_csv()
        f.TabControl1.SelectedIndex = 3
        ' Page 3 is shown and pending messages are handled before the second snapshot is taken.
        Application.DoEvents()
        Assert.Equal(vorher, Felder(f))
    End Sub
    <Fact>
    Public Sub Halb_ausgefuellt_sichern_laden_und_weiterrechnen()
        sdatei = IO.Path.GetTempPath().TrimEnd("/"c)
        datname = "halb"
        ' gesamtliste runs as the builder's change, before Button4, so the file holds only the
        ' typed inputs.
        Betriebswerte.Betriebswerte_berechnet(Sub(g) gesamtliste())
        Dim f = NeuesForm1()
        dateipfad = sdatei & "/halb.csv"
        lese_csv()
        ' Die Optionen stehen nicht in der Datei; der Benutzer wählt sie wie vorher.
        f.RadioButton6.Checked = True
        f.RadioButton9.Checked = True
        f.RadioButton14.Checked = True
        f.TabControl1.SelectedIndex = 2
        f.Button4.PerformClick()
        ' After reloading, the recalculation gives the example's Y and P_e. zulTorsion stays empty
        ' because no shaft slider was moved.
        Assert.Equal({"490,500", "19,429", ""}, {f.Y.Text, f.P_e.Text, f.zulTorsion.Text})
    End Sub

    <Fact>
    Public Sub Seitenblaetter_mit_Ueberschrift_Zeilen_und_Einheiten()
        Dim f = Betriebswerte.Betriebswerte_berechnet()
        Abmessungen.Geometrie_berechnet(f)
        sdatei = IO.Path.GetTempPath().TrimEnd("/"c)
        ' Each entry is (writer, expected first line, one expected row). The CType on the first
        ' entry fixes the tuple type for the array. Sheet names and the blank unit are matched
        ' exactly as written.
        Dim blaetter = {(CType(AddressOf daten_lesen_vorgaben, Action), "Vorgaben", "Gesamtfoerderhoehe; H_ges; 50; m"),
                        (AddressOf daten_lesen_vorgaben, "Vorgaben", "gewaehlte Laufraddrehzahl; n; 48; 1/s"),
                        (AddressOf daten_lesen_Pumpenbauart, "Pumpenbauart", "Antriebsleistung; P_e; 19,429; kW"),
                        (AddressOf daten_lesen_Abmessungen1, "Abmessungen 1", "Schaufelfaktor; K; 6,5;  "),
                        (AddressOf daten_lesen_Abmessungen2, "Abmessungen2", "Relativstroemungswinkel; beta2; 25; °")}
        For Each blatt In blaetter
            datname = "blatt"
            blatt.Item1()
            ' Lines are split on CRLF, so the writers must end lines that way for zeilen(0) to be
            ' the heading.
            Dim zeilen = IO.File.ReadAllText(sdatei & "/blatt.csv").Split({vbCrLf}, StringSplitOptions.None)
            Assert.Equal(blatt.Item2, zeilen(0))
            Assert.Contains(blatt.Item3, zeilen)
        Next
    End Sub

    <Fact>
    Public Sub Anlagendatei_liefert_P_e()
        Dim f = NeuesForm1()
        f.ComboBox1.SelectedIndex = 1
        Dim datei = IO.Path.Combine(IO.Path.GetTempPath(), "anlage.txt")
        ' The plant file has a title line followed by name;value;unit rows. Only the P_e row is
        ' expected to reach the form.
        IO.File.WriteAllText(datei, "Anlage 1" & vbCrLf & "Q;3;m" & vbCrLf & "P_e;5,2;kW" & vbCrLf)
        Fenster.Dateiname.dName.Text = datei
        Daten_ablesen()
        Assert.Equal("5,2", f.P_e.Text)
    End Sub

    <Fact>
    Public Sub Diskette_setzt_ihr_Blatt_und_fragt_den_Dateinamen()
        Dim f = NeuesForm1()
        Dim symbole = {f.PictureBox4, f.PictureBox6, f.PictureBox8, f.PictureBox9}
        For i = 0 To 3
            Ausloesen(symbole(i), "Click")
            ' Each disk icon sets only its own tabb flag. The flags are module-wide, so they are
            ' reset after every click.
            Assert.Equal({i = 0, i = 1, i = 2, i = 3}, {tabb1, tabb2, tabb3, tabb4})
            Assert.True(Fenster.Dateiname.Visible)
            Fenster.Dateiname.Close()
            tabb1 = False : tabb2 = False : tabb3 = False : tabb4 = False
        Next
    End Sub
End Class
