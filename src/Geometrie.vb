Module Geometrie
    Public Sub Saugmunddurchmesser()
        'Berechnung des Saugmuddurchmessers, bzw. der Pumpenansaugleitung
        'Saugmunddurchmesser over Festwerte
        'Volumenstrom aus dem Punkt L_a 
        'geschwindigkeit Eintritt; Naben durchmesser 

        If Form1.V_pktLa.Text = "" Then
            Exit Sub
        End If
        If Form1.SaugmundV.Text = "" Then
            Exit Sub
        End If
        If Form1.NabenD.Text = "" Then
            Exit Sub
        End If


        ' CDbl and Format both use the current culture, so the decimal separator in the fields
        ' follows the regional settings.
        Dim m As Double = CDbl(Form1.V_pktLa.Text)  'Volumenstrom in der Ansaugleitung
        Dim NabenD As Double = CDbl(Form1.NabenD.Text) 'Naben durchmesser der Pumpe
        Dim c1 As Double = CDbl(Form1.SaugmundV.Text) 'Geschwindigkeit am Eintritt in die Pumpe

        Dim Dm As Double

        ' V_pktLa / 3600 turns m³/h into m³/s. The hub area is added to the flow area and the
        ' result is given in mm. With 36 m³/h, c1 = 2 and hub 50: sqrt(0.006366 + 0.0025) = 0.0942
        ' m, shown as 94.2.
        Dm = 1000 * ((4 * (m / 3600)) / (Math.PI * c1) + (NabenD / 1000) ^ 2) ^ (1 / 2)

        Form1.SaugmundD.Text = Format(Dm, "0.0")
    End Sub

    Public Sub Breite_Saugkante()
        'Berechung des Weges b_1, bzw. der Schaufelhöhe am Eintritt mit
        'b = (m * 3600)/(Durchmesser1[m] * mSaugseitenV * Pi)
        If Form1.V_pktLa.Text = "" Then
            Exit Sub
        End If
        If Form1.mSaugseitenV.Text = "" Then
            Exit Sub
        End If

        If Form1.SaugmundD.Text = "" Then
            Exit Sub
        End If

        ' SaugmundD comes from Saugmunddurchmesser, which runs first. For example 94.2 is rounded
        ' to 94, plus 2 gives 96.
        Dim Dm As Double = Math.Round(CDbl(Form1.SaugmundD.Text)) + 2
        Form1.Durchmesser1.Text = Dm

        Dim m As Double = CDbl(Form1.V_pktLa.Text) / 3600
        Dim c1 As Double = CDbl(Form1.mSaugseitenV.Text)
        Dim d1 As Double = CDbl(Form1.Durchmesser1.Text)

        Dim b1 As Double

        ' With 0.01 m³/s, c1 = 2 and d1 = 96 the divisor is 0.603, so b1 = 16.6 and is shown as
        ' 17.
        b1 = (m * 1000) / (c1 * d1 * Math.PI / 1000)
        Form1.Breite1.Text = Format(b1, "0")

    End Sub


    Public Sub Umfangsgeschwindigkeit()
        Dim d1 As Double
        Dim n As Double
        Dim u1 As Double

        '1. zu berechnende Größe: u1
        If Form1.Durchmesser1.Text = "" Then
            GoTo 10
        End If
        ' The guard passes when either speed field is filled. Drehzahl_waehlen empties Label5 for
        ' index 2, so the field chosen by ComboBox6 then holds the number.
        If Form1.Drehzahl.Text = "" And Form1.Label5.Text = "" Then
            GoTo 10
        End If
        d1 = CDbl(Form1.Durchmesser1.Text)

        ' Indexes 0 and 1 read Label5 and index 2 reads Drehzahl. With no selection n stays 0.
        Select Case Form1.ComboBox6.SelectedIndex

            Case 0
                n = CDbl(Form1.Label5.Text)
            Case 1
                n = CDbl(Form1.Label5.Text)
            Case 2
                n = CDbl(Form1.Drehzahl.Text)

        End Select

        ' For example 96 / 1000 * π * 24 = 7.238.
        u1 = d1 / 1000 * Math.PI * n
        Form1.uV1.Text = Format(u1, "0.000")
