Module Fkt_Screenshot

    Public Function Screenshot(ByVal Ctrl As Control) As System.Drawing.Bitmap
        Dim cw As Integer = Ctrl.Width
        Dim ch As Integer = Ctrl.Height

        ' The caller owns the bitmap; a zero width or height makes this throw.
        Screenshot = New Drawing.Bitmap(cw, ch)
        Ctrl.DrawToBitmap(Screenshot, System.Drawing.Rectangle.FromLTRB(0, 0, cw, ch))
    End Function
End Module
