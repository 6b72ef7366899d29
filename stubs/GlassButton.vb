' Stand-in for the third-party Glass.GlassButton control: a flat button that keeps the colours the
' designer sets; the outer border and the glow (mouse over) colours are drawn by the flat style.

Namespace Glass

    Public Class GlassButton
        Inherits Button

        Public Sub New()
            FlatStyle = FlatStyle.Flat
            BackColor = Color.Black
            ForeColor = Color.White
        End Sub

        Public Property GlowColor() As Color
            Get
                Return FlatAppearance.MouseOverBackColor
            End Get
            Set(ByVal value As Color)
                FlatAppearance.MouseOverBackColor = value
            End Set
        End Property

        Public Property OuterBorderColor() As Color
            Get
                Return FlatAppearance.BorderColor
            End Get
            Set(ByVal value As Color)
                FlatAppearance.BorderColor = value
            End Set
        End Property

        Public Property InnerBorderColor() As Color

        Public Property ShineColor() As Color

    End Class

End Namespace