10:
        '2. zu berechnende Größe: Durchmesser1
        If Form1.Durchmesser1.Text = "" Then
            If Form1.uV1.Text = "" Then
                GoTo 20
            End If
            If Form1.Drehzahl.Text = "" And Form1.Label5.Text = "" Then
                GoTo 20
            End If
            u1 = CDbl(Form1.uV1.Text)
            Select Case Form1.ComboBox6.SelectedIndex

                Case 0
                    n = CDbl(Form1.Label5.Text)
                Case 1
                    n = CDbl(Form1.Label5.Text)
                Case 2
                    n = CDbl(Form1.Drehzahl.Text)

            End Select
            d1 = (u1 / (n * Math.PI)) * 1000
            Form1.Durchmesser1.Text = Format(d1, "0.000")
        End If
20:
        '3. zu berechnende Größe: n1
        If Form1.Drehzahl.Text = "" And Form1.Label5.Text = "" Then
            If Form1.uV1.Text = "" Then
                GoTo 30
            End If
            If Form1.Durchmesser1.Text = "" Then
                GoTo 30
            End If
            Dim n1 As Double
            u1 = CDbl(Form1.uV1.Text)
            d1 = CDbl(Form1.Durchmesser1.Text)
            ' The result is written to nmax, not to a speed field, so the step 3 guard stays true
            ' on later calls.
            n1 = (u1 / ((Math.PI * d1) / 1000))
            Form1.nmax.Text = Format(n1, "0.000")
        End If
30:

    End Sub

    Public Sub berechne_beta1()
        Dim a1 As Double
        Dim u1 As Double
        Dim beta1 As Double

        ' beta1 is computed only while mSaugseitenV is filled, even if aV1 already has a value.
        If Form1.mSaugseitenV.Text = "" Then
            GoTo 10
        End If

        Dim k As Double = 1.2
        ' zu berechnen: beta 1
        If Form1.uV1.Text = "" Then
            GoTo 10
        End If
        ' When aV1 is empty it is set to 1.2 times the meridional speed, so 2 becomes 2.4.
        If Form1.aV1.Text = "" Then
            a1 = CDbl(Form1.mSaugseitenV.Text) * k
            Form1.aV1.Text = Format(a1, "0.000")
        Else
            a1 = CDbl(Form1.aV1.Text)
        End If
        u1 = CDbl(Form1.uV1.Text)

        ' Result in degrees. For example atan(2.4 / 7.238) is about 18.4.
        beta1 = Math.Atan(((a1 / u1))) * 180 / Math.PI
        Form1.beta1.Text = Format(beta1, "0.000")

10: ' zu berechnen: a1
        If Form1.aV1.Text = "" Then
            If Form1.beta1.Text = "" Then
                GoTo 20
            End If
            If Form1.uV1.Text = "" Then
                GoTo 20
            End If
            beta1 = CDbl(Form1.beta1.Text)
            u1 = CDbl(Form1.uV1.Text)
            a1 = Math.Tan(beta1 * Math.PI / 180) * u1
            Form1.aV1.Text = Format(a1, "0.000")
        End If
20: ' zu berechnen: u_1
        If Form1.uV1.Text = "" Then
            If Form1.beta1.Text = "" Then
                GoTo 30
            End If
            If Form1.aV1.Text = "" Then
                GoTo 30
            End If
            a1 = CDbl(Form1.aV1.Text)
            beta1 = CDbl(Form1.beta1.Text)
            u1 = a1 / Math.Tan(beta1 * Math.PI / 180)
            Form1.uV1.Text = Format(u1, "0.000")
        End If
30:

    End Sub

    Public Sub Durchmesserverhaeltnis()
        'Berechung des Verhältnisses Label182 = Durchmesser1/Durchmesser 2
        If Form1.Durchmesser1.Text = "" Then
            Exit Sub
        End If
        If Form1.Durchmesser2.Text = "" Then
            Exit Sub
        End If

        Dim d1 As Double = CDbl(Form1.Durchmesser1.Text)
        Dim d2 As Double = CDbl(Form1.Durchmesser2.Text)

        Dim phi As Double

        ' For example 96 / 240 gives 0.40.
        phi = d1 / d2
        Form1.Label182.Text = Format(phi, "0.00")

    End Sub

    Public Sub Schaufelwinkelbeiwert()
        'Berechung des Schaufelwinkelbeiwerts in Label183, = k
        'k sei folgendermaßen vorberechnet : k = 0.6 (1 + (Beta2/60))
        If Form1.beta2.Text = "" Then
            Exit Sub
        End If
        Dim k As Double
        Dim beta2 As Double = CDbl(Form1.beta2.Text)


        ' Base factor 0.6, 0.75 or 0.925 by selection, times (1 + beta2 / 60). For example beta2 =
        ' 30 gives 0.9. With no selection k stays 0.
        Select Case Form1.ComboBox3.SelectedIndex
            Case 0
                k = 0.6 * (1 + (beta2 / 60))
            Case 1
                k = 0.75 * (1 + (beta2 / 60))
            Case 2
                k = 0.925 * (1 + (beta2 / 60))

        End Select
        Form1.Label183.Text = Format(k, "0.000")

        'Berechnung des Schaufelwinkelbeiwert in Abhängigkeit zu phi:
        Dim kprima As Double = k
        Dim phi As Double
        If Form1.Label182.Text = "" Then
            GoTo 10
        End If
        ' kprima is recomputed only when phi is 0.5 or more; otherwise it stays k.
        If CDbl(Form1.Label182.Text) >= 0.5 Then
            phi = CDbl(Form1.Label182.Text)
            kprima = 1.8 * phi * k
        End If
