''' <summary>
''' Fills in the one blank field of two head-loss relations on Form1, one for the suction line and
''' one for the discharge line, each linking the loss, an efficiency and a head through the factor
''' 9.81. Each routine reads the text boxes and uses a fixed nesting of blank checks to choose which
''' field is the unknown. It then writes the solved value back as text rounded to three decimals.
''' The two routines share only the form fields, and neither reads the other's fields, so they can
''' run in either order.
''' </summary>
Module Saug_Druckleitung
    
    ''' <summary>
    ''' Solves verlSL = (1 - etaSL) · 9.81 · Hs for the one blank field. With all three filled, or
    ''' two blank, nothing changes.
    ''' </summary>
    Sub berechne_saughoehe()

        ' With Hs blank, the head is solved only when both the loss and eta hold text.
        If Form1.Hs.Text = "" Then
            If Form1.verlSL.Text = "" Then
            Else

                If Form1.etaSL.Text = "" Then
                Else
                    Dim Hs As Double
                    Dim Hsl_hydr As Double
                    Dim Hsl_v As Double

                    ' Implicit conversion uses the current culture, and text that is not a number
                    ' throws.
                    Hsl_hydr = Form1.verlSL.Text
                    Hsl_v = Form1.etaSL.Text
                    ' Loss 9.81 and eta 0.5 give Hs = 9.81 / (9.81 · 0.5) = 2.000. An eta of 1
                    ' gives a non-finite Double, not an error.
                    Hs = Hsl_hydr / (9.81 * (1 - Hsl_v))
                    ' The written text is rounded to three decimals, so a later call that reads
                    ' this field back works with the rounded value.
                    Form1.Hs.Text = Format(Hs, "0.000")
                End If
            End If
        Else

            ' With Hs filled and eta blank, eta is solved from the loss and Hs when the loss holds
            ' text.
            If Form1.etaSL.Text = "" Then
                If Form1.verlSL.Text = "" Then
                Else

                    If Form1.Hs.Text = "" Then
                    Else
                        Dim Hs As Double
                        Dim Hsl_v As Double
                        Dim Hsl_hydr As Double

                        Hsl_hydr = Form1.verlSL.Text
                        Hs = Form1.Hs.Text
                        ' Loss 9.81 and Hs 2 give 1 - 0.5 = 0.500. An Hs of 0 gives a non-finite
                        ' result.
                        Hsl_v = 1 - Hsl_hydr / (9.81 * Hs)
                        Form1.etaSL.Text = Format(Hsl_v, "0.000")
                    End If
                End If
            Else
                ' With Hs and eta filled, only a blank loss is solved; when all three are filled,
                ' nothing is written.
                If Form1.verlSL.Text = "" Then
                    If Form1.etaSL.Text = "" Then
                    Else

                        If Form1.Hs.Text = "" Then
                        Else
                            Dim Hs As Double
                            Dim Hsl_hydr As Double
                            Dim Hsl_v As Double

                            Hsl_v = Form1.etaSL.Text
                            Hs = Form1.Hs.Text
                            ' Eta 0.5 and Hs 2 give 0.5 · 2 · 9.81 = 9.810.
                            Hsl_hydr = (1 - Hsl_v) * Hs * 9.81
                            Form1.verlSL.Text = Format(Hsl_hydr, "0.000")
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same three-way rule for the discharge line: verlDL = (1 - etaDL) · 9.81 · dHDL.
    ''' </summary>
    Sub berechne_druckhoehe()


        ' Same nesting as the suction routine, with dHDL, etaDL and verlDL in place of Hs, etaSL
        ' and verlSL.
        If Form1.dHDL.Text = "" Then

            If Form1.verlDL.Text = "" Then
            Else
                If Form1.etaDL.Text = "" Then
                Else

                    Dim dHD As Double
                    Dim HDl_hydr As Double
                    Dim HDl_v As Double

                    HDl_hydr = Form1.verlDL.Text
                    HDl_v = Form1.etaDL.Text
                    ' Loss 39.24 and eta 0.2 give 39.24 / (9.81 · 0.8) = 5.000; an eta of 1 gives
                    ' a non-finite Double.
                    dHD = HDl_hydr / (9.81 * (1 - HDl_v))
                    Form1.dHDL.Text = Format(dHD, "0.000")
                End If
            End If
        Else

            If Form1.etaDL.Text = "" Then
                If Form1.verlDL.Text = "" Then
                Else

                    If Form1.dHDL.Text = "" Then
                    Else
                        Dim dHD As Double
                        Dim HDl_v As Double
                        Dim HDl_hydr As Double

                        HDl_hydr = Form1.verlDL.Text
                        dHD = Form1.dHDL.Text
                        ' Loss 39.24 and head 5 give 1 - 39.24 / 49.05 = 0.200.
                        HDl_v = 1 - HDl_hydr / (9.81 * dHD)
                        Form1.etaDL.Text = Format(HDl_v, "0.000")
                    End If
                End If
            Else
                If Form1.verlDL.Text = "" Then
                    If Form1.etaDL.Text = "" Then
                    Else

                        If Form1.dHDL.Text = "" Then
                        Else
                            Dim dHD As Double
                            Dim HDl_hydr As Double
                            Dim HDl_v As Double

                            HDl_v = Form1.etaDL.Text
                            dHD = Form1.dHDL.Text
                            ' Eta 0.2 and head 5 give 0.8 · 5 · 9.81 = 39.240.
                            HDl_hydr = (1 - HDl_v) * dHD * 9.81
                            Form1.verlDL.Text = Format(HDl_hydr, "0.000")
                        End If
                    End If
                End If
            End If
        End If


    End Sub

End Module
