Module Drehzahl
    Public Sub Drehzahl_waehlen()
        ' Any other index, such as -1 with nothing selected, leaves both controls unchanged.
        Select Case Form1.ComboBox6.SelectedIndex
            Case 0
                Form1.Label5.Visible = True
                Form1.Label5.Text = "48"
                Form1.Drehzahl.Visible = False
            Case 1
                Form1.Label5.Visible = True
                Form1.Label5.Text = "24"
                Form1.Drehzahl.Visible = False
            Case 2 'numerische Eingabe
                Form1.Label5.Visible = False
                ' Emptied so that the guards, which pass while either field holds a speed, do not
                ' pass on the hidden motor speed while Drehzahl is still empty.
                Form1.Label5.Text = ""
                ' Cleared so a speed typed earlier does not carry over.
                Form1.Drehzahl.Text = ""
                Form1.Drehzahl.Visible = True
        End Select
    End Sub
End Module
