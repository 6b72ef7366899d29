' Stand-in for the third-party EConTech.Windows.MACUI.MACTrackBar control: a horizontal track bar
' drawn with the colours and sizes the designer sets. It takes a Transparent BackColor. Dragging or
' clicking moves the tracker and raises Scroll; every change of Value raises ValueChanged.

Namespace EConTech.Windows.MACUI

    Public Class MACTrackBar
        Inherits Control

        Public Event ValueChanged As EventHandler
        Public Event Scroll As EventHandler

        Private ValueValue As Integer
        Private MinimumValue As Integer
        Private MaximumValue As Integer = 10

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property BorderColor() As Color = Color.Black
        Public Property TrackerColor() As Color = Color.Gray
        Public Property TrackerSize() As Size = New Size(10, 16)
        Public Property TrackLineColor() As Color = Color.DimGray
        Public Property TrackLineHeight() As Integer = 3
        Public Property IndentHeight() As Integer
        Public Property IndentWidth() As Integer
        Public Property LargeChange() As Integer = 1
        Public Property TickStyle() As TickStyle
        Public Property TextTickStyle() As TickStyle
        Public Property TickColor() As Color
        Public Property TickHeight() As Integer

        Public Property Minimum() As Integer
            Get
                Return MinimumValue
            End Get
            Set(ByVal value As Integer)
                MinimumValue = value
                Me.Value = ValueValue
            End Set
        End Property

        Public Property Maximum() As Integer
            Get
                Return MaximumValue
            End Get
            Set(ByVal value As Integer)
                MaximumValue = value
                Me.Value = ValueValue
            End Set
        End Property

        Public Property Value() As Integer
            Get
                Return ValueValue
            End Get
            Set(ByVal value As Integer)
                value = Math.Max(MinimumValue, Math.Min(MaximumValue, value))
                If value <> ValueValue Then
                    ValueValue = value
                    Invalidate()
                    RaiseEvent ValueChanged(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        Private ReadOnly Property TrackWidth() As Integer
            Get
                Return Math.Max(1, Width - 2 * IndentWidth - TrackerSize.Width)
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim Left As Integer = IndentWidth + TrackerSize.Width \ 2
            Using LineBrush As New SolidBrush(TrackLineColor)
                e.Graphics.FillRectangle(LineBrush, Left, (Height - TrackLineHeight) \ 2, TrackWidth, TrackLineHeight)
            End Using
            Dim Span As Integer = Math.Max(1, MaximumValue - MinimumValue)
            Dim Tracker As New Rectangle(IndentWidth + CInt(CLng(TrackWidth) * (ValueValue - MinimumValue) \ Span), (Height - TrackerSize.Height) \ 2, TrackerSize.Width - 1, TrackerSize.Height - 1)
            Using TrackerBrush As New SolidBrush(If(Enabled, TrackerColor, SystemColors.GrayText))
                e.Graphics.FillRectangle(TrackerBrush, Tracker)
            End Using
            Using BorderPen As New Pen(BorderColor)
                e.Graphics.DrawRectangle(BorderPen, Tracker)
            End Using
        End Sub

        Private Sub MoveTo(ByVal X As Integer)
            Dim Span As Integer = MaximumValue - MinimumValue
            Value = MinimumValue + CInt(Math.Round(CDbl(X - IndentWidth - TrackerSize.Width \ 2) * Span / TrackWidth))
            RaiseEvent Scroll(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Left Then MoveTo(e.X)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If e.Button = MouseButtons.Left Then MoveTo(e.X)
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            Value += Math.Sign(e.Delta) * LargeChange
            RaiseEvent Scroll(Me, EventArgs.Empty)
        End Sub

    End Class

End Namespace
