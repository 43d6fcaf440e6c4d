' Stand-in for Bunifu.Framework.UI.BunifuGradientPanel of the Bunifu UI library, which no registry serves:
' a panel that paints a gradient between the colours of its four corners.
Namespace Bunifu.Framework.UI
    Public Class BunifuGradientPanel
        Inherits Panel

        Public Property GradientTopLeft As Color = Color.White
        Public Property GradientTopRight As Color = Color.White
        Public Property GradientBottomLeft As Color = Color.White
        Public Property GradientBottomRight As Color = Color.White
        ''' <summary>Cells per side of the gradient, which is drawn stretched over the panel.</summary>
        Public Property Quality As Integer = 10

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            Dim n As Integer = Math.Max(2, Quality)
            Using bmp As New Bitmap(n, n)
                For x As Integer = 0 To n - 1
                    Dim top As Color = Blend(GradientTopLeft, GradientTopRight, x / (n - 1))
                    Dim bottom As Color = Blend(GradientBottomLeft, GradientBottomRight, x / (n - 1))
                    For y As Integer = 0 To n - 1
                        bmp.SetPixel(x, y, Blend(top, bottom, y / (n - 1)))
                    Next
                Next
                e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBilinear
                e.Graphics.DrawImage(bmp, New Rectangle(-1, -1, ClientSize.Width + 2, ClientSize.Height + 2))
            End Using
        End Sub

        Private Shared Function Blend(a As Color, b As Color, t As Double) As Color
            Return Color.FromArgb(CInt(a.R + (CInt(b.R) - a.R) * t), CInt(a.G + (CInt(b.G) - a.G) * t), CInt(a.B + (CInt(b.B) - a.B) * t))
        End Function
    End Class
End Namespace
