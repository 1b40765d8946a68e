''' <summary>
''' Fills in whichever of VFlut and Flutzahl is empty by dividing V_pkt by the other one, so a
''' filled field is never overwritten.
''' </summary>
Module Durchsatz_je_Flut

    Public Sub berechne_DurchsatzjF()
        Dim d, v, f As Double

        If Form1.VFlut.Text = "" Then 'Durchsatz wird berechnet
            If Form1.Flutzahl.Text <> "" Then
                If Form1.V_pkt.Text <> "" Then
                    v = CDbl(Form1.V_pkt.Text)
                    f = CDbl(Form1.Flutzahl.Text)
                    ' Example: V_pkt 12 and Flutzahl 4 give VFlut 3.000.
                    d = v / f

                    Form1.VFlut.Text = Format(d, "0.000")
                End If
            End If
        End If

        ' If both fields were empty, VFlut is still empty here and the sub exits.
        If Form1.Flutzahl.Text = "" Then 'Flutzahl wird berechnet
            If Form1.VFlut.Text = "" Then
                Exit Sub
            End If
            If Form1.V_pkt.Text = "" Then
                Exit Sub
            End If

            d = CDbl(Form1.VFlut.Text)
            v = CDbl(Form1.V_pkt.Text)
            ' Example: V_pkt 12 over VFlut 3 gives Flutzahl 4.000.
            f = v / d

            Form1.Flutzahl.Text = Format(f, "0.000")
        End If
    End Sub
End Module
