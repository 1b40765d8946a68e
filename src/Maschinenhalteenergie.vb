''' <summary>
''' Solves YHM = (n·√(flow/3600)/Sy)^(4/3), linking Halteenergie, Saugzahl, speed and flow, for
''' whichever of Halteenergie or Saugzahl is empty, and estimates nmax with a fixed Sy. Speed comes
''' from Label5 or Drehzahl according to ComboBox6's selected index. Flow comes from V_pktLa when it
''' holds text, else from V_pkt. Results go back into Form1 text boxes with three decimals.
''' </summary>
Module Maschinenhalteenergie
    Sub berechne_YHM()
        Dim n As Double
        Dim Sy As Double
        Dim V_pkt As Double
        Dim YHM As Double
        If Form1.Halteenergie.Text = "" Then
            If Form1.Drehzahl.text = "" And Form1.Label5.text = "" Then
            ElseIf Form1.Saugzahl.text = "" Then

            ElseIf Form1.V_pkt.text = "" And Form1.V_pktLa.text = "" Then
            Else

                ' Indexes 0 and 1 both read Label5, and index 2 reads Drehzahl. Any other index,
                ' including -1 for no selection, leaves n at 0.
                Select Case Form1.ComboBox6.SelectedIndex


                    Case 0
                        n = CDbl(Form1.Label5.Text)
                    Case 1
                        n = CDbl(Form1.Label5.Text)
                    Case 2
                        n = CDbl(Form1.Drehzahl.Text)

                End Select

                ' V_pktLa takes precedence over V_pkt whenever it holds text.
                If Form1.V_pktLa.text = "" Then
                    V_pkt = CDbl(Form1.V_pkt.text)
                Else
                    V_pkt = CDbl(Form1.V_pktLa.text)
                End If

                Sy = CDbl(Form1.Saugzahl.text)

                ' n 2000, flow 3600 and Saugzahl 250 give (2000·1/250)^(4/3) = 8^(4/3) = 16.000.
                YHM = ((n * (V_pkt / 3600) ^ 0.5) / Sy) ^ (4 / 3)


                Form1.Halteenergie.Text = Format(YHM, "0.000")

            End If
        End If
    End Sub
    Sub berechne_Sy()
        Dim n As Double
        Dim Sy As Double
        Dim V_pkt As Double
        Dim YHM As Double
        If Form1.Saugzahl.text = "" Then

            If Form1.Drehzahl.text = "" And Form1.Label5.text = "" Then
            ElseIf Form1.Halteenergie.Text = "" Then

            ElseIf Form1.V_pkt.text = "" And Form1.V_pktLa.text = "" Then
            Else

                Select Case Form1.ComboBox6.SelectedIndex


                    Case 0
                        n = CDbl(Form1.Label5.Text)
                    Case 1
                        n = CDbl(Form1.Label5.Text)
                    Case 2
                        n = CDbl(Form1.Drehzahl.Text)

                End Select

                If Form1.V_pktLa.text = "" Then
                    V_pkt = CDbl(Form1.V_pkt.text)
                Else
                    V_pkt = CDbl(Form1.V_pktLa.text)
                End If

                YHM = CDbl(Form1.Halteenergie.text)


                ' YHM^0.75 undoes the 4/3 power, so with the same flow and speed, YHM 16 gives
                ' 2000/8 = 250.000.
                Sy = (n * (V_pkt / 3600) ^ 0.5) / YHM ^ 0.75


                Form1.Saugzahl.Text = Format(Sy, "0.000")

            End If
        End If
    End Sub
    Sub berechne_nmax()
        Dim Sy As Double
        Dim V_pkt As Double
        Dim YHM As Double
        Dim nmax As Double

        If Form1.Saugzahl.text = "" Then
        ElseIf Form1.Halteenergie.Text = "" Then
        ElseIf Form1.V_pktLa.Text = "" And Form1.V_pkt.Text = "" Then
        Else
            If Form1.V_pktLa.Text = "" Then
                V_pkt = CDbl(Form1.V_pkt.Text)
            Else
                V_pkt = CDbl(Form1.V_pktLa.Text)
            End If

            ' The Saugzahl box must be non-empty to get here, but this fixed 0.4 is what enters
            ' the formula.
            Sy = 0.4

            YHM = CDbl(Form1.Halteenergie.Text)

            ' YHM 16 and flow 3600 give 8·0.4/1 = 3.200. Unlike the other subs, this one
            ' overwrites nmax whatever it holds.
            nmax = (YHM ^ 0.75 * Sy) / ((V_pkt / 3600) ^ 0.5)

            Form1.nmax.Text = Format(nmax, "0.000")
        End If
    End Sub
End Module
