' Exports the pump design values shown on Form1 into semicolon-separated text files. Dateiwahl
' lets the user pick a target folder and stores it in sdatei. Each export routine then builds the
' path sdatei\datname.csv, so both sdatei and datname must be set before any export runs. Four
' routines each write one section (Vorgaben, Pumpenbauart, Abmessungen 1, Abmessungen2), and
' gesamtliste writes a project header followed by all four sections into a single file. Every
' routine reads control texts straight from the Form1 default instance, pairs them with fixed
' heading, symbol and unit lists, and writes one row per value.
Imports System.IO

Module csv_schreiben

    ''' <summary>
    ''' Opens the folder dialog on Form1 and stores the chosen folder in sdatei, which every export
    ''' routine below uses as its target directory.
    ''' </summary>
    Public Sub Dateiwahl()
        With Form1.FolderBrowserDialog1
            ' The dialog tree is rooted at the desktop, and the preset SelectedPath only marks the
            ' starting selection inside that tree.
            .RootFolder = Environment.SpecialFolder.Desktop
            .SelectedPath = "c:\windows"
            .Description = "Select the source directory"
            ' sdatei changes only when the user confirms with OK. On Cancel or close it keeps its
            ' previous value, so a later export still writes to the old folder.
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                sdatei = .SelectedPath
            End If
        End With
    End Sub

    ''' <summary>
    ''' Writes the "Vorgaben" section alone. It collects 24 control texts from Form1 into Spalte and
    ''' writes one row per index into sdatei\datname.csv, replacing any earlier content of that
    ''' file.
    ''' </summary>
    Public Sub daten_lesen_vorgaben()
        ' The upper bound 23 gives 24 slots, indices 0 to 23. This matches the 24 items each of
        ' the three lists below yields and the loop range used when writing.
        Dim Spalte(23) As String

        Dim Ueberschrift1, label1, einheit1 As String
        Dim Ueberschrift(), Label(), einheit() As String

        ' The heading, symbol and unit strings are parallel lists: item i of each belongs to
        ' Spalte(i). Each string must split into at least 24 items in the same order. Otherwise
        ' the write loop indexes past the end of one of the arrays, or it pairs values with the
        ' wrong headings.
        Ueberschrift1 = "Gesamtfoerderhoehe, Spezifische Stutzenarbeit, Saughoehe, Saugleitungswiderstand, Saugleitungsverluste, Hoehenunterschied in der Druckleitung, Druckleitungswiderstand, Druckleitungsverluste, Stroemungsgeschwindigkeit des Unterwassers, Hoehe ueber NN, Druck des Unterwassers, Medium, Temperatur, Dichte, Dampfdruck, Liefergrad, Volumendurchsatz, Laufraddurchsatz, maximal zulaessige Saughoehe, spezifische Maschinenhalteenergie, Richtwert fuer Laufraddrehzahl, Motorbauart, gewaehlte Laufraddrehzahl, Saugzahl"
        Ueberschrift = Split(Ueberschrift1, ", ")
        ' Split cuts on ", " exactly, so a gap written as ",  ," (comma plus two spaces) becomes
        ' an item holding one space. Medium (index 11) and Motorbauart (index 21) therefore carry
        ' a blank symbol rather than shifting the later items.
        label1 = "H_ges, y, H_s, eta_SL, Y_vSL, dH_DL, eta_DL, Y_vDL, c_UW, z, p_UW,  , T, rho, p_Da, Lambda_L, V_pkt, V_pktLa, H_sMax, Y_HM, n,  , n, S_y"
        Label = Split(label1, ", ")
        ' The trailing ", " after the last "1/s" adds a final empty item. That makes this list 24
        ' long as well, so Saugzahl at index 23 gets an empty unit instead of raising an
        ' out-of-range error when the row is written.
        einheit1 = "m, m^2/s^2, m,  , m^2/s^2, m,  , m^2/s^2, m/s, m, bar,  , °C, kg/m^3, bar,  , m^3/h, m^3/h, m, m^2/s^2, 1/s,  , 1/s, "
        einheit = Split(einheit1, ", ")

        ' In this section an empty text box is stored as a single space, so the value field in the
        ' row is still separated from its neighbours by visible blanks. For example, the row
        ' becomes "Gesamtfoerderhoehe; H_ges;  ; m".
        If Form1.Hges.Text = "" Then
            Spalte(0) = " "
        Else
            Spalte(0) = Form1.Hges.Text
        End If
        If Form1.Y.Text = "" Then
            Spalte(1) = " "
        Else
            Spalte(1) = Form1.Y.Text
        End If
        If Form1.Hs.Text = "" Then
            Spalte(2) = " "
        Else
            Spalte(2) = Form1.Hs.Text
        End If
        If Form1.etaSL.Text = "" Then
            Spalte(3) = " "
        Else
            Spalte(3) = Form1.etaSL.Text
        End If
        If Form1.verlSL.Text = "" Then
            Spalte(4) = " "
        Else
            Spalte(4) = Form1.verlSL.Text
        End If
        If Form1.dHDL.Text = "" Then
            Spalte(5) = " "
        Else
            Spalte(5) = Form1.dHDL.Text
        End If
        If Form1.etaDL.Text = "" Then
            Spalte(6) = " "
        Else
            Spalte(6) = Form1.etaDL.Text
        End If
        If Form1.verlDL.Text = "" Then
            Spalte(7) = " "
        Else
            Spalte(7) = Form1.verlDL.Text
        End If
        If Form1.GeschwUW.Text = "" Then
            Spalte(8) = " "
        Else
            Spalte(8) = Form1.GeschwUW.Text
        End If
        If Form1.HoeheNN.Text = "" Then
            Spalte(9) = " "
        Else
            Spalte(9) = Form1.HoeheNN.Text
        End If
        If Form1.DruckUW.Text = "" Then
            Spalte(10) = " "
        Else
            Spalte(10) = Form1.DruckUW.Text
        End If
        ' The combo box prompt text "Wählen..." counts as no selection and is written as a blank,
        ' just like an empty box. Any other text, including text typed into the box, is exported
        ' as it stands.
        If Form1.ComboBox1.Text = "" Then
            Spalte(11) = " "
        Else
            If Form1.ComboBox1.Text = "Wählen..." Then
                Spalte(11) = " "
            Else
                Spalte(11) = Form1.ComboBox1.Text
            End If
        End If
        If Form1.combowassertemp.Text = "" Then
            Spalte(12) = " "
        Else
            If Form1.combowassertemp.Text = "Wählen..." Then
                Spalte(12) = " "
            Else
                Spalte(12) = Form1.combowassertemp.Text
            End If
        End If
        ' The selected medium decides where density and vapour pressure are read. Index 0 takes
        ' the two display labels, and index 1 takes the editable text boxes. Any other index, such
        ' as -1 when nothing is selected, leaves Spalte(13) and Spalte(14) as Nothing. The &
        ' concatenation turns Nothing into an empty string, so those rows get an empty value
        ' field.
        Select Case Form1.ComboBox1.SelectedIndex
            Case 0
                If Form1.Labelwasserdichte.Text = "" Then
                    Spalte(13) = " "
                Else
                    Spalte(13) = Form1.Labelwasserdichte.Text
                End If
                If Form1.Labelwasserdruck.Text = "" Then
                    Spalte(14) = " "
                Else
                    Spalte(14) = Form1.Labelwasserdruck.Text
                End If
            Case 1
                If Form1.TextboxWasserdichte.Text = "" Then
                    Spalte(13) = " "
                Else
                    Spalte(13) = Form1.TextboxWasserdichte.Text
                End If
                If Form1.DruckDa.Text = "" Then
                    Spalte(14) = " "
                Else
                    Spalte(14) = Form1.DruckDa.Text
                End If
        End Select
        If Form1.Liefergrad.Text = "" Then
            Spalte(15) = " "
        Else
            Spalte(15) = Form1.Liefergrad.Text
        End If
        If Form1.V_pkt.Text = "" Then
            Spalte(16) = " "
        Else
            Spalte(16) = Form1.V_pkt.Text
        End If
        If Form1.V_pktLa.Text = "" Then
            Spalte(17) = " "
        Else
            Spalte(17) = Form1.V_pktLa.Text
        End If
        If Form1.zulSaughoehe.Text = "" Then
            Spalte(18) = " "
        Else
            Spalte(18) = Form1.zulSaughoehe.Text
        End If
        If Form1.Halteenergie.Text = "" Then
            Spalte(19) = " "
        Else
            Spalte(19) = Form1.Halteenergie.Text
        End If
        If Form1.nmax.Text = "" Then
            Spalte(20) = " "
        Else
            Spalte(20) = Form1.nmax.Text
        End If
        If Form1.ComboBox6.Text = "" Then
            Spalte(21) = " "
        Else
            ' This combo box uses a different prompt text ("Bitte wählen...") than the medium and
            ' temperature boxes, so each prompt string must match its own control exactly to be
            ' blanked.
            If Form1.ComboBox6.Text = "Bitte wählen..." Then
                Spalte(21) = " "
            Else
                Spalte(21) = Form1.ComboBox6.Text
            End If
        End If
        ' The chosen speed depends on the motor type index. Indices 0 and 1 both read Label5, and
        ' index 2 reads the Drehzahl box. With no selection Spalte(22) stays Nothing and is
        ' written as an empty value.
        Select Case Form1.ComboBox6.SelectedIndex
            Case 0
                If Form1.Label5.Text = "" Then
                    Spalte(22) = " "
                Else
                    Spalte(22) = Form1.Label5.Text
                End If
            Case 1
                If Form1.Label5.Text = "" Then
                    Spalte(22) = " "
                Else
                    Spalte(22) = Form1.Label5.Text
                End If
            Case 2
                If Form1.Drehzahl.Text = "" Then
                    Spalte(22) = " "
                Else
                    Spalte(22) = Form1.Drehzahl.Text
                End If
        End Select
        If Form1.Saugzahl.Text = "" Then
            Spalte(23) = " "
        Else
            Spalte(23) = Form1.Saugzahl.Text
        End If
        ' StreamWriter with only a path creates or overwrites the file, so each section routine
        ' replaces what an earlier one wrote to the same sdatei\datname.csv. Use gesamtliste to
        ' get all sections in one file. A missing folder or a locked file raises an exception
        ' here, before anything is written.
        Dim writer As New System.IO.StreamWriter(sdatei & "\" & datname & ".csv")
        ' Forces CR LF line ends for every WriteLine, independent of the platform default.
        writer.NewLine = vbCrLf
        ' The section title and a line holding one space come before the data rows, so a reader
        ' finds the title on the first line and the rows from the third.
        writer.WriteLine("Vorgaben")
        writer.WriteLine(" ")
        For i = 0 To 23
            ' Each row has four fields joined by "; ": heading, symbol, value, unit. For example,
            ' Hges = "12.5" gives "Gesamtfoerderhoehe; H_ges; 12.5; m". A value that itself
            ' contains a semicolon would add a field, because nothing is quoted.
            writer.WriteLine(Ueberschrift(i) & "; " & Label(i) & "; " & Spalte(i) & "; " & einheit(i))
        Next i
        ' Close flushes the buffered rows to disk and releases the file. If an exception occurs
        ' between opening and this line, the rows written so far may never reach the file.
        writer.Close()
    End Sub

    ''' <summary>
    ''' Writes the "Pumpenbauart" section alone, using the same row format and the same overwrite
    ''' behaviour as daten_lesen_vorgaben. It has nine values, indices 0 to 8.
    ''' </summary>
    Public Sub daten_lesen_Pumpenbauart()
        Dim Spalte(8) As String

        Dim Ueberschrift1, label1, einheit1 As String
        Dim Ueberschrift(), Label(), einheit() As String

        ' All three lists must split into at least nine items each, because the loop reads indices
        ' 0 to 8 from every array.
        Ueberschrift1 = "Spezifische Drehzahl, Stufenzahl, Spezifische Stufenarbeit, Spez. Drehzahl der Maschine, Flutzahl, Volumendurchsatz je Flut, effektiver Pumpenwirkungsgrad, Schauflungswirkungsgrad, Antriebsleistung"
        Ueberschrift = Split(Ueberschrift1, ", ")
        label1 = "n_y, i, dY, n_yM, j, V_pktFlut, eta_e, eta_sch, P_e"
        Label = Split(label1, ", ")
        ' The blank items for the count values (stage count, flow count) and the two efficiencies
        ' keep the unit list aligned with the headings. For example, index 1, Stufenzahl, gets the
        ' unit " ".
        einheit1 = "1/s,  , m^2/s^2, 1/s,  , m^3/h,  ,  , kW"
        einheit = Split(einheit1, ", ")

        ' As in Vorgaben, an empty box becomes one space, not an empty string.
        If Form1.spezDrehzahl.Text = "" Then
            Spalte(0) = " "
        Else
            Spalte(0) = Form1.spezDrehzahl.Text
        End If
        If Form1.Stufenzahl.Text = "" Then
            Spalte(1) = " "
        Else
            Spalte(1) = Form1.Stufenzahl.Text
        End If
        If Form1.Stufenarbeit.Text = "" Then
            Spalte(2) = " "
        Else
            Spalte(2) = Form1.Stufenarbeit.Text
        End If
        If Form1.SpezDrehzahlM.Text = "" Then
            Spalte(3) = " "
        Else
            Spalte(3) = Form1.SpezDrehzahlM.Text
        End If
        If Form1.Flutzahl.Text = "" Then
            Spalte(4) = " "
        Else
            Spalte(4) = Form1.Flutzahl.Text
        End If
        If Form1.VFlut.Text = "" Then
            Spalte(5) = " "
        Else
            Spalte(5) = Form1.VFlut.Text
        End If
        If Form1.eta_e.Text = "" Then
            Spalte(6) = " "
        Else
            Spalte(6) = Form1.eta_e.Text
        End If
        If Form1.eta_sch.Text = "" Then
            Spalte(7) = " "
        Else
            Spalte(7) = Form1.eta_sch.Text
        End If
        If Form1.P_e.Text = "" Then
            Spalte(8) = " "
        Else
            Spalte(8) = Form1.P_e.Text
        End If
        ' Opening here overwrites any earlier export under the same sdatei and datname.
        Dim writer As New System.IO.StreamWriter(sdatei & "\" & datname & ".csv")
        writer.NewLine = vbCrLf
        writer.WriteLine("Pumpenbauart")
        writer.WriteLine(" ")
        ' The loop writes exactly nine rows with no gaps, so the order of the lists above is also
        ' the row order in the file.
        For i = 0 To 8
            writer.WriteLine(Ueberschrift(i) & "; " & Label(i) & "; " & Spalte(i) & "; " & einheit(i))
        Next i
        writer.Close()
    End Sub

    ''' <summary>
    ''' Writes the "Abmessungen 1" section alone. It writes the indexed rows in three runs (0–7,
    ''' 11–14, 16–19) and puts raw combo box lines where indices 8–10 and 15 would be.
    ''' </summary>
    Public Sub daten_lesen_Abmessungen1()
        Dim Spalte(19) As String

        Dim Ueberschrift1, label1, einheit1 As String
        Dim Ueberschrift(), Label(), einheit() As String

        ' The "-" headings at indices 8, 9, 10 and 15 hold those positions so that later indices
        ' still line up with Spalte. For example, Schaufeldicke1 stays at 11 and
        ' Minderleistungsfaktor at 16.
        Ueberschrift1 = "zulaessige Torsionsspannung, min. Wellendurchmesser, gewaehlter Wellendurchmesser, gewaehlter Nabendurchmesser, Einlaufziffer, meridiane Saugseitengeschwindigkeit, Saugmundgeschwindigkeit, Saugmunddurchmesser, -, -, -, Schaufeldicke1, Schaufeldicke2, Schaufelfaktor, Schaufelzahl, -, Minderleistungsfaktor, Relativstroemungswinkel, Druckziffer, Vorauswahl Durchmesser"
        Ueberschrift = Split(Ueberschrift1, ", ")
        label1 = "tau_zul, D_Wmin, D_W, D_N, epsilon, c_0m, c_SM, D_SM,  ,  ,  , s_1, s_2, K, z_La,  , k_M, beta_2, psi, D_2"
        Label = Split(label1, ", ")
        ' The only non-blank units after index 7 are "°" at 17 (Relativstroemungswinkel) and "mm"
        ' at 19 (Vorauswahl Durchmesser). Count the items carefully when you change this string,
        ' since all the blanks look alike.
        einheit1 = "N/m^2, mm, mm, mm,  , m/s, m/s, mm,  ,  ,  ,  ,  ,  ,  ,  ,  , °,  , mm"
        einheit = Split(einheit1, ", ")

        If Form1.zulTorsion.Text = "" Then
            ' Unlike the first two sections, empty boxes here become an empty string. A missing
            ' value therefore yields "heading; symbol; ; unit" with nothing between the
            ' separators.
            Spalte(0) = ""
        Else
            Spalte(0) = Form1.zulTorsion.Text
        End If
        If Form1.WellenDmin.Text = "" Then
            Spalte(1) = ""
        Else
            Spalte(1) = Form1.WellenDmin.Text
        End If
        If Form1.WellenD.Text = "" Then
            Spalte(2) = ""
        Else
            Spalte(2) = Form1.WellenD.Text
        End If
        If Form1.NabenD.Text = "" Then
            Spalte(3) = ""
        Else
            Spalte(3) = Form1.NabenD.Text
        End If
        If Form1.Einlaufziffer.Text = "" Then
            Spalte(4) = ""
        Else
            Spalte(4) = Form1.Einlaufziffer.Text
        End If
        If Form1.mSaugseitenV.Text = "" Then
            Spalte(5) = ""
        Else
            Spalte(5) = Form1.mSaugseitenV.Text
        End If
        If Form1.SaugmundV.Text = "" Then
            Spalte(6) = ""
        Else
            Spalte(6) = Form1.SaugmundV.Text
        End If
        If Form1.SaugmundD.Text = "" Then
            Spalte(7) = ""
        Else
            Spalte(7) = Form1.SaugmundD.Text
        End If
        ' Slots 8 to 10 are filled only so that the array has no Nothing entries. The write loops
        ' step around these indices and output combo box text instead.
        Spalte(8) = ""
        Spalte(9) = ""
        Spalte(10) = ""
        ' Index 11 is read from Label292 and index 12 from Label130. These are display labels, so
        ' the exported blade thicknesses are whatever text those labels currently show.
        If Form1.Label292.Text = "" Then
            Spalte(11) = ""
        Else
            Spalte(11) = Form1.Label292.Text
        End If
        If Form1.Label130.Text = "" Then
            Spalte(12) = ""
        Else
            Spalte(12) = Form1.Label130.Text
        End If
        If Form1.K_sch.Text = "" Then
            Spalte(13) = ""
        Else
            Spalte(13) = Form1.K_sch.Text
        End If
        If Form1.z_La.Text = "" Then
            Spalte(14) = ""
        Else
            Spalte(14) = Form1.z_La.Text
        End If
        ' Index 15 is handled the same way as 8 to 10: its place in the file is taken by the
        ' ComboBox5 line.
        Spalte(15) = ""
        If Form1.k_M.Text = "" Then
            Spalte(16) = ""
        Else
            Spalte(16) = Form1.k_M.Text
        End If
        If Form1.Beta2v.Text = "" Then
            Spalte(17) = ""
        Else
            Spalte(17) = Form1.Beta2v.Text
        End If
        If Form1.Label172.Text = "" Then
            Spalte(18) = ""
        Else
            Spalte(18) = Form1.Label172.Text
        End If
        If Form1.Label137.Text = "" Then
            Spalte(19) = ""
        Else
            Spalte(19) = Form1.Label137.Text
        End If

        ' The file is opened only after all values are collected, so any exception while reading
        ' the controls leaves the previous file untouched.
        Dim writer As New System.IO.StreamWriter(sdatei & "\" & datname & ".csv")
        writer.NewLine = vbCrLf
        writer.WriteLine("Abmessungen 1")
        writer.WriteLine(" ")
        ' The first run covers the shaft, hub and suction mouth values, indices 0 to 7.
        For i = 0 To 7
            writer.WriteLine(Ueberschrift(i) & "; " & Label(i) & "; " & Spalte(i) & "; " & einheit(i))
        Next i
        ' These three combo box texts are written as whole lines with no "; " separators, so each
        ' of these rows has a single field. The prompt texts are not filtered out here, so an
        ' unselected box writes its prompt text as it stands.
        writer.WriteLine(Form1.ComboBox3.Text)
        writer.WriteLine(Form1.ComboBox4.Text)
        writer.WriteLine(Form1.ComboBox2.Text)
        ' The second run resumes at index 11, after the three combo lines, and covers the blade
        ' thicknesses, blade factor and blade count.
        For i = 11 To 14
            writer.WriteLine(Ueberschrift(i) & "; " & Label(i) & "; " & Spalte(i) & "; " & einheit(i))
        Next i
        ' ComboBox5 fills the position of index 15 as a single-field line, between blade count and
        ' k_M.
        writer.WriteLine(Form1.ComboBox5.Text)
        ' The last run writes indices 16 to 19, ending with the preselected diameter in mm.
        For i = 16 To 19
            writer.WriteLine(Ueberschrift(i) & "; " & Label(i) & "; " & Spalte(i) & "; " & einheit(i))
        Next i

        writer.Close()
    End Sub

    ''' <summary>
    ''' Writes the "Abmessungen2" section alone. It has 23 values, indices 0 to 22, grouped in the
    ''' file under a suction edge marker, a pressure edge marker and a final block.
    ''' </summary>
    Public Sub daten_lesen_Abmessungen2()
        Dim Spalte(22) As String

        Dim Ueberschrift1, label1, einheit1 As String
        Dim Ueberschrift(), Label(), einheit() As String

        ' Several headings occur twice, for example Laufradbreite at 1 and 9 and
        ' Umfangsgeschwindigkeit at 2 and 10. Rows are told apart by their symbol and by the
        ' Saugkante or Druckkante line above them, not by the heading text.
        Ueberschrift1 = "Saugkantendurchmesser, Laufradbreite, Umfangsgeschwindigkeit, Absolutgeschwindigkeit, Relativgeschwindigkeit, Absolutstroemungswinkel, Relativstroemungswinkel, Schaufelverengungsfaktor, Druckkantendurchmesser, Laufradbreite, Umfangsgeschwindigkeit, Absolutgeschwindigkeit, Absolutgeschwindigkeit, Relativgeschwindigkeit, Relativstroemungswinkel, Absolutstroemungswinkel, Schaufelverengungsfaktor, Durchmesserverhaeltnis, Schaufelwinkelbeiwert, Modifizierter Schaufelwinkelbeiwert, Minderarbeitsfaktor, Arbeitsminderungszahl, spez. theor. Arbeit"
        Ueberschrift = Split(Ueberschrift1, ", ")
        ' The symbol for index 12 is c2m while its heading repeats "Absolutgeschwindigkeit". Match
        ' rows by position or symbol when reading the file back.
        label1 = "D1, b1, u1, c1, w1, alpha1, beta1, tau1, D2, b2, u2, c2, c2m, w2, beta2, alpha2, tau2, D1/D2, psi', psi'_korr, k_M, p, Y_schUnendl."
        Label = Split(label1, ", ")
        ' Units follow the same grouping: lengths in mm, speeds in m/s and angles in ° for both
        ' edges. Index 22 alone carries m^2/s^2.
        einheit1 = "mm, mm, m/s, m/s, m/s, °, °,  , mm, mm, m/s, m/s, m/s, m/s, °, °,  ,  ,  ,  ,  ,  , m^2/s^2"
        einheit = Split(einheit1, ", ")

        If Form1.Durchmesser1.Text = "" Then
            Spalte(0) = ""
        Else
            Spalte(0) = Form1.Durchmesser1.Text
        End If
        If Form1.Breite1.Text = "" Then
            Spalte(1) = ""
        Else
            Spalte(1) = Form1.Breite1.Text
        End If
        If Form1.uV1.Text = "" Then
            Spalte(2) = ""
        Else
            Spalte(2) = Form1.uV1.Text
        End If
        If Form1.aV1.Text = "" Then
            Spalte(3) = ""
        Else
            Spalte(3) = Form1.aV1.Text
        End If
        If Form1.rV1.Text = "" Then
            Spalte(4) = ""
        Else
            Spalte(4) = Form1.rV1.Text
        End If
        ' Index 5, alpha1, is not read from any control: the fixed text "90" is written with unit
        ' "°" on every export.
        Spalte(5) = "90"
        If Form1.beta1.Text = "" Then
            Spalte(6) = ""
        Else
            Spalte(6) = Form1.beta1.Text
        End If
        If Form1.tau1.Text = "" Then
            Spalte(7) = ""
        Else
            Spalte(7) = Form1.tau1.Text
        End If
        If Form1.Durchmesser2.Text = "" Then
            Spalte(8) = ""
        Else
            Spalte(8) = Form1.Durchmesser2.Text
        End If
        If Form1.Breite2.Text = "" Then
            Spalte(9) = ""
        Else
            Spalte(9) = Form1.Breite2.Text
        End If
        If Form1.uV2.Text = "" Then
            Spalte(10) = ""
        Else
            Spalte(10) = Form1.uV2.Text
        End If
        If Form1.aV2.Text = "" Then
            Spalte(11) = ""
        Else
            Spalte(11) = Form1.aV2.Text
        End If
        ' Index 12 comes from a control named TextBox68, which sits between aV2 and rV2 in the
        ' list of velocity values.
        If Form1.TextBox68.Text = "" Then
            Spalte(12) = ""
        Else
            Spalte(12) = Form1.TextBox68.Text
        End If
        If Form1.rV2.Text = "" Then
            Spalte(13) = ""
        Else
            Spalte(13) = Form1.rV2.Text
        End If
        If Form1.beta2.Text = "" Then
            Spalte(14) = ""
        Else
            Spalte(14) = Form1.beta2.Text
        End If
        If Form1.alpha2.Text = "" Then
            Spalte(15) = ""
        Else
            Spalte(15) = Form1.alpha2.Text
        End If
        If Form1.tau2.Text = "" Then
            Spalte(16) = ""
        Else
            Spalte(16) = Form1.tau2.Text
        End If
        ' Indices 17 to 22 are read from display labels, so they export whatever those labels
        ' currently show, including an empty text if nothing has been calculated.
        If Form1.Label182.Text = "" Then
            Spalte(17) = ""
        Else
            Spalte(17) = Form1.Label182.Text
        End If
        If Form1.Label183.Text = "" Then
            Spalte(18) = ""
        Else
            Spalte(18) = Form1.Label183.Text
        End If
        If Form1.Label184.Text = "" Then
            Spalte(19) = ""
        Else
            Spalte(19) = Form1.Label184.Text
        End If
        If Form1.Label293.Text = "" Then
            Spalte(20) = ""
        Else
            Spalte(20) = Form1.Label293.Text
        End If
        If Form1.Label241.Text = "" Then
            Spalte(21) = ""
        Else
            Spalte(21) = Form1.Label241.Text
        End If
        If Form1.Label297.Text = "" Then
            Spalte(22) = ""
        Else
            Spalte(22) = Form1.Label297.Text
        End If

        Dim writer As New System.IO.StreamWriter(sdatei & "\" & datname & ".csv")
        writer.NewLine = vbCrLf
        ' The title here has no space before the 2, unlike "Abmessungen 1". Any reader that finds
        ' sections by their title line must match each spelling exactly.
        writer.WriteLine("Abmessungen2")
        writer.WriteLine(" ")
        ' The marker lines "Saugkante" and "Druckkante" have no separators, and they split the
        ' first 17 rows into suction edge (0–7) and pressure edge (8–16).
        writer.WriteLine("Saugkante")
        For i = 0 To 7
            writer.WriteLine(Ueberschrift(i) & "; " & Label(i) & "; " & Spalte(i) & "; " & einheit(i))
        Next i
        writer.WriteLine("Druckkante")
        For i = 8 To 16
            writer.WriteLine(Ueberschrift(i) & "; " & Label(i) & "; " & Spalte(i) & "; " & einheit(i))
        Next i
        ' A line holding one space separates the pressure edge rows from the closing block of
        ' ratios and coefficients, indices 17 to 22.
        writer.WriteLine(" ")
        For i = 17 To 22
            writer.WriteLine(Ueberschrift(i) & "; " & Label(i) & "; " & Spalte(i) & "; " & einheit(i))
        Next i
        writer.Close()
    End Sub

    ''' <summary>
    ''' Writes one combined file. It starts with a three-line project header, then gives all four
    ''' sections in the order Vorgaben, Pumpenbauart, Abmessungen 1, Abmessungen2. Each section's
    ''' rows match what the single-section routine writes.
    ''' </summary>
    Public Sub gesamtliste()
        ' The writer is opened once, before any values are read. This replaces the target file at
        ' the start, and every section below appends to the same stream until the final Close.
        Dim writer As New System.IO.StreamWriter(sdatei & "\" & datname & ".csv")
        writer.NewLine = vbCrLf

        ' Each header line keeps its label even when the field is empty, so the first three lines
        ' of the file always start with "Projekt: ", "Bearbeiter: " and "Datum: ".
        If Form1.Projekt.Text = "" Then
            writer.WriteLine("Projekt: ")
        Else
            writer.WriteLine("Projekt: " & Form1.Projekt.Text)
        End If
        If Form1.Bearbeiter.Text = "" Then
            writer.WriteLine("Bearbeiter: ")
        Else
            writer.WriteLine("Bearbeiter: " & Form1.Bearbeiter.Text)
        End If
        If Form1.Datum.Text = "" Then
            writer.WriteLine("Datum: ")
        Else
            writer.WriteLine("Datum: " & Form1.Datum.Text)
        End If
        ' Two lines holding one space each separate the header from the first section title.
        writer.WriteLine(" ")
        writer.WriteLine(" ")

        ' Vorgaben
        Dim Spalte(23) As String

        ' Ueberschrift1, label1, einheit1 and the three split arrays are declared once and reused
        ' for every section. Each section must assign and split its own strings before its write
        ' loop, or it would pair its values with the previous section's headings.
        Dim Ueberschrift1, label1, einheit1 As String
        Dim Ueberschrift(), Label(), einheit() As String

        ' These lists must stay identical to the ones in daten_lesen_vorgaben, so that the
        ' combined file and the single-section file carry the same rows.
        Ueberschrift1 = "Gesamtfoerderhoehe, Spezifische Stutzenarbeit, Saughoehe, Saugleitungswiderstand, Saugleitungsverluste, Hoehenunterschied in der Druckleitung, Druckleitungswiderstand, Druckleitungsverluste, Stroemungsgeschwindigkeit des Unterwassers, Hoehe ueber NN, Druck des Unterwassers, Medium, Temperatur, Dichte, Dampfdruck, Liefergrad, Volumendurchsatz, Laufraddurchsatz, maximal zulaessige Saughoehe, spezifische Maschinenhalteenergie, Richtwert fuer Laufraddrehzahl, Motorbauart, gewaehlte Laufraddrehzahl, Saugzahl"
        Ueberschrift = Split(Ueberschrift1, ", ")
        label1 = "H_ges, y, H_s, eta_SL, Y_vSL, dH_DL, eta_DL, Y_vDL, c_UW, z, p_UW,  , T, rho, p_Da, Lambda_L, V_pkt, V_pktLa, H_sMax, Y_HM, n,  , n, S_y"
        Label = Split(label1, ", ")
        einheit1 = "m, m^2/s^2, m,  , m^2/s^2, m,  , m^2/s^2, m/s, m, bar,  , °C, kg/m^3, bar,  , m^3/h, m^3/h, m, m^2/s^2, 1/s,  , 1/s, "
        einheit = Split(einheit1, ", ")

        If Form1.Hges.Text = "" Then
            Spalte(0) = " "
        Else
            Spalte(0) = Form1.Hges.Text
        End If
        If Form1.Y.Text = "" Then
            Spalte(1) = " "
        Else
            Spalte(1) = Form1.Y.Text
        End If
        If Form1.Hs.Text = "" Then
            Spalte(2) = " "
        Else
            Spalte(2) = Form1.Hs.Text
        End If
        If Form1.etaSL.Text = "" Then
            Spalte(3) = " "
        Else
            Spalte(3) = Form1.etaSL.Text
        End If
        If Form1.verlSL.Text = "" Then
            Spalte(4) = " "
        Else
            Spalte(4) = Form1.verlSL.Text
        End If
        If Form1.dHDL.Text = "" Then
            Spalte(5) = " "
        Else
            Spalte(5) = Form1.dHDL.Text
        End If
        If Form1.etaDL.Text = "" Then
            Spalte(6) = " "
        Else
            Spalte(6) = Form1.etaDL.Text
        End If
        If Form1.verlDL.Text = "" Then
            Spalte(7) = " "
        Else
            Spalte(7) = Form1.verlDL.Text
        End If
        If Form1.GeschwUW.Text = "" Then
            Spalte(8) = " "
        Else
            Spalte(8) = Form1.GeschwUW.Text
        End If
        If Form1.HoeheNN.Text = "" Then
            Spalte(9) = " "
        Else
            Spalte(9) = Form1.HoeheNN.Text
        End If
        If Form1.DruckUW.Text = "" Then
            Spalte(10) = " "
        Else
            Spalte(10) = Form1.DruckUW.Text
        End If
        If Form1.ComboBox1.Text = "" Then
            Spalte(11) = " "
        Else
            If Form1.ComboBox1.Text = "Wählen..." Then
                Spalte(11) = " "
            Else
                Spalte(11) = Form1.ComboBox1.Text
            End If
        End If
        If Form1.combowassertemp.Text = "" Then
            Spalte(12) = " "
        Else
            If Form1.combowassertemp.Text = "Wählen..." Then
                Spalte(12) = " "
            Else
                Spalte(12) = Form1.combowassertemp.Text
            End If
        End If
        ' Same selection as in daten_lesen_vorgaben. With no medium selected, the density and
        ' vapour pressure rows get an empty value field.
        Select Case Form1.ComboBox1.SelectedIndex
            Case 0
                If Form1.Labelwasserdichte.Text = "" Then
                    Spalte(13) = " "
                Else
                    Spalte(13) = Form1.Labelwasserdichte.Text
                End If
                If Form1.Labelwasserdruck.Text = "" Then
                    Spalte(14) = " "
                Else
                    Spalte(14) = Form1.Labelwasserdruck.Text
                End If
            Case 1
                If Form1.TextboxWasserdichte.Text = "" Then
                    Spalte(13) = " "
                Else
                    Spalte(13) = Form1.TextboxWasserdichte.Text
                End If
                If Form1.DruckDa.Text = "" Then
                    Spalte(14) = " "
                Else
                    Spalte(14) = Form1.DruckDa.Text
                End If
        End Select
        If Form1.Liefergrad.Text = "" Then
            Spalte(15) = " "
        Else
            Spalte(15) = Form1.Liefergrad.Text
        End If
        If Form1.V_pkt.Text = "" Then
            Spalte(16) = " "
        Else
            Spalte(16) = Form1.V_pkt.Text
        End If
        If Form1.V_pktLa.Text = "" Then
            Spalte(17) = " "
        Else
            Spalte(17) = Form1.V_pktLa.Text
        End If
        If Form1.zulSaughoehe.Text = "" Then
            Spalte(18) = " "
        Else
            Spalte(18) = Form1.zulSaughoehe.Text
        End If
        If Form1.Halteenergie.Text = "" Then
            Spalte(19) = " "
        Else
            Spalte(19) = Form1.Halteenergie.Text
        End If
        If Form1.nmax.Text = "" Then
            Spalte(20) = " "
        Else
            Spalte(20) = Form1.nmax.Text
        End If
        If Form1.ComboBox6.Text = "" Then
            Spalte(21) = " "
        Else
            If Form1.ComboBox6.Text = "Bitte wählen..." Then
                Spalte(21) = " "
            Else
                Spalte(21) = Form1.ComboBox6.Text
            End If
        End If
        ' Same speed source as in daten_lesen_vorgaben. Indices 0 and 1 read Label5, index 2 reads
        ' Drehzahl, and any other index leaves an empty value.
        Select Case Form1.ComboBox6.SelectedIndex
            Case 0
                If Form1.Label5.Text = "" Then
                    Spalte(22) = " "
                Else
                    Spalte(22) = Form1.Label5.Text
                End If
            Case 1
                If Form1.Label5.Text = "" Then
                    Spalte(22) = " "
                Else
                    Spalte(22) = Form1.Label5.Text
                End If
            Case 2
                If Form1.Drehzahl.Text = "" Then
                    Spalte(22) = " "
                Else
                    Spalte(22) = Form1.Drehzahl.Text
                End If
        End Select
        If Form1.Saugzahl.Text = "" Then
            Spalte(23) = " "
        Else
            Spalte(23) = Form1.Saugzahl.Text
        End If
        ' Unlike the single-section routine, this title follows the project header and its two
        ' separator lines, so here it is the sixth line of the file.
        writer.WriteLine("Vorgaben")
        writer.WriteLine(" ")
        For i = 0 To 23
            writer.WriteLine(Ueberschrift(i) & "; " & Label(i) & "; " & Spalte(i) & "; " & einheit(i))
        Next i

        ' Pumpenbauart
        Dim Spalte1(8) As String
        ' Reassigning and resplitting here replaces the Vorgaben lists. After this point the
        ' arrays hold nine items, so the loop below must not run past index 8.
        Ueberschrift1 = "Spezifische Drehzahl, Stufenzahl, Spezifische Stufenarbeit, Spez. Drehzahl der Maschine, Flutzahl, Volumendurchsatz je Flut, effektiver Pumpenwirkungsgrad, Schauflungswirkungsgrad, Antriebsleistung"
        Ueberschrift = Split(Ueberschrift1, ", ")
        label1 = "n_y, i, dY, n_yM, j, V_pktFlut, eta_e, eta_sch, P_e"
        Label = Split(label1, ", ")
        einheit1 = "1/s,  , m^2/s^2, 1/s,  , m^3/h,  ,  , kW"
        einheit = Split(einheit1, ", ")

        ' A separate array, Spalte1, holds this section's values, so the Vorgaben values in Spalte
        ' are left unchanged. Empty boxes become one space, as in daten_lesen_Pumpenbauart.
        If Form1.spezDrehzahl.Text = "" Then
            Spalte1(0) = " "
        Else
            Spalte1(0) = Form1.spezDrehzahl.Text
        End If
        If Form1.Stufenzahl.Text = "" Then
            Spalte1(1) = " "
        Else
            Spalte1(1) = Form1.Stufenzahl.Text
        End If
        If Form1.Stufenarbeit.Text = "" Then
            Spalte1(2) = " "
        Else
            Spalte1(2) = Form1.Stufenarbeit.Text
        End If
        If Form1.SpezDrehzahlM.Text = "" Then
            Spalte1(3) = " "
        Else
            Spalte1(3) = Form1.SpezDrehzahlM.Text
        End If
        If Form1.Flutzahl.Text = "" Then
            Spalte1(4) = " "
        Else
            Spalte1(4) = Form1.Flutzahl.Text
        End If
        If Form1.VFlut.Text = "" Then
            Spalte1(5) = " "
        Else
            Spalte1(5) = Form1.VFlut.Text
        End If
        If Form1.eta_e.Text = "" Then
            Spalte1(6) = " "
        Else
            Spalte1(6) = Form1.eta_e.Text
        End If
        If Form1.eta_sch.Text = "" Then
            Spalte1(7) = " "
        Else
            Spalte1(7) = Form1.eta_sch.Text
        End If
        If Form1.P_e.Text = "" Then
            Spalte1(8) = " "
        Else
            Spalte1(8) = Form1.P_e.Text
        End If
        ' Two blank lines before each section title after the first make the sections easy to find
        ' when the file is read as plain text.
        writer.WriteLine(" ")
        writer.WriteLine(" ")
        writer.WriteLine("Pumpenbauart")
        writer.WriteLine(" ")
        For i = 0 To 8
            writer.WriteLine(Ueberschrift(i) & "; " & Label(i) & "; " & Spalte1(i) & "; " & einheit(i))
        Next i

        'Abmessungen 1
        Dim Spalte2(19) As String
        ' The arrays are resplit to the 20-item Abmessungen 1 lists, keeping the "-" placeholders
        ' at 8, 9, 10 and 15 so that the index ranges in the loops below still line up.
        Ueberschrift1 = "zulaessige Torsionsspannung, min. Wellendurchmesser, gewaehlter Wellendurchmesser, gewaehlter Nabendurchmesser, Einlaufziffer, meridiane Saugseitengeschwindigkeit, Saugmundgeschwindigkeit, Saugmunddurchmesser, -, -, -, Schaufeldicke1, Schaufeldicke2, Schaufelfaktor, Schaufelzahl, -, Minderleistungsfaktor, Relativstroemungswinkel, Druckziffer, Vorauswahl Durchmesser"
        Ueberschrift = Split(Ueberschrift1, ", ")
        label1 = "tau_zul, D_Wmin, D_W, D_N, epsilon, c_0m, c_SM, D_SM,  ,  ,  , s_1, s_2, K, z_La,  , k_M, beta_2, psi, D_2"
        Label = Split(label1, ", ")
        einheit1 = "N/m^2, mm, mm, mm,  , m/s, m/s, mm,  ,  ,  ,  ,  ,  ,  ,  ,  , °,  , mm"
        einheit = Split(einheit1, ", ")

        ' Empty boxes become empty strings here, matching daten_lesen_Abmessungen1 rather than the
        ' space used in the two sections above.
        If Form1.zulTorsion.Text = "" Then
            Spalte2(0) = ""
        Else
            Spalte2(0) = Form1.zulTorsion.Text
        End If
        If Form1.WellenDmin.Text = "" Then
            Spalte2(1) = ""
        Else
            Spalte2(1) = Form1.WellenDmin.Text
        End If
        If Form1.WellenD.Text = "" Then
            Spalte2(2) = ""
        Else
            Spalte2(2) = Form1.WellenD.Text
        End If
        If Form1.NabenD.Text = "" Then
            Spalte2(3) = ""
        Else
            Spalte2(3) = Form1.NabenD.Text
        End If
        If Form1.Einlaufziffer.Text = "" Then
            Spalte2(4) = ""
        Else
            Spalte2(4) = Form1.Einlaufziffer.Text
        End If
        If Form1.mSaugseitenV.Text = "" Then
            Spalte2(5) = ""
        Else
            Spalte2(5) = Form1.mSaugseitenV.Text
        End If
        If Form1.SaugmundV.Text = "" Then
            Spalte2(6) = ""
        Else
            Spalte2(6) = Form1.SaugmundV.Text
        End If
        If Form1.SaugmundD.Text = "" Then
            Spalte2(7) = ""
        Else
            Spalte2(7) = Form1.SaugmundD.Text
        End If
        ' As in the single-section routine, slots 8 to 10 and 15 are only placeholders. The combo
        ' box lines written below take their place in the file.
        Spalte2(8) = ""
        Spalte2(9) = ""
        Spalte2(10) = ""
        If Form1.Label292.Text = "" Then
            Spalte2(11) = ""
        Else
            Spalte2(11) = Form1.Label292.Text
        End If
        If Form1.Label130.Text = "" Then
            Spalte2(12) = ""
        Else
            Spalte2(12) = Form1.Label130.Text
        End If
        If Form1.K_sch.Text = "" Then
            Spalte2(13) = ""
        Else
            Spalte2(13) = Form1.K_sch.Text
        End If
        If Form1.z_La.Text = "" Then
            Spalte2(14) = ""
        Else
            Spalte2(14) = Form1.z_La.Text
        End If
        Spalte2(15) = ""
        If Form1.k_M.Text = "" Then
            Spalte2(16) = ""
        Else
            Spalte2(16) = Form1.k_M.Text
        End If
        If Form1.Beta2v.Text = "" Then
            Spalte2(17) = ""
        Else
            Spalte2(17) = Form1.Beta2v.Text
        End If
        If Form1.Label172.Text = "" Then
            Spalte2(18) = ""
        Else
            Spalte2(18) = Form1.Label172.Text
        End If
        If Form1.Label137.Text = "" Then
            Spalte2(19) = ""
        Else
            Spalte2(19) = Form1.Label137.Text
        End If
        writer.WriteLine(" ")
        writer.WriteLine(" ")
        writer.WriteLine("Abmessungen 1")
        writer.WriteLine(" ")
        For i = 0 To 7
            writer.WriteLine(Ueberschrift(i) & "; " & Label(i) & "; " & Spalte2(i) & "; " & einheit(i))
        Next i
        ' The combo texts are written unfiltered and without separators, in the order ComboBox3,
        ' ComboBox4, ComboBox2, then ComboBox5 after the blade count.
        writer.WriteLine(Form1.ComboBox3.Text)
        writer.WriteLine(Form1.ComboBox4.Text)
        writer.WriteLine(Form1.ComboBox2.Text)
        For i = 11 To 14
            writer.WriteLine(Ueberschrift(i) & "; " & Label(i) & "; " & Spalte2(i) & "; " & einheit(i))
        Next i
        writer.WriteLine(Form1.ComboBox5.Text)
        For i = 16 To 19
            writer.WriteLine(Ueberschrift(i) & "; " & Label(i) & "; " & Spalte2(i) & "; " & einheit(i))
        Next i

        ' Abmessungen 2
        Dim Spalte3(22) As String
        ' The last resplit loads the 23-item lists for Abmessungen2, so all three arrays must
        ' again reach index 22 for the final loop.
        Ueberschrift1 = "Saugkantendurchmesser, Laufradbreite, Umfangsgeschwindigkeit, Absolutgeschwindigkeit, Relativgeschwindigkeit, Absolutstroemungswinkel, Relativstroemungswinkel, Schaufelverengungsfaktor, Druckkantendurchmesser, Laufradbreite, Umfangsgeschwindigkeit, Absolutgeschwindigkeit, Absolutgeschwindigkeit, Relativgeschwindigkeit, Relativstroemungswinkel, Absolutstroemungswinkel, Schaufelverengungsfaktor, Durchmesserverhaeltnis, Schaufelwinkelbeiwert, Modifizierter Schaufelwinkelbeiwert, Minderarbeitsfaktor, Arbeitsminderungszahl, spez. theor. Arbeit"
        Ueberschrift = Split(Ueberschrift1, ", ")
        label1 = "D1, b1, u1, c1, w1, alpha1, beta1, tau1, D2, b2, u2, c2, c2m, w2, beta2, alpha2, tau2, D1/D2, psi', psi'_korr, k_M, p, Y_schUnendl."
        Label = Split(label1, ", ")
        einheit1 = "mm, mm, m/s, m/s, m/s, °, °,  , mm, mm, m/s, m/s, m/s, m/s, °, °,  ,  ,  ,  ,  ,  , m^2/s^2"
        einheit = Split(einheit1, ", ")

        If Form1.Durchmesser1.Text = "" Then
            Spalte3(0) = ""
        Else
            Spalte3(0) = Form1.Durchmesser1.Text
        End If
        If Form1.Breite1.Text = "" Then
            Spalte3(1) = ""
        Else
            Spalte3(1) = Form1.Breite1.Text
        End If
        If Form1.uV1.Text = "" Then
            Spalte3(2) = ""
        Else
            Spalte3(2) = Form1.uV1.Text
        End If
        If Form1.aV1.Text = "" Then
            Spalte3(3) = ""
        Else
            Spalte3(3) = Form1.aV1.Text
        End If
        If Form1.rV1.Text = "" Then
            Spalte3(4) = ""
        Else
            Spalte3(4) = Form1.rV1.Text
        End If
        ' The suction edge absolute flow angle is the fixed text "90" here too, not a value from
        ' the form.
        Spalte3(5) = "90"
        If Form1.beta1.Text = "" Then
            Spalte3(6) = ""
        Else
            Spalte3(6) = Form1.beta1.Text
        End If
        If Form1.tau1.Text = "" Then
            Spalte3(7) = ""
        Else
            Spalte3(7) = Form1.tau1.Text
        End If
        If Form1.Durchmesser2.Text = "" Then
            Spalte3(8) = ""
        Else
            Spalte3(8) = Form1.Durchmesser2.Text
        End If
        If Form1.Breite2.Text = "" Then
            Spalte3(9) = ""
        Else
            Spalte3(9) = Form1.Breite2.Text
        End If
        If Form1.uV2.Text = "" Then
            Spalte3(10) = ""
        Else
            Spalte3(10) = Form1.uV2.Text
        End If
        If Form1.aV2.Text = "" Then
            Spalte3(11) = ""
        Else
            Spalte3(11) = Form1.aV2.Text
        End If
        If Form1.TextBox68.Text = "" Then
            Spalte3(12) = ""
        Else
            Spalte3(12) = Form1.TextBox68.Text
        End If
        If Form1.rV2.Text = "" Then
            Spalte3(13) = ""
        Else
            Spalte3(13) = Form1.rV2.Text
        End If
        If Form1.beta2.Text = "" Then
            Spalte3(14) = ""
        Else
            Spalte3(14) = Form1.beta2.Text
        End If
        If Form1.alpha2.Text = "" Then
            Spalte3(15) = ""
        Else
            Spalte3(15) = Form1.alpha2.Text
        End If
        If Form1.tau2.Text = "" Then
            Spalte3(16) = ""
        Else
            Spalte3(16) = Form1.tau2.Text
        End If
        If Form1.Label182.Text = "" Then
            Spalte3(17) = ""
        Else
            Spalte3(17) = Form1.Label182.Text
        End If
        If Form1.Label183.Text = "" Then
            Spalte3(18) = ""
        Else
            Spalte3(18) = Form1.Label183.Text
        End If
        If Form1.Label184.Text = "" Then
            Spalte3(19) = ""
        Else
            Spalte3(19) = Form1.Label184.Text
        End If
        If Form1.Label293.Text = "" Then
            Spalte3(20) = ""
        Else
            Spalte3(20) = Form1.Label293.Text
        End If
        If Form1.Label241.Text = "" Then
            Spalte3(21) = ""
        Else
            Spalte3(21) = Form1.Label241.Text
        End If
        If Form1.Label297.Text = "" Then
            Spalte3(22) = ""
        Else
            Spalte3(22) = Form1.Label297.Text
        End If
        ' The title is spelled "Abmessungen2", without a space, matching daten_lesen_Abmessungen2.
        writer.WriteLine(" ")
        writer.WriteLine(" ")
        writer.WriteLine("Abmessungen2")
        writer.WriteLine(" ")
        writer.WriteLine("Saugkante")
        ' Row grouping matches the single-section routine: indices 0–7 under "Saugkante", 8–16
        ' under "Druckkante", then a blank line and 17–22.
        For i = 0 To 7
            writer.WriteLine(Ueberschrift(i) & "; " & Label(i) & "; " & Spalte3(i) & "; " & einheit(i))
        Next i
        writer.WriteLine("Druckkante")
        For i = 8 To 16
            writer.WriteLine(Ueberschrift(i) & "; " & Label(i) & "; " & Spalte3(i) & "; " & einheit(i))
        Next i
        writer.WriteLine(" ")
        For i = 17 To 22
            writer.WriteLine(Ueberschrift(i) & "; " & Label(i) & "; " & Spalte3(i) & "; " & einheit(i))
        Next i
        ' This single Close flushes all four sections and the header. Nothing reaches the file
        ' reliably until it runs.
        writer.Close()
    End Sub
End Module
