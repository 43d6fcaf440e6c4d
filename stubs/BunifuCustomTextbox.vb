' Stand-in for WindowsFormsControlLibrary1.BunifuCustomTextbox of the Bunifu UI library, which no registry
' serves: a text box framed in its border colour.
Namespace WindowsFormsControlLibrary1
    Public Class BunifuCustomTextbox
        Inherits TextBox

        Private _borderColor As Color = Color.SeaGreen

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
        End Sub

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            If m.Msg = &HF AndAlso IsHandleCreated Then
                Using g As Graphics = CreateGraphics(), pen As New Pen(_borderColor)
                    g.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
                End Using
            End If
        End Sub
    End Class
End Namespace
