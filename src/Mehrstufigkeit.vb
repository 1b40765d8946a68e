''' <summary>
''' Relates the total energy Y, the energy per stage Stufenarbeit and the stage count Stufenzahl,
''' filling whichever is empty from the other two. It also derives spezDrehzahl and, given Flutzahl,
''' SpezDrehzahlM from speed, V_pkt and Stufenarbeit. berechne_Stufenzahl runs its three blocks in
''' order, so a value written by an earlier block already counts as filled in the later blocks'
''' checks. berechne_spezDrehzahl uses Stufenarbeit when it is filled and otherwise can solve the
''' same formula backwards for it.
''' </summary>
Module Mehrstufigkeit
    Sub berechne_Stufenzahl()

        Dim Gesamtenergie As Double
        Dim Stufenenergie As Double
        Dim Stufenzahl As Double

        If Form1.Stufenarbeit.Text = "" Then
            If Form1.Stufenzahl.Text = "" Then

            ElseIf Form1.Y.Text = "" Then
            Else

                Stufenzahl = CDbl(Form1.Stufenzahl.Text)
                Gesamtenergie = CDbl(Form1.Y.Text)
                ' Y 300 over 3 stages gives Stufenarbeit 100.000. A Stufenzahl of 0 yields a
                ' Double infinity, not an exception.
                Stufenenergie = Gesamtenergie / Stufenzahl


                Form1.Stufenarbeit.Text = Format(Stufenenergie, "0.000")

            End If
        End If

        ' Rounds up to a whole number, so 2.3 stages shows as 3 and exactly 2 as 2.
        If Form1.Stufenzahl.Text = "" Then
            If Form1.Stufenarbeit.Text = "" Then
            ElseIf Form1.Y.Text = "" Then
            Else


                Stufenenergie = CDbl(Form1.Stufenarbeit.Text)
                Gesamtenergie = CDbl(Form1.Y.Text)
                Stufenzahl = Gesamtenergie / Stufenenergie

                Form1.Stufenzahl.Text = Format(Math.Ceiling(Stufenzahl), "0")
            End If
        End If


        If Form1.Y.Text = "" Then
            If Form1.Stufenarbeit.Text = "" Then
            ElseIf Form1.Stufenzahl.Text = "" Then
            Else


                Stufenenergie = CDbl(Form1.Stufenarbeit.Text)
                Stufenzahl = CDbl(Form1.Stufenzahl.Text)
                ' 3 stages of 100 give Y 300.000.
                Gesamtenergie = Stufenzahl * Stufenenergie


                Form1.Y.Text = Format(Gesamtenergie, "0.000")

            End If
        End If
    End Sub
    Sub berechne_spezDrehzahl()

        Dim n As Double
        Dim V_pkt As Double
        Dim Stufenarbeit As Double

        Dim Flutzahl As Double
        Dim Stufenzahl As Double

        Dim spez_Drehzahl As Double
        Dim spez_Drehzahl_M As Double

        ' Passes if either speed box has text. Which box is read is decided by ComboBox6 below.
        If Form1.Drehzahl.text = "" And Form1.Label5.text = "" Then
        Else
            If Form1.V_pkt.Text = "" Then
            ElseIf Form1.Stufenarbeit.Text = "" Then
            Else
                V_pkt = CDbl(Form1.V_pkt.Text)

                ' Indexes 0 and 1 read Label5, and index 2 reads Drehzahl. No match leaves n at 0.
                Select Case Form1.ComboBox6.SelectedIndex


                    Case 0
                        n = CDbl(Form1.Label5.Text)
                    Case 1
                        n = CDbl(Form1.Label5.Text)
                    Case 2
                        n = CDbl(Form1.Drehzahl.Text)

                End Select
                Stufenarbeit = CDbl(Form1.Stufenarbeit.Text)

                ' n 2000, V_pkt 3600 and Stufenarbeit 16 give 2000·1/8 = 250.000. Unlike the
                ' Halteenergie code, V_pktLa is not consulted here.
                spez_Drehzahl = (n * (V_pkt / 3600) ^ 0.5) / (Stufenarbeit ^ 0.75)

                Form1.spezDrehzahl.Text = Format(spez_Drehzahl, "0.000")

                ' SpezDrehzahlM is written only when both Stufenzahl and Flutzahl are filled;
                ' otherwise it keeps its text.
                If Form1.Stufenzahl.Text = "" Then
                ElseIf Form1.Flutzahl.Text = "" Then
                Else
                    Flutzahl = CDbl(Form1.Flutzahl.Text)
                    Stufenzahl = CDbl(Form1.Stufenzahl.Text)

                    ' With Flutzahl 1 and 2 stages, 250 · 2^-0.75 ≈ 250 · 0.5946 ≈ 148.651.
                    spez_Drehzahl_M = Flutzahl ^ 0.5 * Stufenzahl ^ -0.75 * spez_Drehzahl

                    Form1.SpezDrehzahlM.Text = Format(spez_Drehzahl_M, "0.000")
                End If
            End If
        End If

        If Form1.Stufenarbeit.Text = "" Then

            ' Reads Drehzahl directly, without the ComboBox6 choice used above.
            If Form1.Drehzahl.Text = "" Or Form1.V_pkt.Text = "" Or Form1.spezDrehzahl.Text = "" Then
            Else

                V_pkt = CDbl(Form1.V_pkt.Text)
                n = CDbl(Form1.Drehzahl.Text)
                spez_Drehzahl = CDbl(Form1.spezDrehzahl.Text)

                ' Inverse of the spezDrehzahl formula: 2000, 3600 and 250 give 8^(4/3) = 16.000.
                Stufenarbeit = ((n * (V_pkt / 3600) ^ 0.5) / spez_Drehzahl) ^ (4 / 3)

                Form1.Stufenarbeit.Text = Format(Stufenarbeit, "0.000")
            End If
        End If
    End Sub
End Module
