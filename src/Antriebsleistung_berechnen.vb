''' <summary>
''' Computes a drive power from the density, Y, V_pkt and eta_e fields and writes it, with three
''' decimals, into Form1.P_e. The density source depends on ComboBox1's mode, and an empty density
''' ends the call early. An empty Y, V_pkt or eta_e field is marked red and reported instead of
''' computing.
''' </summary>
Module Antriebsleistung_berechnen
    Sub Berechne_Antriebsleistung()

        ' An empty density field is coloured red, and no power is computed.
        Select Case Form1.ComboBox1.SelectedIndex

            Case 0 '0-Eingabe im Textfeld
                If Form1.Labelwasserdichte.Text = "" Then
                    Form1.Labelwasserdichte.ForeColor = Color.Red
                    Exit Sub
                Else
                    ' CDbl parses with the current culture and throws on non-numeric text. With no
                    ' ComboBox selection, rho keeps whatever value it already held.
                    rho = CDbl(Form1.Labelwasserdichte.Text)
                End If
            Case 1
                If Form1.TextboxWasserdichte.Text = "" Then
                    Form1.TextboxWasserdichte.ForeColor = Color.Red
                    Exit Sub
                Else
                    rho = CDbl(Form1.TextboxWasserdichte.Text)
                End If
        End Select

        Dim fdP, fdV, feta_e As Double
        Dim P_Antrieb As Double

        ' Only the first empty field in the order Y, V_pkt, eta_e is marked per call.
        If Form1.Y.Text = "" Then
            Form1.Y.BackColor = Color.Red
            MsgBox("Fehlende Angabe. Bitte überprüfen.", MsgBoxStyle.Exclamation, ("Fehler!"))

        ElseIf Form1.V_pkt.Text = "" Then
            Form1.V_pkt.BackColor = Color.Red
            MsgBox("Fehlende Angabe. Bitte überprüfen.", MsgBoxStyle.Exclamation, ("Fehler!"))

        ElseIf Form1.eta_e.Text = "" Then
            Form1.eta_e.BackColor = Color.Red
            MsgBox("Fehlende Angabe. Bitte überprüfen.", MsgBoxStyle.Exclamation, ("Fehler!"))

        Else
            fdP = CDbl(Form1.Y.Text)
            fdV = CDbl(Form1.V_pkt.Text)
            feta_e = CDbl(Form1.eta_e.Text)

            ' V is divided by 3600 before use. For rho=1000, V=36, Y=100 and eta_e=0.8, the result
            ' is 1000·0.01·100/800 = 1.25, shown as "1.250". An eta_e of 0 yields an infinite
            ' Double rather than an exception.
            P_Antrieb = (((rho * (fdV / 3600) * fdP) / (feta_e * 1000)))

            Form1.P_e.Text = Format(P_Antrieb, "0.000")

        End If

    End Sub
End Module
