''' <summary>
''' Switches the form between built-in water data and user-entered medium data, fills density and
''' vapour pressure from a fixed temperature table, and converts between site altitude and ambient
''' pressure. medium_waehlen uses ComboBox1 to decide whether the labels filled by sWasserdaten or
''' the free text boxes are shown, and the suction-height calculation reads whichever pair matches
''' that same selection. sWasserdaten sets the shared variables theta, rho and p_da before copying
''' rho and p_da into the labels.
''' </summary>
Module Wasserdaten

    Public Sub medium_waehlen()
        If (Form1.ComboBox1.SelectedIndex = 0) Then     'Wasser
            Form1.Labelwasserdichte.Visible = True
            Form1.Labelwasserdruck.Visible = True
            Form1.TextboxWasserdichte.Visible = False
            Form1.DruckDa.Visible = False
            Form1.combowassertemp.Visible = True
            Form1.texttemp.Visible = False


        Else                                            'anderes Medium
            Form1.Labelwasserdichte.Visible = False
            Form1.Labelwasserdruck.Visible = False
            Form1.TextboxWasserdichte.Visible = True
            Form1.DruckDa.Visible = True
            Form1.combowassertemp.Visible = False
            Form1.texttemp.Visible = True
        End If

    End Sub

    Public Sub sWasserdaten()
        Dim p_div As Integer
        ' Dividing by this turns the table pressures from Pa into bar, e.g. 2400 / 100000 gives
        ' 0.024 bar at 20 °C; the / operator yields a Double even though the divisor is an
        ' Integer.
        p_div = 100000

        ' With no selection (index -1) no case matches, so the labels receive whatever rho and
        ' p_da already held.
        Select Case Form1.combowassertemp.SelectedIndex
            Case 0
                theta = 0
                rho = 999.8
                p_da = 600 / p_div

            Case 1
                theta = 5
                rho = 1000
                p_da = 900 / p_div

            Case 2
                theta = 10
                rho = 999.9
                p_da = 1200 / p_div

            Case 3
                theta = 20
                rho = 998.2
                p_da = 2400 / p_div

            Case 4
                theta = 30
                rho = 995.6
                p_da = 4200 / p_div

            Case 5
                theta = 40
                rho = 992.2
                p_da = 7400 / p_div

            Case 6
                theta = 50
                rho = 988.0
                p_da = 12300 / p_div

            Case 7
                theta = 60
                rho = 983.2
                p_da = 19800 / p_div

            Case 8
                theta = 70
                rho = 977.7
                p_da = 31100 / p_div

            Case 9
                theta = 80
                rho = 971.8
                p_da = 47300 / p_div

            Case 10
                theta = 90
                rho = 965.3
                p_da = 70000 / p_div

            Case 11
                theta = 100
                rho = 958.3
                p_da = 101300 / p_div

        End Select
        Form1.Labelwasserdichte.Text = rho
        Form1.Labelwasserdruck.Text = p_da

    End Sub

    Sub Druckunterwasser()

        Dim hoehe As Double 'Höhe über Normalnull -> Hö (m)
        Dim DruckUW As Double 'Druck unter Normaldruck (Luftdruck) -> Dr (bar)

        ' The disabled field is the one that gets computed: an altitude gives a pressure here, and
        ' a pressure gives an altitude below. An empty source field is only marked red.
        If Form1.DruckUW.Enabled = False Then
            If Form1.HoeheNN.Text = "" Then
                Form1.HoeheNN.BackColor = Color.Red
            Else

                hoehe = Form1.HoeheNN.Text
                ' Below 2500 m a fifth-power law is used, e.g. 1000 m gives (1 - 0.024)^5 * 1.0133
                ' ≈ 0.897 bar; from 2500 m up to below 4000 m a linear law is used.
                If hoehe < 2500 Then
                    DruckUW = ((1 - (0.000024 * hoehe)) ^ 5) * 1.0133
                    Form1.DruckUW.Text = Format(DruckUW, "0.000")
                ElseIf hoehe < 4000 Then
                    DruckUW = (1 - (0.000116 * hoehe)) * 1.0133
                    Form1.DruckUW.Text = Format(DruckUW, "0.000")
                Else
                    MsgBox("Unrealistische Höhenangabe. Höhe über NN ist zu hoch oder negativ", MsgBoxStyle.Exclamation, "Fehler!")

                End If
            End If
        End If
        'Höhe bei Druckangabe eintragen
        If Form1.HoeheNN.Enabled = False Then
            If Form1.DruckUW.Text = "" Then
                Form1.DruckUW.BackColor = Color.Red
            Else
                DruckUW = Form1.DruckUW.Text
                ' Only the linear law is inverted here, e.g. 0.9 bar gives (1 - 0.9/1.0133) /
                ' 0.000116 ≈ 964 m.
                hoehe = (1 - (DruckUW / 1.0133)) / 0.000116
                Form1.HoeheNN.Text = Format(hoehe, "0.000")
            End If
        End If

    End Sub

End Module
