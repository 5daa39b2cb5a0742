' Stand-in for the VB6 compatibility library, which can't be had here: only the four twip
' conversions that frmMain calls, using the screen's real twips per pixel (1440 twips an inch).
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Module Twips

        Private ReadOnly Dpi As System.Drawing.SizeF = ScreenDpi()

        Private Function ScreenDpi() As System.Drawing.SizeF
            Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromHwnd(IntPtr.Zero)
                Return New System.Drawing.SizeF(g.DpiX, g.DpiY)
            End Using
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * 1440 / Dpi.Width
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Return Y * 1440 / Dpi.Height
        End Function

        Public Function TwipsToPixelsX(ByVal X As Double) As Double
            Return X * Dpi.Width / 1440
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Return Y * Dpi.Height / 1440
        End Function
    End Module
End Namespace