10:
        Form1.Label184.Text = Format(kprima, "0.000")

        ' jetzt die evtl. Berechnung für das Durchmesserverhältnis phi kleiner als 0.5

        If Form1.Label182.Text = "" Then
            Exit Sub
        End If
        If Form1.z_La.Text = "" Then
            Exit Sub
        End If
        Dim z As Double = CDbl(Form1.z_La.Text)
        Dim k_M As Double
        Dim p As Double
        phi = CDbl(Form1.Label182.Text)
        If phi < 0.5 Then
            ' With k = 0.9, z = 6 and phi = 0.4 this gives 1.8 / (6 * 0.84) = 0.357. When phi is 1
            ' the divisor is zero.
            p = (k * 2) / (z * (1 - (phi ^ 2)))
        Else
            ' This branch is reached only when phi is at least 0.5, which is the one case where
            ' kprima was set above.
            p = (kprima * 2) / (z * (1 - (phi ^ 2)))
        End If
        Form1.Label241.Text = Format(p, "0.000")

        ' With p = 0.357, k_M = 1 / 1.357 = 0.737. Schaufelenergie reads it back from Label293,
        ' so the call has to come after this line.
        k_M = 1 / (1 + p)
        Form1.Label293.Text = Format(k_M, "0.000")
        Schaufelenergie()
    End Sub

    Public Sub Schaufelenergie()

        If Form1.Stufenarbeit.Text = "" Then
            Exit Sub
        End If
        If Form1.eta_sch.Text = "" Then
            Exit Sub
        End If
        If Form1.mSaugseitenV.Text = "" Then
            Exit Sub
        End If

        Dim beta2 As Double
        Dim Stufenarbeit As Double
        Dim eta_sch As Double
        Dim k_M As Double = CDbl(Form1.Label293.Text)
        Dim c2m As Double
        Dim Y_schUnendl As Double
        Dim u2wert_aus_ew As Double

        Stufenarbeit = CDbl(Form1.Stufenarbeit.Text)
        eta_sch = CDbl(Form1.eta_sch.Text)


        ' The divisor is the product of Label293 (k_M) and eta_sch, so 500 / (0.737 * 0.9) gives
        ' about 753.8. Label293 and beta2 are read without an empty check, so
        ' Schaufelwinkelbeiwert has to fill them first.
        Y_schUnendl = Stufenarbeit / (k_M * eta_sch)

        beta2 = CDbl(Form1.beta2.Text)

        ' The same 0.87 factor on the meridional speed is used in Laufradbreite.
        c2m = 0.87 * CDbl(Form1.mSaugseitenV.Text)
        u2wert_aus_ew = c2m / (2 * Math.Tan(beta2 * Math.PI / 180)) + Math.Sqrt(Y_schUnendl + (c2m / (2 * Math.Tan(beta2 * Math.PI / 180))) ^ 2)

        Form1.uV2.Text = Format(u2wert_aus_ew, "0.000")
        Form1.Label297.Text = Format(Y_schUnendl, "0.000")

    End Sub

    Public Sub berechne_tau2()
        'tau2 rechnet sich mit
        '1. Schritt : die Einengung alphazweistrich = (D2 + (Pi/z))/ (b2 * sin (180/pi)) // z ist hierbei die Schaufelzahl
        '2. Schritt tau2 = (D2 + (Pi / z))/ ((D2 + (Pi / z))/ alphazweistrich)

        If Form1.z_La.Text = "" Then
            Exit Sub
        End If
        If Form1.Durchmesser2.Text = "" Then
            Exit Sub
        End If
        If Form1.Label130.Text = "" Then
            Exit Sub
        End If
        If Form1.beta2.Text = "" Then
            Exit Sub
        End If
        Dim d2 As Double = CDbl(Form1.Durchmesser2.Text)
        Dim z As Double = CDbl(Form1.z_La.Text)
        Dim beta2 As Double
        beta2 = CDbl(Form1.beta2.Text)
        Dim b2 As Double
        b2 = CDbl(Form1.Label130.Text)
        Dim zaehler As Double
        Dim nenner As Double
        Dim tau2 As Double
        zaehler = d2 + (Math.PI / z)
        ' beta2 is converted from degrees here because Math.Sin takes radians.
        nenner = b2 / Math.Sin((beta2 * Math.PI / 180))
        ' With d2 = 240, z = 6, b2 = 3 and beta2 = 30 degrees: zaehler = 240.52 and nenner = 6, so
        ' tau2 = 240.52 / 234.52 = 1.026. When nenner equals zaehler the divisor is zero.
        tau2 = zaehler / (zaehler - nenner)
        Form1.tau2.Text = Format(tau2, "0.000")
    End Sub

    Public Sub Laufradbreite()
        ' Run first so that tau2 is current before it is checked and read below.
        berechne_tau2()
        'der Formelzeichen b_2
        '= (m / 3600) * tau2 / (0.87 * mSaugseitenV * Pi * Durchmesser2[m]) mit a1 = k * Cm1 
        If Form1.V_pktLa.Text = "" Then
            Exit Sub
        End If
        If Form1.mSaugseitenV.Text = "" Then
            Exit Sub
        End If
        If Form1.Durchmesser2.Text = "" Then
            Exit Sub
        End If
        If Form1.tau2.Text = "" Then
            Exit Sub
        End If

        Dim m As Double = CDbl(Form1.V_pktLa.Text)
        Dim c2m As Double = 0.87 * CDbl(Form1.mSaugseitenV.Text)
        Dim d2 As Double = CDbl(Form1.Durchmesser2.Text)
        Dim tau2 As Double = CDbl(Form1.tau2.Text)
        Dim b2 As Double
        b2 = (m / 3600 * 1000) / (c2m * d2 / 1000 * Math.PI / tau2)
        Form1.Breite2.Text = Format(b2, "0.000")
    End Sub

    Public Sub berechne_tau1()
        'tau1 rechnet sich mit
        '1. Schritt : die Einengung alphaeinstrich = (D1 + (Pi/z))/ (b1 * sin (180/pi)) // z ist hierbei die Schaufelzahl
        '2. Schritt tau1 = (D1 + (Pi / z))/ ((D1 + (Pi / z))/ alphaeinstrich)

        If Form1.z_La.Text = "" Then
            Exit Sub
        End If
        If Form1.Durchmesser1.Text = "" Then
            Exit Sub
        End If
        If Form1.Label292.Text = "" Then
            Exit Sub
        End If
        If Form1.beta1.Text = "" Then
            Exit Sub
        End If
        Dim d1 As Double = CDbl(Form1.Durchmesser1.Text)
        Dim z As Double = CDbl(Form1.z_La.Text)
        Dim beta1 As Double
        beta1 = CDbl(Form1.beta1.Text)
        Dim b1 As Double
        b1 = CDbl(Form1.Label292.Text)
        Dim zaehler As Double
        Dim nenner As Double
        Dim tau1 As Double
        zaehler = d1 + (Math.PI / z)
        ' Label292 supplies b1 and beta1 is converted from degrees. The result follows the same
        ' rule as tau2.
        nenner = b1 / Math.Sin((beta1 * Math.PI / 180))
        tau1 = zaehler / (zaehler - nenner)
        Form1.tau1.Text = Format(tau1, "0.000")
    End Sub

    Public Sub Saugkantengeschwindigkeitsdreieck()
        'u1 , a1 , Vma1 , Cm1 , beta 1

        If Form1.aV1.Text = "" Then
            'Die Geschwindigkeit a1 kann aus Cm1 und tau1 berechnet werden.
            If Form1.mSaugseitenV.Text = "" Then
                GoTo 10
            End If
            If Form1.tau1.Text = "" Then
                GoTo 10
            End If
            ' tau1 comes from berechne_tau1. For example 1.03 * 2 = 2.06.
            Dim tau1 As Double = CDbl(Form1.tau1.Text)
            Dim cm1 As Double = CDbl(Form1.mSaugseitenV.Text)
            Dim a1 As Double
            a1 = tau1 * cm1
            Form1.aV1.Text = Format(a1, "0.000")
        End If
