''' <summary>
''' Picks the file name for saving a table sheet, closes this dialog, calls Dateiwahl and then runs
''' the save routine of whichever tabb flag is set. The name comes from dName, or, if that is empty,
''' from a fixed default for each flag.
''' </summary>
Public Class Dateiname

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Dateinamen der Tabelle bzw. eine Standardbezeichnung festgeben
        If dName.Text = "" Then
            ' If no tabb flag is set, datname keeps whatever value it held before.
            If tabb1 Then
                datname = "Vorgaben"
            ElseIf tabb2 Then
                datname = "Pumpenbauart"
            ElseIf tabb3 Then
                datname = "Abmessungen1"
            ElseIf tabb4 Then
                datname = "Abmessungen2"
            ElseIf tabb5 Then
                datname = "Gesamtliste_" & Form1.Projekt.Text & "_" & Form1.Bearbeiter.Text
            End If
        Else
            datname = dName.Text
        End If

        'allgemeiner Ablauf beim Sichern eines Tabellenblattes
        Me.Close()
        Dateiwahl()

        If tabb1 Then
            daten_lesen_vorgaben()
            ' Each flag is cleared after its routine, so a later save does not run that routine
            ' again.
            tabb1 = False
        End If

        If tabb2 Then
            daten_lesen_Pumpenbauart()
            tabb2 = False
        End If

        If tabb3 Then
            daten_lesen_Abmessungen1()
            tabb3 = False
        End If

        If tabb4 Then
            daten_lesen_Abmessungen2()
            tabb4 = False
        End If

        If tabb5 Then
            gesamtliste()
            tabb5 = False
        End If

        MsgBox("Eingaben wurden gesichert.", MsgBoxStyle.Information)
    End Sub
End Class
