' Lets the user pick a CSV file and fills the main form's controls from it. waehle_datei shows an
' open-file dialog, stores the chosen path in dateipfad, shows it in TextBox3 and then calls
' lese_csv, which reads that path. lese_csv loads the whole file, splits it into rows on vbNewLine
' and into fields on semicolons, and empties third fields that hold only whitespace. It then
' copies values from fixed row indices into Form1's text boxes, labels, track bars and combo
' boxes. Combo box rows are matched against exact texts, and the selections in ComboBox1 and
' ComboBox6 decide which controls the rows after them fill.
Imports System.IO

Module csv_lesen

    Sub waehle_datei()
        Dim myStream As Stream
        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1.InitialDirectory = "c:\"

        openFileDialog1.Filter = _
            "csv files (*.csv)|*.csv|All files (*.*)|*.*"

        ' FilterIndex is 1-based, so 2 preselects the All files (*.*) pair rather than the csv
        ' pair.
        openFileDialog1.FilterIndex = 2
        openFileDialog1.RestoreDirectory = True

        If openFileDialog1.ShowDialog() = DialogResult.OK Then

            ' The stream is only opened and closed here; lese_csv reads the contents later through
            ' the stored path, not through this stream.
            myStream = openFileDialog1.OpenFile()

            If (Not (myStream Is Nothing)) Then
                myStream.Close()
            End If

            ' dateipfad must be set before lese_csv runs, because lese_csv takes the path from it
            ' rather than as an argument.
            dateipfad = openFileDialog1.FileName
            Form1.TextBox3.Text = dateipfad
            lese_csv()

        End If

    End Sub

    Sub lese_csv()
        Dim fs, textstream
        Dim zeilen() As String
        Dim maxzeile As Integer

        ' Late-bound COM Scripting.FileSystemObject; if no file exists at dateipfad the whole sub
        ' does nothing and the form keeps its current values.
        fs = CreateObject("Scripting.FileSystemObject")

        If fs.FileExists(dateipfad) Then
            textstream = fs.OpenTextFile(dateipfad)
            ' ReadAll returns the whole text, and Split on vbNewLine (CR LF) gives one string per
            ' row, so the file's rows must end in CR LF for the fixed indices below to match.
            zeilen = Split(textstream.ReadAll, vbNewLine)
            textstream.Close()

            maxzeile = UBound(zeilen)

            ' The writers put an empty field as a blank value cell; it is read back empty.
            For i = 0 To maxzeile
                Dim zelle() As String = Split(zeilen(i), ";")
                ' Example: the row "x;y;   " has UBound 2 and a blank third field, so it becomes
                ' "x;y;". A non-blank value such as " Wasser" keeps its leading space, because
                ' Trim is used only for the test.
                If UBound(zelle) >= 2 AndAlso Trim(zelle(2)) = "" Then
                    zelle(2) = ""
                    zeilen(i) = Join(zelle, ";")
                End If
            Next

            ' From here the layout is positional: each value is element 2 of a fixed row, so
            ' "a;b;7" splits into a, b, 7 and gives "7". A file with fewer rows, or a read row
            ' with fewer than three fields, raises IndexOutOfRangeException and stops the load
            ' part way.
            Form1.Hges.Text = Split(zeilen(7), ";")(2)
            Form1.Y.Text = Split(zeilen(8), ";")(2)
            Form1.Hs.Text = Split(zeilen(9), ";")(2)
            Form1.etaSL.Text = Split(zeilen(10), ";")(2)
            Form1.verlSL.Text = Split(zeilen(11), ";")(2)
            Form1.dHDL.Text = Split(zeilen(12), ";")(2)
            Form1.etaDL.Text = Split(zeilen(13), ";")(2)
            Form1.verlDL.Text = Split(zeilen(14), ";")(2)
            Form1.GeschwUW.Text = Split(zeilen(15), ";")(2)
            Form1.HoeheNN.Text = Split(zeilen(16), ";")(2)
            Form1.DruckUW.Text = Split(zeilen(17), ";")(2)

            Dim medium As String
            medium = Split(zeilen(18), ";")(2)

            ' The comparison includes the leading space stored before the text. Any other value
            ' leaves ComboBox1's selection as it was, and the Select below then follows that
            ' earlier selection.
            If medium = " Wasser" Then
                Form1.ComboBox1.SelectedIndex = 0

            ElseIf medium = " Sonstiges" Then
                Form1.ComboBox1.SelectedIndex = 1

            End If

            ' Rows 19 to 21 go into different controls depending on the medium choice made just
            ' above, so ComboBox1 must be set first; with no selection (-1), neither case runs.
            Select Case Form1.ComboBox1.SelectedIndex
                Case 0
                    Form1.combowassertemp.Text = Split(zeilen(19), ";")(2)
                    Form1.Labelwasserdichte.Text = Split(zeilen(20), ";")(2)
                    Form1.Labelwasserdruck.Text = Split(zeilen(21), ";")(2)
                Case 1
                    Form1.texttemp.Text = Split(zeilen(19), ";")(2)
                    Form1.TextboxWasserdichte.Text = Split(zeilen(20), ";")(2)
                    Form1.DruckDa.Text = Split(zeilen(21), ";")(2)
            End Select

            ' The stored value is scaled by 1000 onto the track bar's integer scale, so 0.85
            ' becomes 850. CDbl parses with the current culture and throws on an empty cell, and a
            ' result outside the track bar's Minimum to Maximum range also throws.
            Form1.TrackBar13.Value = CDbl(Split(zeilen(22), ";")(2)) * 1000
            Form1.Liefergrad.Text = Split(zeilen(22), ";")(2)
            Form1.V_pkt.Text = Split(zeilen(23), ";")(2)
            Form1.V_pktLa.Text = Split(zeilen(24), ";")(2)
            Form1.zulSaughoehe.Text = Split(zeilen(25), ";")(2)
            Form1.Halteenergie.Text = Split(zeilen(26), ";")(2)
            Form1.nmax.Text = Split(zeilen(27), ";")(2)


            Dim Motorbauart As String
            Motorbauart = Split(zeilen(28), ";")(2)
            ' Both electric motor types put row 29 into Label5, while Sonstiges puts it into the
            ' Drehzahl box; any other text fills neither.
            If Motorbauart = " Elektromotor, 2-polig" Then
                Form1.ComboBox6.SelectedIndex = 0
                Form1.Label5.Text = Split(zeilen(29), ";")(2)
            ElseIf Motorbauart = " Elektromotor, 4-polig" Then
                Form1.ComboBox6.SelectedIndex = 1
                Form1.Label5.Text = Split(zeilen(29), ";")(2)
            ElseIf Motorbauart = " Sonstiges" Then
                Form1.ComboBox6.SelectedIndex = 2
                Form1.Drehzahl.Text = Split(zeilen(29), ";")(2)
            End If

            Form1.Saugzahl.Text = Split(zeilen(30), ";")(2)
            'Labels

            Form1.spezDrehzahl.Text = Split(zeilen(35), ";")(2)
            Form1.Stufenzahl.Text = Split(zeilen(36), ";")(2)
            Form1.Stufenarbeit.Text = Split(zeilen(37), ";")(2)
            Form1.SpezDrehzahlM.Text = Split(zeilen(38), ";")(2) 'SpezDrehzahlM
            Form1.Flutzahl.Text = Split(zeilen(39), ";")(2)
            Form1.VFlut.Text = Split(zeilen(40), ";")(2)
            Form1.eta_e.Text = Split(zeilen(41), ";")(2)
            Form1.eta_sch.Text = Split(zeilen(42), ";")(2)
            Form1.P_e.Text = Split(zeilen(43), ";")(2)

            'Textboxen
            If Split(zeilen(48), ";")(2) <> "" Then
                ' The empty test guards CDbl, which cannot convert the blank cells made by the
                ' loop above. zulTorsion then shows the track bar's own integer value, so a
                ' fractional entry appears rounded.
                Form1.TrackBar2.Value = CDbl(Split(zeilen(48), ";")(2))
                Form1.zulTorsion.Text = Form1.TrackBar2.Value
            End If
            Form1.WellenDmin.Text = Split(zeilen(49), ";")(2)
            Form1.WellenD.Text = Split(zeilen(50), ";")(2)
            If Split(zeilen(51), ";")(2) <> "" Then
                Form1.TrackBar1.Value = CDbl(Split(zeilen(51), ";")(2))
                Form1.NabenD.Text = Form1.TrackBar1.Value
            End If
            ' Einlaufziffer and c_SM go into their labels only: TrackBar3 and TrackBar4 hold other
            ' scales in ranges that their Scroll handlers set when they are moved.
            Form1.Einlaufziffer.Text = Split(zeilen(52), ";")(2)
            Form1.mSaugseitenV.Text = Split(zeilen(53), ";")(2)
            Form1.SaugmundV.Text = Split(zeilen(54), ";")(2)
            Form1.SaugmundD.Text = Split(zeilen(55), ";")(2)


            Dim leitgeh As String
            ' For these choice rows the text sits in the first field (index 0), not the third. It
            ' must match exactly, umlauts included; an unmatched text leaves ComboBox3 unchanged.
            leitgeh = Split(zeilen(56), ";")(0)
            If leitgeh = "mit Leitrad (beschaufelt)" Then
                Form1.ComboBox3.SelectedIndex = 0
            ElseIf leitgeh = "mit Spiralgehäuse als einziger Leitvorrichtung" Then
                Form1.ComboBox3.SelectedIndex = 1
            ElseIf leitgeh = "mit Leitring (schaufellosem Ringraum) als Leitvorrichtung" Then
                Form1.ComboBox3.SelectedIndex = 2
            End If

            Dim Schaufelausfuehrung As String
            Schaufelausfuehrung = Split(zeilen(57), ";")(0)
            If Schaufelausfuehrung = "Gegossene Schaufeln" Then
                Form1.ComboBox4.SelectedIndex = 0
            ElseIf Schaufelausfuehrung = "Gefräste, gepresste, gewalzte Schaufeln, Blechausführung" Then
                Form1.ComboBox4.SelectedIndex = 1
            ElseIf Schaufelausfuehrung = "Druckguss, usw." Then
                Form1.ComboBox4.SelectedIndex = 2
            End If

            Dim Schaufelwerkstoff As String
            Schaufelwerkstoff = Split(zeilen(58), ";")(0)
            If Schaufelwerkstoff = "Grauguss, Kupferlegierungen, Sonderstahlguss" Then
                Form1.ComboBox2.SelectedIndex = 0
            ElseIf Schaufelwerkstoff = "Leichtmetallguss" Then
                Form1.ComboBox2.SelectedIndex = 1
            ElseIf Schaufelwerkstoff = "Blech" Then
                Form1.ComboBox2.SelectedIndex = 2

            End If

            Form1.Label292.Text = Split(zeilen(59), ";")(2)
            Form1.Label130.Text = Split(zeilen(60), ";")(2)
            Form1.K_sch.Text = Split(zeilen(61), ";")(2)
            Form1.z_La.Text = Split(zeilen(62), ";")(2)
            Dim Auslegungsart As String
            ' Uses the same first-field matching as the rows above; only two design modes are
            ' recognised, so ComboBox5 is set to 0 or 1 or left alone.
            Auslegungsart = Split(zeilen(63), ";")(0)
            If Auslegungsart = "Vorgabe: Relativströmungswinkel β2" Then
                Form1.ComboBox5.SelectedIndex = 0
            ElseIf Auslegungsart = "Vorgabe: Druckkantendurchmesser D2" Then
                Form1.ComboBox5.SelectedIndex = 1

            End If
            Form1.k_M.Text = Split(zeilen(64), ";")(2)
            Form1.Beta2v.Text = Split(zeilen(65), ";")(2)
            Form1.Label172.Text = Split(zeilen(66), ";")(2)
            Form1.Label137.Text = Split(zeilen(67), ";")(2)
            'AbfrageLabels

            Form1.Durchmesser1.Text = Split(zeilen(73), ";")(2)
            Form1.Breite1.Text = Split(zeilen(74), ";")(2)
            Form1.uV1.Text = Split(zeilen(75), ";")(2)
            Form1.aV1.Text = Split(zeilen(76), ";")(2)
            Form1.rV1.Text = Split(zeilen(77), ";")(2)
            ' Row 78 is not read, so the indices jump from 77 to 79; likewise row 81 is skipped
            ' before the second block.
            Form1.beta1.Text = Split(zeilen(79), ";")(2)
            Form1.tau1.Text = Split(zeilen(80), ";")(2)

            Form1.Durchmesser2.Text = Split(zeilen(82), ";")(2)
            Form1.Breite2.Text = Split(zeilen(83), ";")(2)
            Form1.uV2.Text = Split(zeilen(84), ";")(2)
            Form1.aV2.Text = Split(zeilen(85), ";")(2)
            Form1.TextBox68.Text = Split(zeilen(86), ";")(2)
            Form1.rV2.Text = Split(zeilen(87), ";")(2)
            Form1.beta2.Text = Split(zeilen(88), ";")(2)
            Form1.alpha2.Text = Split(zeilen(89), ";")(2)
            Form1.tau2.Text = Split(zeilen(90), ";")(2)

            ' The last rows fill plain labels only; nothing after row 97 is read, so any further
            ' rows in the file are ignored.
            Form1.Label182.Text = Split(zeilen(92), ";")(2)
            Form1.Label183.Text = Split(zeilen(93), ";")(2)
            Form1.Label184.Text = Split(zeilen(94), ";")(2)
            Form1.Label293.Text = Split(zeilen(95), ";")(2)
            Form1.Label241.Text = Split(zeilen(96), ";")(2)
            Form1.Label297.Text = Split(zeilen(97), ";")(2)

        End If

    End Sub
End Module
