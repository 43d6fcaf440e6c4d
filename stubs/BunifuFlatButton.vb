' Stand-in for Bunifu.Framework.UI.BunifuFlatButton of the Bunifu UI library, which no registry serves:
' a flat button that paints its colours, icons and text, changes colour under the mouse and raises Click.
Imports System.Drawing.Drawing2D

Namespace Bunifu.Framework.UI
    Public Class BunifuFlatButton
        Inherits Control

        Private _hover As Boolean
        Private _selected As Boolean

        Public Property Activecolor As Color = Color.SeaGreen
        Public Property Normalcolor As Color = Color.SeaGreen
        Public Property OnHovercolor As Color = Color.SeaGreen
        Public Property Textcolor As Color = Color.White
        Public Property OnHoverTextColor As Color = Color.White
        Public Property Iconcolor As Color = Color.Transparent
        Public Property Iconimage As Image
        Public Property Iconimage_Selected As Image
        Public Property Iconimage_right As Image
        Public Property Iconimage_right_Selected As Image
        ''' <summary>Icon height as a percentage of the button's height.</summary>
        Public Property IconZoom As Double = 90
        Public Property BorderRadius As Integer
        ''' <summary>A tab stays selected after a click, and its sibling tabs are unselected.</summary>
        Public Property IsTab As Boolean
        Public Property TextFont As Font = New Font("Microsoft Sans Serif", 9.75!)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property ButtonText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
                Invalidate()
            End Set
        End Property

        Public Property selected As Boolean
            Get
                Return _selected
            End Get
            Set(value As Boolean)
                _selected = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            _hover = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            _hover = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            If IsTab AndAlso Parent IsNot Nothing Then
                For Each other As Control In Parent.Controls
                    If TypeOf other Is BunifuFlatButton AndAlso CType(other, BunifuFlatButton).IsTab Then CType(other, BunifuFlatButton).selected = False
                Next
                selected = True
            End If
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.Clear(If(Parent IsNot Nothing, Parent.BackColor, BackColor))
            Dim back As Color = If(_hover, OnHovercolor, If(_selected, Activecolor, Normalcolor))
            Using brush As New SolidBrush(back), path As GraphicsPath = Outline(New Rectangle(0, 0, Width - 1, Height - 1), BorderRadius)
                g.FillPath(brush, path)
            End Using
            Dim side As Integer = CInt(Height * IconZoom / 100)
            Dim top As Integer = (Height - side) \ 2
            DrawIcon(g, If(_selected AndAlso Iconimage_Selected IsNot Nothing, Iconimage_Selected, Iconimage), New Rectangle(top, top, side, side))
            DrawIcon(g, If(_selected AndAlso Iconimage_right_Selected IsNot Nothing, Iconimage_right_Selected, Iconimage_right), New Rectangle(Width - top - side, top, side, side))
            TextRenderer.DrawText(g, Text, TextFont, New Rectangle(top, 0, Width - 2 * top, Height), If(_hover, OnHoverTextColor, Textcolor),
                                  TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
        End Sub

        Private Sub DrawIcon(g As Graphics, icon As Image, box As Rectangle)
            If icon Is Nothing Then Exit Sub
            Using brush As New SolidBrush(Iconcolor)
                g.FillRectangle(brush, box)
            End Using
            g.DrawImage(icon, box)
        End Sub

        Private Shared Function Outline(r As Rectangle, radius As Integer) As GraphicsPath
            Dim path As New GraphicsPath()
            If radius <= 0 Then
                path.AddRectangle(r)
                Return path
            End If
            Dim d As Integer = Math.Min(radius * 2, Math.Min(r.Width, r.Height))
            path.AddArc(r.X, r.Y, d, d, 180, 90)
            path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
            path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
            path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
            path.CloseFigure()
            Return path
        End Function
    End Class
End Namespace
