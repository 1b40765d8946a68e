''' <summary>
''' Turns the total head in Hges into specific energy Y; a blank Hges or one not above zero leaves Y
''' unchanged, while non-numeric text throws.
''' </summary>
Module Spezifische_Energie

    Sub berechne_SpezEnergie()
        If Form1.Hges.Text = "" Then
        Else

            Dim Hges As Double = Form1.Hges.Text

            If Hges > 0 Then
                Dim spe_Energie As Double
                ' Y = 9.81 · H, so a head of 10 gives 98.100.
                spe_Energie = Form1.Hges.Text * 9.81
                Form1.Y.Text = Format(spe_Energie, "0.000")
            End If
        End If
    End Sub

End Module
