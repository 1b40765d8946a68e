''' <summary>
''' Solves one suction-side energy balance for whichever of allowable suction height or holding
''' energy is left empty: pressure energy from ambient minus vapour pressure, plus velocity energy,
''' minus holding energy and losses. The height block runs first and always falls through to the
''' holding-energy block, which only acts when Halteenergie is empty and zulSaughoehe is filled. rho
''' is a shared variable that sWasserdaten also writes.
''' </summary>
Module zulaessige_Saughoehe

    Public Sub zul_Saughoehe()

        Dim hzu, p1, c1, p_da_in_Bar, ehaltereserve As Double
        Dim hv As Double

        ' Any missing input jumps straight to the holding-energy check instead of leaving the
        ' routine.
        If Form1.zulSaughoehe.Text = "" Then
            If Form1.DruckUW.Text = "" Then
                GoTo anderesgesucht
            End If
            If Form1.GeschwUW.Text = "" Then
                GoTo anderesgesucht
            End If
            If Form1.verlSL.Text = "" Then
                GoTo anderesgesucht
            End If
            If Form1.Halteenergie.Text = "" Then
                GoTo anderesgesucht
            End If
            ' The medium selection decides which density and vapour pressure are read; both must be
            ' filled.
            If (Form1.ComboBox1.SelectedIndex = 0 And (Form1.Labelwasserdichte.Text = "" Or Form1.Labelwasserdruck.Text = "")) Or
               (Form1.ComboBox1.SelectedIndex <> 0 And (Form1.TextboxWasserdichte.Text = "" Or Form1.DruckDa.Text = "")) Then
                GoTo anderesgesucht
            End If

            p1 = Form1.DruckUW.Text
            c1 = Form1.GeschwUW.Text
            hv = Form1.verlSL.Text
            ehaltereserve = Form1.Halteenergie.Text
            If Form1.ComboBox1.SelectedIndex = 0 Then
                rho = Form1.Labelwasserdichte.Text
                p_da_in_Bar = Form1.Labelwasserdruck.Text
            Else
                rho = Form1.TextboxWasserdichte.Text 'ist Wasserdichte in SI
                p_da_in_Bar = Form1.DruckDa.Text
            End If
            'Zulässige Saughöhe auch negativ möglich 

            hzu = ((p1 - p_da_in_Bar) * 100000 / rho + 0.5 * c1 ^ 2 - ehaltereserve - hv) / 9.81
            ' Pressures are in bar and scaled by 100000 to Pa; e.g. p1 1.0133, vapour pressure
            ' 0.024, rho 998.2, c1 0, holding energy 30 and losses 10 give (98930/998.2 - 40) /
            ' 9.81 ≈ 6.025 m.
            Form1.zulSaughoehe.Text = Format(hzu, "0.000")
        End If

' If both fields are empty, the height block has already been skipped, and this block skips too
' because it needs zulSaughoehe.
anderesgesucht:
        If Form1.Halteenergie.Text = "" Then

            If Form1.DruckUW.Text = "" Then
                GoTo halteendgueltig
            End If
            If Form1.GeschwUW.Text = "" Then
                GoTo halteendgueltig
            End If
            If Form1.verlSL.Text = "" Then
                GoTo halteendgueltig
            End If
            If (Form1.ComboBox1.SelectedIndex = 0 And (Form1.Labelwasserdichte.Text = "" Or Form1.Labelwasserdruck.Text = "")) Or
               (Form1.ComboBox1.SelectedIndex <> 0 And (Form1.TextboxWasserdichte.Text = "" Or Form1.DruckDa.Text = "")) Then
                GoTo halteendgueltig
            End If
            If Form1.zulSaughoehe.Text = "" Then
                GoTo halteendgueltig
            End If

            p1 = Form1.DruckUW.Text
            c1 = Form1.GeschwUW.Text
            hv = Form1.verlSL.Text
            hzu = Form1.zulSaughoehe.Text
            If Form1.ComboBox1.SelectedIndex = 0 Then
                rho = Form1.Labelwasserdichte.Text
                p_da_in_Bar = Form1.Labelwasserdruck.Text
            Else
                rho = Form1.TextboxWasserdichte.Text 'ist Wasserdichte in SI
                p_da_in_Bar = Form1.DruckDa.Text
            End If

            ' The same energy balance solved for the holding energy.
            ehaltereserve = (p1 - p_da_in_Bar) * 100000 / rho + 0.5 * c1 ^ 2 - hv - hzu * 9.81
            ' hzu is multiplied back by 9.81 so that it is energy per unit mass like the other
            ' terms.
            Form1.Halteenergie.Text = Format(ehaltereserve, "0.000")

        End If
halteendgueltig:
    End Sub
End Module
