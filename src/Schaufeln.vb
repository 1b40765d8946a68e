''' <summary>
''' Computes a whole-number blade count from five form fields, skipping everything if any of them is
''' empty, and also rewrites the inlet diameter from the suction diameter.
''' </summary>
Module Schaufeln
    Sub Schaufelzahl()

        If Form1.Durchmesser2.Text = "" Then

        Else

            If Form1.beta1.Text = "" Then

            Else
                If Form1.beta2.Text = "" Or Form1.K_sch.Text = "" Or Form1.SaugmundD.Text = "" Then

                Else

                    Dim K_sch As Double = Form1.K_sch.Text
                    Dim D2 As Double = Form1.Durchmesser2.Text
                    Dim D1, beta1, beta2, Zaehler, Nenner, Winkel As Double
                    ' Math.Round rounds halves to even, so 97.6 gives D1 = 100 and 96.5 gives 98.
                    D1 = Math.Round(CDbl(Form1.SaugmundD.Text)) + 2
                    Form1.Durchmesser1.Text = D1

                    beta1 = Form1.beta1.Text
                    beta2 = Form1.beta2.Text

                    ' Half the angle sum converted to radians, e.g. 20° and 30° give 25°.
                    Winkel = Math.PI * (beta1 + beta2) / 360

                    Zaehler = K_sch * Math.Sin(Winkel) * (D1 + D2)
                    Nenner = D2 - D1

                    Form1.z_La.Text = Format(Zaehler / Nenner, "0")
                End If
            End If
        End If


    End Sub
End Module
