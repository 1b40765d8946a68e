Module Vorauslegung_Druckkante
    ''' <summary>
    ''' Index 0 sizes from a given outlet angle and shows TrackBar5; index 1 sizes from the stage
    ''' work and shows TrackBar6. Any other index leaves both track bars as they are.
    ''' </summary>
    Public Sub waehle_Auslegungsart()
        Select Case Form1.ComboBox5.SelectedIndex
            Case 0 'Auslegung über Beta 2

                Form1.TrackBar6.Visible = False
                Form1.TrackBar5.Visible = True
            Case 1  'Auslegung über Stufenarbeit
                Form1.TrackBar6.Visible = True
                Form1.TrackBar5.Visible = False


        End Select
    End Sub
    Public Sub Vordim_Druckkante()
        Dim c2m, lambda_z, eta_sch, stufenarbeit, stuetzzahl, beta2, uV2, dV2, cu2, n, psi As Double
        'Schaufelzahl berechnen
        If Form1.mSaugseitenV.Text = "" Then
            Exit Sub
        Else
            If Form1.eta_sch.Text = "" Then
                Exit Sub
            End If
            If Form1.Stufenarbeit.Text = "" Then
                Exit Sub
            End If
            stuetzzahl = 0.75 'geschätzt
            stufenarbeit = Form1.Stufenarbeit.Text
            eta_sch = Form1.eta_sch.Text
            ' lambda_z is the stage work divided by the estimated 0.75 times the blade efficiency,
            ' e.g. 0.5 / (0.75 * 0.8) = 0.833.
            lambda_z = stufenarbeit / (stuetzzahl * eta_sch)
        End If

        'Meridiangeschwindigkeit am Austritt berechnen

        c2m = 0.87 * Form1.mSaugseitenV.Text 'wie in Schaufelenergie und Laufradbreite


        Select Case Form1.ComboBox5.SelectedIndex
            Case (0)
                'Austrittswinkel vorgeben
                If Form1.Beta2v.Text = "" Then
                    GoTo endeDV2
                Else
                    If Form1.Drehzahl.Text = "" And Form1.Label5.Text = "" Then
                        GoTo endeDV2
                    End If

                    beta2 = Form1.Beta2v.Text
                    ' Positive root of u² - (c2m / tan beta2) * u - lambda_z = 0. The angle is
                    ' entered in degrees and converted to radians.
                    uV2 = c2m / (2 * Math.Tan(beta2 * Math.PI / 180)) + Math.Sqrt(lambda_z + (c2m / (2 * Math.Tan(beta2 * Math.PI / 180))) ^ 2)
                    Form1.uV2.Text = Format(uV2, "0.000")

                    ' A filled Drehzahl box takes precedence over the speed in Label5.
                    If Form1.Drehzahl.Text = "" Then
                        n = Form1.Label5.Text 'gewählte Drehzahl in 1/s
                    Else
                        n = Form1.Drehzahl.Text 'gewählte Drehzahl in 1/s

                    End If
                    ' dV2 = uV2 / (pi * n) * 1000. It is shown without decimals.
                    dV2 = uV2 / (Math.PI * n) * 1000

                    Form1.Label137.Text = Format(dV2, "0")
                End If
endeDV2:
            Case (1)

                'Austrittswinkel errechnen 
                If Form1.Stufenarbeit.Text = "" Then
                    GoTo enddm2
                Else
                    If Form1.Drehzahl.Text = "" And Form1.Label5.Text = "" Then
                        GoTo enddm2
                    End If
                    If Form1.Label172.Text = "" Then
                        GoTo enddm2
                    End If

                    stufenarbeit = Form1.Stufenarbeit.Text
                    If Form1.Drehzahl.Text = "" Then
                        n = Form1.Label5.Text
                    Else
                        n = Form1.Drehzahl.Text
                    End If
                    psi = Form1.Label172.Text


                    ' The tip speed follows from the stage work and the pressure coefficient psi as
                    ' sqrt(2 * stage work / psi).
                    uV2 = Math.Sqrt((2 * stufenarbeit) / psi) 'Gl. 4.30
                    dV2 = uV2 / (Math.PI * n) * 1000


                    ' The circumferential component is cu2 = lambda_z / uV2. Beta2 is then taken from
                    ' tan(beta2) = c2m / (uV2 - cu2) and shown in degrees.
                    cu2 = lambda_z / uV2
                    beta2 = Math.Atan(c2m / (uV2 - cu2)) * 180 / Math.PI 'in Grad

                    Form1.Beta2v.Text = Format(beta2, "0.00")
                    Form1.uV2.Text = Format(uV2, "0.000")
                    Form1.Label137.Text = Format(dV2, "0")

                End If
enddm2:
        End Select
    End Sub
End Module
