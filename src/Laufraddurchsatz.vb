''' <summary>
''' Each sub solves V_pkt = V_pktLa · Liefergrad for one unknown. It acts only when that box is
''' empty and the other two are filled, writing the result with three decimals, so a filled target
''' box is never overwritten and the subs can run in any order.
''' </summary>
Module Laufraddurchsatz
    Sub berechne_Laufraddurchsatz()

        Dim Liefergrad As Double
        Dim Laufraddurchsatz As Double

        If Form1.V_pktLa.Text = "" Then
            If Form1.Liefergrad.Text = "" Then
            ElseIf Form1.V_pkt.Text = "" Then
            Else
                ' A Liefergrad of 0 gives a Double infinity or NaN, not an exception.
                Liefergrad = CDbl(Form1.Liefergrad.Text)
                ' Throughput = flow / delivery ratio.
                Laufraddurchsatz = CDbl(Form1.V_pkt.Text) / Liefergrad
                Form1.V_pktLa.Text = Format(Laufraddurchsatz, "0.000")
            End If
        End If
    End Sub

    Sub berechne_Durchsatz()

        Dim Liefergrad As Double
        Dim Laufraddurchsatz As Double

        If Form1.V_pkt.Text = "" Then
            If Form1.Liefergrad.Text = "" Then
            ElseIf Form1.V_pktLa.Text = "" Then
            Else
                Laufraddurchsatz = CDbl(Form1.V_pktLa.Text)
                Liefergrad = CDbl(Form1.Liefergrad.Text)
                ' V_pktLa 100 and Liefergrad 0.9 give V_pkt 90.000.
                Form1.V_pkt.Text = Format(Laufraddurchsatz * Liefergrad, "0.000")

            End If
        End If
    End Sub

    Sub berechne_Liefergrad()

        Dim Liefergrad As Double
        Dim Laufraddurchsatz As Double

        If Form1.Liefergrad.Text = "" Then
            If Form1.V_pkt.Text = "" Then
            ElseIf Form1.V_pktLa.Text = "" Then
            Else
                Laufraddurchsatz = CDbl(Form1.V_pktLa.Text)

                ' V_pkt 90 over V_pktLa 100 gives 0.900.
                Liefergrad = CDbl(Form1.V_pkt.Text) / Laufraddurchsatz
                Form1.Liefergrad.Text = Format(Liefergrad, "0.000")

            End If
        End If
    End Sub
End Module