10:
        '[(Cx)2 + (Cy)2 = (Cxy)2]
        If Form1.rV1.Text = "" Then
            If Form1.aV1.Text = "" Then
                GoTo 20
            End If
            If Form1.uV1.Text = "" Then
                GoTo 20
            End If
            Dim a1 As Double = CDbl(Form1.aV1.Text)
            Dim u1 As Double = CDbl(Form1.uV1.Text)
            ' Hypotenuse of the right triangle. For example sqrt(2.4² + 7.238²) = 7.626.
            Dim w1 As Double = Math.Sqrt(a1 ^ 2 + u1 ^ 2)
            Form1.rV1.Text = Format(w1, "0.000")
        End If

20: 'hier wird wirklich die Umfangsgeschwindigkeit berechnet.
        If Form1.uV1.Text = "" Then
            If Form1.rV1.Text = "" Then
                GoTo 30
            End If
            If Form1.aV1.Text = "" Then
                GoTo 30
            End If
            Dim a1 As Double = CDbl(Form1.aV1.Text)
            Dim w1 As Double = CDbl(Form1.rV1.Text)
            Dim u1 As Double
            ' If w1 is smaller than a1 the root is NaN.
            u1 = Math.Sqrt(w1 ^ 2 - a1 ^ 2)
            Form1.uV1.Text = Format(u1, "0.000")
        End If
