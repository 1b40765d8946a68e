''' <summary>
''' Keeps the total head Hges, its parts Hs and dHDL, and Y on Form1 consistent, using Y = 9.81·Hges
''' in either direction. Berechne_Hoehen then calls SL_DL, which fills an empty part as Hges minus
''' the other. All values pass through the boxes' Text via CDbl, so a non-numeric entry raises a
''' conversion error.
''' </summary>
Module Hoehen_berechnen
    Sub Berechne_Hoehen()

        Dim Y As Double
        Dim Hges As Double
        Dim Hs As Double
        Dim dhdL As Double

        ' A disabled Y box means Y is the output. An enabled one means the user typed Y, and Hges
        ' is derived from it.
        If Not Form1.Y.Enabled Then 'Y ist Wert zum Berechnen

            If Form1.Hges.Text = "" Then
                If Form1.Hs.Text = "" Then
                ElseIf Form1.dHDL.Text = "" Then
                Else

                    ' With Hs 3 and dHDL 7, Hges becomes 10, written unformatted. Y is not
                    ' computed on this call.
                    Hs = CDbl(Form1.Hs.Text)
                    dhdL = CDbl(Form1.dHDL.Text)
                    Hges = Hs + dhdL


                    Form1.Hges.Text = Hges

                End If
            Else
                Hges = CDbl(Form1.Hges.Text)
                ' Hges 10 gives Y 98.100 after formatting.
                Y = Hges * 9.81


                Form1.Y.Text = Format(Y, "0.000")

                ' Runs after Hges is final, so the missing part is taken from the new total.
                SL_DL()
            End If
        Else
            Y = CDbl(Form1.Y.Text)
            ' Y 98.1 gives Hges 10.000.
            Hges = Y / 9.81


            Form1.Hges.Text = Format(Hges, "0.000")

            SL_DL()

        End If

    End Sub


    ''' <summary>
    ''' Does nothing unless exactly one of Hs and dHDL is empty and Hges is filled.
    ''' </summary>
    Sub SL_DL()


        Dim Hges As Double
        Dim Hs As Double
        Dim dhdL As Double


        If Form1.Hs.Text = "" Then
            If Form1.Hges.Text = "" Then
            ElseIf Form1.dHDL.Text = "" Then
            Else
                dhdL = CDbl(Form1.dHDL.Text)
                Hges = CDbl(Form1.Hges.Text)
                ' Hges 10 and dHDL 7 give Hs 3, written without formatting.
                Hs = Hges - dhdL
                Form1.Hs.Text = Hs
            End If
        Else
            If Form1.dHDL.Text = "" Then
                If Form1.Hges.Text = "" Then

                Else
                    If Form1.Hs.Text = "" Then
                    Else
                        ' Reached only when dHDL is empty and Hges is filled. Hs is already filled
                        ' on this path.
                        Hs = CDbl(Form1.Hs.Text)
                        Hges = CDbl(Form1.Hges.Text)
                        dhdL = Hges - Hs
                        Form1.dHDL.Text = dhdL
                    End If
                End If
            Else
            End If

        End If

    End Sub
End Module
