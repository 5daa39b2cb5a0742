' Stand-in for the VB6 compatibility library, which can't be had here: only the four twip
' conversions that frmMain calls, using the screen's real twips per pixel (1440 twips an inch).
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Module Twips

        Private Function TwipsPerPixel(ByVal horizontal As Boolean) As Double
            Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromHwnd(IntPtr.Zero)
                Return 1440 / If(horizontal, g.DpiX, g.DpiY)
            End Using
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * TwipsPerPixel(True)
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Return Y * TwipsPerPixel(False)
        End Function

        Public Function TwipsToPixelsX(ByVal X As Double) As Double
            Return X / TwipsPerPixel(True)
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Return Y / TwipsPerPixel(False)
        End Function
    End Module
End Namespace
