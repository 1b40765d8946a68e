Module Fkt_Screenshot

    Public Function Screenshot(ByVal Ctrl As Control) As System.Drawing.Bitmap
        Dim cw As Integer = Ctrl.Width
        Dim ch As Integer = Ctrl.Height

        ' The caller owns the bitmap; a zero width or height makes this throw.
        Screenshot = New Drawing.Bitmap(cw, ch)
        ' Copied from the screen: Mono's DrawToBitmap leaves out the child controls.
        Using g As Graphics = Graphics.FromImage(Screenshot)
            g.CopyFromScreen(Ctrl.Parent.PointToScreen(Ctrl.Location), Point.Empty, Ctrl.Size)
        End Using
    End Function
End Module