30:
    End Sub

    Public Sub Druckkantengeschwindigkeitsdreieck()
        If Form1.aV2.Text = "" Then
            'Die Geschwindigkeit a2 kann aus Cm2 und tau2 berechnet werden.
            If Form1.mSaugseitenV.Text = "" Then
                GoTo 10


            End If
            If Form1.tau2.Text = "" Then
                GoTo 10
            End If
            ' tau2 comes from berechne_tau2.
            Dim tau2 As Double = CDbl(Form1.tau2.Text)
            Dim cm2 As Double = CDbl(Form1.mSaugseitenV.Text)
            Dim a2 As Double
            a2 = tau2 * cm2
            Form1.aV2.Text = Format(a2, "0.000")
        End If
10:     'u2 kann nun auch berechnet werden, dazu stehen uns die Werte w2 und a2 zur Verfügung
        '[(Cx)2 + (Cy)2 = (Cxy)2]
        If Form1.rV2.Text = "" Then
            If Form1.aV2.Text = "" Then
                GoTo 20
            End If
            If Form1.uV2.Text = "" Then
                GoTo 20
            End If
            Dim a2 As Double = CDbl(Form1.aV2.Text)
            Dim u2 As Double = CDbl(Form1.uV2.Text)
            Dim w2 As Double = Math.Sqrt(a2 ^ 2 + u2 ^ 2)
            Form1.rV2.Text = Format(w2, "0.000")
        End If

20: 'hier wird wirklich die Umfangsgeschwindigkeit berechnet.
        If Form1.uV2.Text = "" Then
            If Form1.rV2.Text = "" Then
                GoTo 30
            End If
            If Form1.aV2.Text = "" Then
                GoTo 30
            End If
            Dim a2 As Double = CDbl(Form1.aV2.Text)
            Dim w2 As Double = CDbl(Form1.rV2.Text)
            Dim u2 As Double
            u2 = Math.Sqrt(w2 ^ 2 - a2 ^ 2)
            Form1.uV2.Text = Format(u2, "0.000")
        End If
30:     'nun wird die Absoluten Geschwindigkeit aV2 berechnet, dazu müsste die Umfangsgeschwindigkeit u2 bekannt sein.
        If Form1.aV2.Text = "" Then
            If Form1.rV2.Text = "" Then
                GoTo 40
            End If
            If Form1.uV2.Text = "" Then
                GoTo 40
            End If
            Dim a2 As Double
            Dim u2 As Double = CDbl(Form1.uV2.Text)
            Dim w2 As Double = CDbl(Form1.rV2.Text)
            ' If uV2 exceeds rV2 the root is NaN.
            a2 = Math.Sqrt(w2 ^ 2 - u2 ^ 2)
            Form1.aV2.Text = Format(a2, "0.000")
        End If
40:



    End Sub

End Module
