' Loads the P_e value for the input form from a semicolon-separated file whose path is taken from
' Dateiname.dName.Text. The whole file is first read into one string with CrLf line ends, and then
' each line is cut out by scanning for carriage returns. Each line is split into a name before the
' first semicolon and a value between the first and second semicolons. A line named P_e writes its
' value into Form1.P_e, in whichever mode ComboBox1 selects.
Imports System.IO
Module Ablesen_von_Anlagendaten
    Sub Daten_ablesen()
        Dim pos1 As Integer
        Dim pos2 As Integer
        Dim pos3 As Integer
        Dim Wert As String

        Dim Zeilentext As String
        Dim lines As Integer
        Dim Textinhalt As String
        Dim Zeile As String
        Dim k As Integer
        'Lesen der Variablendatei
        Dim Datenfile_dateneingabe As StreamReader
        Datenfile_dateneingabe = New StreamReader(Dateiname.dName.Text)

        lines = 1
        Zeilentext = ""
        Textinhalt = ""
        Dim text As String()

        ' Every line is appended with vbCrLf, so each stored line ends in a vbCr that the loop
        ' below uses to find line ends.
        Do While Datenfile_dateneingabe.Peek <> -1
            'Anzahl der Zeilen der geöffneten Datei Textinhalt zählen
            Zeile = Datenfile_dateneingabe.ReadLine

            If lines >= 1 Then
                Textinhalt = Textinhalt + Zeile + vbCrLf
            End If
            lines = lines + 1
        Loop
        Datenfile_dateneingabe.Close()

        k = 1
        ' Mid$ counts from 1, so positions run from 1 to Length; the final LF at Length is never
        ' needed, because the last vbCr sits at Length-1. For "a;b" plus CrLf, the length is 5 and
        ' the loop runs 1..4. For an empty file this is -1, and the loop body never runs.
        Dim letztes_Zeichen As Integer = Textinhalt.Length - 1

        Dim i As Integer

        ReDim text(letztes_Zeichen)

        For i = 1 To letztes_Zeichen

            text(i) = Mid$(Textinhalt, i, 1)

            If text(i) = vbCr Then
                Zeilentext = Mid$(Textinhalt, k, i - k)
                ' Skips the LF that follows the vbCr, so k points at the first character of the
                ' next line.
                k = i + 2

                pos1 = InStr(Zeilentext, ";")

                Select Case pos1
                    Case Is = 0
                        Wert = ""
                    Case Else
                        ' For "P_e;12.5;kW", pos1 is 4, Wert becomes "12.5;kW", pos2 is 5, and
                        ' Wert is then cut to "12.5".
                        Wert = Mid$(Zeilentext, pos1 + 1)
                        pos2 = InStr(Wert, ";")
                End Select

                Select Case pos2
                    Case Is = 0
                        Wert = Mid$(Wert, 1, Wert.Length)
                    Case Else
                        Wert = Mid$(Wert, 1, pos2 - 1)
                        pos3 = InStr(Zeilentext, ";")
                End Select

                Select Case pos3
                    Case Is = 0
                        ' Keeps only the name before the first semicolon; a line with no semicolon
                        ' keeps its whole text as the name.
                        If pos1 > 0 Then Zeilentext = Mid$(Zeilentext, 1, pos1 - 1)
                    Case Else
                        If pos1 > 0 Then Zeilentext = Mid$(Zeilentext, 1, pos1 - 1)
                End Select

                ' Both input modes write the value to P_e; only mode 0 flags a line without a name.
                Select Case Form1.ComboBox1.SelectedIndex
                    Case 0 'Eingabefeld
                        Select Case Zeilentext
                            Case Is = ""
                                Form1.P_e.BackColor = Color.Red
                                MsgBox("Die entsprechende Anlagendatei enthält keinen Eintrag für P_e. Bitte wählen Sie eine andere Anlagendatei.", MsgBoxStyle.Exclamation, "Fehler")
                            Case Is = "P_e"
                                ' Every matching line overwrites the field, so the last P_e line
                                ' in the file decides the shown value.
                                Form1.P_e.Text = Wert
                        End Select
                    Case 1
                        Select Case Zeilentext
                            Case Is = "P_e"
                                Form1.P_e.Text = Wert
                        End Select
                End Select

            End If
        Next


    End Sub
End Module
