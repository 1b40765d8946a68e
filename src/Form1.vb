Imports System.Drawing.Printing
Imports System.Drawing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents Label324 As System.Windows.Forms.Label
    Friend WithEvents Label327 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents zulTorsion As System.Windows.Forms.Label
    Friend WithEvents Liefergrad As System.Windows.Forms.Label
    Friend WithEvents TrackBar13 As System.Windows.Forms.TrackBar
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents spezDrehzahl As System.Windows.Forms.Label
    Friend WithEvents SpezDrehzahlM As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents VFlut As System.Windows.Forms.Label

    Friend WithEvents Label41 As System.Windows.Forms.Label

    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Globalization", "CA1303:Do_not_pass_literals_as_localized_parameters", MessageId:="System.Windows.Forms.Label.set_Text(System.String)")> _
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Globalization", "CA1303:Do_not_pass_literals_as_localized_parameters", MessageId:="System.Windows.Forms.Control.set_Text(System.String)")> _
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        tabb1 = False
        tabb2 = False
        tabb3 = False
        tabb4 = False
        tabb5 = False

    End Sub
    

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.Click
        Form2.Visible = True
    End Sub


    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Tab indexes 0 to 5 wrap around, so this assumes six tabs.
        If TabControl1.SelectedIndex < 5 Then
            TabControl1.SelectedIndex = TabControl1.SelectedIndex + 1
        Else
            TabControl1.SelectedIndex = 0
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Going back from the first tab jumps to index 5.
        If TabControl1.SelectedIndex > 0 Then
            TabControl1.SelectedIndex = TabControl1.SelectedIndex - 1
        Else
            TabControl1.SelectedIndex = 5
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        waehle_datei()
    End Sub


    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Loading from a file blocks navigation until TextBox3 holds a name.
        If RadioButton2.Checked = True Then
            TextBox3.Enabled = True
            Button3.Enabled = True

            If TextBox3.Text = "" Then
                Button1.Enabled = False
                Button2.Enabled = False
            End If
        End If
    End Sub


    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            TextBox3.Enabled = False
            Button3.Enabled = False
            TextBox3.BackColor = Color.White
            Button1.Enabled = True
            Button2.Enabled = True
            ' neu is true only in this mode; selecting a tab in file mode sets it to false.
            neu = True
        End If
    End Sub


    Private Sub TabControl1_selectedindex_changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If RadioButton2.Checked = True Then
            ' With file mode on and no file name, any tab change is sent back to tab 0, and the
            ' box turns red as a prompt.
            If TextBox3.Text = "" Then
                ' Setting SelectedIndex raises this event again. The second pass finds index 0
                ' already selected and changes nothing.
                TabControl1.SelectedIndex = 0
                TextBox3.BackColor = Color.Red
            End If
            neu = False
        End If
    End Sub

    Private Sub TextBox3_text_changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        TextBox3.BackColor = Color.White
        Button1.Enabled = True
        Button2.Enabled = True
    End Sub

    Private WithEvents myPrintDocument As PrintDocument

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dateiname.Visible = True
        tabb5 = True
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Dateiname.Visible = True
        tabb1 = True
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Dateiname.Visible = True
        tabb2 = True
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Dateiname.Visible = True
        tabb3 = True
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        Dateiname.Visible = True
        tabb4 = True
    End Sub

    Private Sub myPrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles myPrintDocument.PrintPage

        Dim x, y As Integer

        ' Centres the captured bitmap inside the printer margins, using integer division. If the
        ' bitmap is larger than the margins, the offset goes negative and the image overhangs both
        ' edges evenly.
        x = e.MarginBounds.X + (e.MarginBounds.Width - myBitmap.Width) \ 2
        y = e.MarginBounds.Y + (e.MarginBounds.Height - myBitmap.Height) \ 2

        e.Graphics.DrawImage(myBitmap, x, y)

        ' Each print job is exactly one page.
        e.HasMorePages = False
    End Sub
    

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' .Date drops the time part, so the caption shows the date only. The caption exists only
        ' while the page is captured and printed.
        Vorgaben.Text = "Vorgaben - " & Projekt.Text & " - " & Bearbeiter.Text & " - " & (Datum.Value.Date)
        ' DoEvents lets queued messages run between steps, so the form redraws after each caption
        ' change.
        Application.DoEvents()
        drucke_Vorgaben()
        Application.DoEvents()
        Vorgaben.Text = ""
        Application.DoEvents()
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Pumpenbauart.Text = "Pumpenbauart - " & Projekt.Text & " - " & Bearbeiter.Text & " - " & (Datum.Value.Date)
        Application.DoEvents()
        drucke_Pumpenbauart()
        Application.DoEvents()
        Pumpenbauart.Text = ""
        Application.DoEvents()
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Abmessungen1.Text = "Abmessungen I - " & Projekt.Text & " - " & Bearbeiter.Text & " - " & (Datum.Value.Date)
        Application.DoEvents()
        drucke_Abmessungen1()
        Application.DoEvents()
        Abmessungen1.Text = ""
        Application.DoEvents()
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        Abmessungen2.Text = "Abmessungen II - " & Projekt.Text & " - " & Bearbeiter.Text & " - " & (Datum.Value.Date)
        Application.DoEvents()
        drucke_Abmessungen2()
        Application.DoEvents()
        Abmessungen2.Text = ""
        Application.DoEvents()
    End Sub

    Public Sub drucke_Vorgaben()

        ' The bitmap is the control's current size. It must be in myBitmap before Print, because
        ' the PrintPage handler reads that field.
        myBitmap = Screenshot(Vorgaben)

        ' A new PrintDocument is made on every call, and the dialog edits that document's own
        ' settings.
        myPrintDocument = New PrintDocument
        Dim MyPrintDialog As New PrintDialog()

        With MyPrintDialog
            .Document = myPrintDocument
            .PrinterSettings = myPrintDocument.PrinterSettings
            .AllowPrintToFile = False
            ' Printing runs only when the dialog is confirmed; cancelling leaves no job.
            If (.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then
                myPrintDocument.Print()
            End If
        End With

    End Sub

    Public Sub drucke_Pumpenbauart()

        myBitmap = Screenshot(Pumpenbauart)

        myPrintDocument = New PrintDocument
        Dim MyPrintDialog As New PrintDialog()

        With MyPrintDialog
            .Document = myPrintDocument
            .PrinterSettings = myPrintDocument.PrinterSettings
            .AllowPrintToFile = False
            If (.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then
                myPrintDocument.Print()
            End If
        End With

    End Sub

    Public Sub drucke_Abmessungen1()

        myBitmap = Screenshot(Abmessungen1)

        myPrintDocument = New PrintDocument
        Dim MyPrintDialog As New PrintDialog()

        With MyPrintDialog
            .Document = myPrintDocument
            .PrinterSettings = myPrintDocument.PrinterSettings
            .AllowPrintToFile = False
            If (.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then
                myPrintDocument.Print()
            End If
        End With

    End Sub

    Public Sub drucke_Abmessungen2()

        myBitmap = Screenshot(Abmessungen2)

        myPrintDocument = New PrintDocument
        Dim MyPrintDialog As New PrintDialog()

        With MyPrintDialog
            .Document = myPrintDocument
            .PrinterSettings = myPrintDocument.PrinterSettings
            .AllowPrintToFile = False
            If (.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then
                myPrintDocument.Print()
            End If
        End With

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        medium_waehlen()
    End Sub

    Private Sub combowassertemp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combowassertemp.SelectedIndexChanged
        sWasserdaten()
    End Sub
   
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        Global.Kreiselpumpenberechnung.Drehzahl.Drehzahl_waehlen()
    End Sub


    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        waehle_Auslegungsart()
    End Sub

    ''' <summary>
    ''' Each step reads results that earlier steps leave on the form, so the order matters. The
    ''' second runs of spezDrehzahl, Stufenzahl, druckhoehe and saughoehe come after
    ''' Berechne_Hoehen. The second zul_Saughoehe comes after berechne_YHM. Each repeat works on
    ''' whatever the steps before it have just written.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        berechne_Durchsatz()
        berechne_DurchsatzjF()
        berechne_Laufraddurchsatz()
        berechne_Liefergrad()
        berechne_spezDrehzahl()
        berechne_Stufenzahl()
        berechne_saughoehe()
        berechne_druckhoehe()
        Druckunterwasser()
        Berechne_Hoehen()
        berechne_spezDrehzahl()
        berechne_Stufenzahl()
        berechne_spezDrehzahl()
        berechne_druckhoehe()
        berechne_saughoehe()
        Berechne_Antriebsleistung()
        berechne_nmax()
        zul_Saughoehe()
        berechne_YHM()
        zul_Saughoehe()
        berechne_Sy()
    End Sub

   
    Private Sub V_pkt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles V_pkt.TextChanged
        V_pkt.BackColor = Color.White
    End Sub

    Private Sub Hges_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hges.TextChanged
        Hges.BackColor = Color.White
    End Sub
    
    ''' <summary>
    ''' Each option in this group disables exactly one of Hs, etaSL and verlSL and leaves the other
    ''' two as inputs.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Hs.Enabled = False
        etaSL.Enabled = True
        verlSL.Enabled = True
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        etaSL.Enabled = True
        Hs.Enabled = True
        verlSL.Enabled = False
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        verlSL.Enabled = True
        Hs.Enabled = True
        etaSL.Enabled = False
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        Hges.Enabled = False
        Y.Enabled = True
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        Hges.Enabled = True
        Y.Enabled = False
    End Sub

    ''' <summary>
    ''' In this group, each option disables one of dHDL, etaDL and verlDL.
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        dHDL.Enabled = False
        etaDL.Enabled = True
        verlDL.Enabled = True
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        dHDL.Enabled = True
        etaDL.Enabled = False
        verlDL.Enabled = True
    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        dHDL.Enabled = True
        etaDL.Enabled = True
        verlDL.Enabled = False
    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        V_pkt.Enabled = False
        V_pktLa.Enabled = True
    End Sub

    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        V_pkt.Enabled = True
        V_pktLa.Enabled = False
    End Sub

    Private Sub Y_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y.TextChanged
        Y.BackColor = Color.White
    End Sub

    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        If RadioButton13.Checked = True Then
            HoeheNN.Enabled = False
            DruckUW.Enabled = True
        End If
    End Sub

    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        HoeheNN.Enabled = True
        DruckUW.Enabled = False
    End Sub

    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        ' Unlike the other options, this handler covers both states, so exactly one of
        ' zulSaughoehe and Halteenergie is always enabled.
        If RadioButton15.Checked = True Then
            zulSaughoehe.Enabled = False
            Halteenergie.Enabled = True
        Else
            zulSaughoehe.Enabled = True
            Halteenergie.Enabled = False
        End If
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Hub diameter ranges from 1.2 to 2 times the shaft diameter. The bounds are converted to
        ' Integer, so WellenD = 24 gives 29 to 48.
        TrackBar1.Minimum = 1.2 * WellenD.Text
        TrackBar1.Maximum = 2 * WellenD.Text
        NabenD.Text = TrackBar1.Value
        saugmunddurchmesser()
    End Sub

    Private Sub WellenD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WellenD.TextChanged
        TrackBar1.Enabled = WellenD.Text <> ""
        ' An empty shaft diameter disables the slider, collapses the range to 0..0 and clears the
        ' hub diameter.
        If WellenD.Text = "" Then
            TrackBar1.Minimum = 0
            TrackBar1.Maximum = 0
            NabenD.Text = ""
        Else
            TrackBar1.Minimum = 1.2 * WellenD.Text
            TrackBar1.Maximum = 2 * WellenD.Text
            ' Each new shaft diameter resets the hub diameter to the smallest allowed value.
            TrackBar1.Value = 1.2 * WellenD.Text
            NabenD.Text = Format(TrackBar1.Value, "0.0")
        End If
    End Sub

    Private Sub TrackBar2_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        Dim Drehzahlw As Double
        Dim wWellenDmin As Double
        Dim Pe As Double
        Dim torsion As Double

        ' The allowed torsional stress is held between 12 and 23. zulTorsion is updated before the
        ' input checks, so it follows the slider even when no power is entered.
        TrackBar2.Minimum = 12
        TrackBar2.Maximum = 23
        zulTorsion.Text = TrackBar2.Value
        If P_e.Text = "" Then Exit Sub
        If Drehzahl.Text = "" And Label5.Text = "" Then Exit Sub

        Pe = P_e.Text
        torsion = TrackBar2.Value

        ' Indexes 0 and 1 take the speed from Label5, and index 2 takes it from Drehzahl.
        Select Case ComboBox6.SelectedIndex
            Case 0
                Drehzahlw = Label5.Text
            Case 1
                Drehzahlw = Label5.Text
            Case 2
                Drehzahlw = Drehzahl.Text
        End Select

        ' Torque is power divided by angular speed 2·π·n. Example: Pe = 10 and Drehzahlw = 25 give
        ' 10000 / 157.08 ≈ 63.66.
        Dim mDrehmoment As Double = Pe * 1000 / (2 * Drehzahlw * Math.PI)

        ' Shaft diameter from torsion is d = (16·M / (π·τ))^(1/3), and 5 stands in for 16/π. With
        ' M in N·m and τ in N/mm², the factor 1000 gives N·mm and the result is in mm. Example: M
        ' = 63.66 and τ = 15 give (21220)^(1/3) ≈ 27.7.
        wWellenDmin = (5 * mDrehmoment * 1000 / torsion) ^ (1 / 3)
        ' This rounds to one decimal before the value is written back as text.
        WellenDmin.Text = CDbl(Format(wWellenDmin, "0.0"))
    End Sub

    Private Sub TrackBar3_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar3.Scroll
        Dim wEinlaufziffer As Double     'Einlaufziffer
        Dim wspezDrehzahl As Double
        Dim wStufenarbeit As Double
        Dim wmSaugseitenV As Double
        Dim wSaugmundV As Double


        If spezDrehzahl.Text <> "" Then
            wspezDrehzahl = spezDrehzahl.Text
            ' The inlet coefficient is kept as an integer slider value scaled by 10^7. It runs
            ' from 0.73·nq^(2/3) to 0.87·nq^(2/3); for nq = 1 that is 0.730 to 0.870. The bounds
            ' are Integer, so nq^(2/3) must stay below about 246.
            TrackBar3.Minimum = 7300000 * wspezDrehzahl ^ (2 / 3)
            TrackBar3.Maximum = 8700000 * wspezDrehzahl ^ (2 / 3)
            ' wEinlaufziffer stays 0 when spezDrehzahl is empty, so the velocity below also comes
            ' out as 0.
            wEinlaufziffer = TrackBar3.Value / 10000000
            Einlaufziffer.Text = Format(wEinlaufziffer, "0.000")
        End If

        If Stufenarbeit.Text <> "" Then
            wStufenarbeit = Stufenarbeit.Text

            ' Velocity is ε·√(2·Y). Example: ε = 0.15 and Y = 500 give 0.15·31.62 ≈ 4.74.
            wmSaugseitenV = wEinlaufziffer * (2 * wStufenarbeit) ^ (0.5)
            mSaugseitenV.Text = Format(wmSaugseitenV, "0.0")
        End If
       
        If mSaugseitenV.Text <> "" Then
            ' This uses the same TrackBar4 factor as TrackBar4_Scroll, so both paths give the same
            ' SaugmundV.
            wSaugmundV = mSaugseitenV.Text / (TrackBar4.Value / 1000)
            SaugmundV.Text = Format(wSaugmundV, "0.0")
        End If
        saugmunddurchmesser()
    End Sub

    Private Sub TrackBar4_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar4.Scroll
        Dim wSaugmundV As Double
        Dim wFaktor As Double

        ' The slider covers a factor of 1.000 to 1.250 in thousandths.
        TrackBar4.Minimum = 1000
        TrackBar4.Maximum = 1250

        If mSaugseitenV.Text <> "" Then
            wFaktor = TrackBar4.Value / 1000
            ' Example: mSaugseitenV = 4.7 and slider 1100 give 4.7 / 1.1 ≈ 4.27.
            wSaugmundV = mSaugseitenV.Text / wFaktor


            SaugmundV.Text = Format(wSaugmundV, "0.0")
        End If
        saugmunddurchmesser()
    End Sub

    Private Sub TrackBar13_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar13.Scroll
        Liefergrad.Text = TrackBar13.Value / 1000
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        wirkungsgrade.Visible = True
    End Sub

    Private Sub TrackBar5_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar5.Scroll
        Beta2v.Text = TrackBar5.Value
    End Sub

    Private Sub label137_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label137.TextChanged
        ' Durchmesser2 mirrors Label137 on every change.
        Durchmesser2.Text = Label137.Text
    End Sub

    Private Sub Beta2v_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Beta2v.TextChanged
        beta2.Text = Beta2v.Text
    End Sub

    Private Sub Durchmesser2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Durchmesser2.TextChanged
        Durchmesserverhaeltnis()
    End Sub

    Private Sub TrackBar6_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar6.Scroll
        ' Druckziffer von 0,80 bis 1,20 in Hundertsteln
        Label172.Text = TrackBar6.Value / 100
    End Sub

    Private Sub TrackBar7_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar7.Scroll
        k_M.Text = TrackBar7.Value / 1000
    End Sub

    Private Sub TrackBar8_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar8.Scroll
        ' Schaufelfaktor von 5,0 bis 8,0 in Zehnteln
        K_sch.Text = TrackBar8.Value / 10
    End Sub

    Private Sub TrackBar9_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar9.Scroll
        Label292.Text = TrackBar9.Value
    End Sub

    Private Sub TrackBar10_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar10.Scroll
        Label130.Text = TrackBar10.Value
    End Sub

    Private Sub TrackBar11_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar11.Scroll
        Label183.Text = TrackBar11.Value / 1000
    End Sub

    Private Sub TrackBar12_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar12.Scroll
        Label184.Text = TrackBar12.Value / 1000
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Schaufeldicke s1 und s2 in mm je nach Schaufelwerkstoff
        Select Case ComboBox2.SelectedIndex
            Case 0 'Grauguss, Kupferlegierungen, Sonderstahlguss
                TrackBar9.SetRange(3, 6)
                TrackBar10.SetRange(3, 6)
            Case 1 'Leichtmetallguss
                TrackBar9.SetRange(4, 8)
                TrackBar10.SetRange(4, 8)
            Case 2 'Blech
                TrackBar9.SetRange(1, 3)
                TrackBar10.SetRange(1, 3)
        End Select
        ' Each new material resets both thicknesses to its smallest value.
        TrackBar9.Value = TrackBar9.Minimum
        TrackBar10.Value = TrackBar10.Minimum
        Label292.Text = TrackBar9.Value
        Label130.Text = TrackBar10.Value
    End Sub

    ''' <summary>
    ''' Runs the pre-design, then the Geometrie and Schaufeln steps in the order their inputs need.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Vordim_Druckkante()
        Saugmunddurchmesser()
        Breite_Saugkante()
        Umfangsgeschwindigkeit()
        berechne_beta1()
        Schaufelzahl()
        berechne_tau1()
        Saugkantengeschwindigkeitsdreieck()
        Durchmesserverhaeltnis()
        Laufradbreite()
        Druckkantengeschwindigkeitsdreieck()
        Schaufelwinkelbeiwert()
    End Sub

End Class
