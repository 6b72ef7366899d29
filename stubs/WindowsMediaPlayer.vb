' Stand-in for Windows Media Player's ActiveX control (AxWMPLib and WMPLib), a renderer that is not
' to be had here. It renders nothing, but keeps real state from its input: setting URL reads a local
' RIFF file's header (WAVE: duration; AVI: duration and frame size; LIST INFO: Title and Artist),
' and while it plays a timer moves currentPosition on with real time. It paints the current name and
' state on itself.

Namespace WMPLib

    ''' <summary>The play states, with the numbers of the WMPLib documentation.</summary>
    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
        wmppsScanForward = 4
        wmppsScanReverse = 5
        ''' <summary>
        ''' The real enumeration also has wmppsBuffering (6), wmppsWaiting (7), wmppsTransitioning
        ''' (9), wmppsReconnecting (11) and wmppsLast (12). This stub leaves them out and never
        ''' passes through them: it goes straight from Ready to Playing.
        ''' </summary>
        wmppsMediaEnded = 8
        wmppsReady = 10
    End Enum

    Public Class IWMPMedia
        Private ReadOnly Info As New Dictionary(Of String, String)

        Public Property name() As String
        Public Property duration() As Double
        Public Property imageSourceWidth() As Integer
        Public Property imageSourceHeight() As Integer

        Friend Sub New(ByVal URL As String)
            name = Path.GetFileNameWithoutExtension(URL)
            If File.Exists(URL) Then
                Using Reader As New BinaryReader(File.OpenRead(URL))
                    Try
                        If ReadId(Reader) = "RIFF" Then
                            Dim RiffEnd As Long = Reader.ReadUInt32() + 8L
                            Dim RiffType As String = ReadId(Reader)
                            If RiffType = "WAVE" OrElse RiffType = "AVI " Then ReadChunks(Reader, Math.Min(RiffEnd, Reader.BaseStream.Length))
                        End If
                    Catch ex As EndOfStreamException
                        ' A cut-off header keeps what was read before the end.
                    End Try
                End Using
            End If
        End Sub

        Private Shared Function ReadId(ByVal Reader As BinaryReader) As String
            Return System.Text.Encoding.ASCII.GetString(Reader.ReadBytes(4))
        End Function

        Private ByteRate As Integer

        Private Sub ReadChunks(ByVal Reader As BinaryReader, ByVal ChunksEnd As Long)
            Do While Reader.BaseStream.Position + 8 <= ChunksEnd
                Dim Id As String = ReadId(Reader)
                Dim Size As Long = Reader.ReadUInt32()
                Dim Start As Long = Reader.BaseStream.Position
                Select Case Id
                    Case "LIST"
                        Dim ListType As String = ReadId(Reader)
                        If ListType = "hdrl" OrElse ListType = "INFO" Then ReadChunks(Reader, Math.Min(Start + Size, ChunksEnd))
                    Case "fmt "
                        Reader.ReadBytes(8)
                        ByteRate = Reader.ReadInt32()
                    Case "data"
                        If ByteRate > 0 Then duration = Size / ByteRate
                    Case "avih"
                        Dim MicroSecondsPerFrame As Integer = Reader.ReadInt32()
                        Reader.ReadBytes(12)
                        duration = Reader.ReadInt32() * CDbl(MicroSecondsPerFrame) / 1000000
                        Reader.ReadBytes(12)
                        imageSourceWidth = Reader.ReadInt32()
                        imageSourceHeight = Reader.ReadInt32()
                    Case "INAM", "IART"
                        Info(Id) = System.Text.Encoding.UTF8.GetString(Reader.ReadBytes(CInt(Size))).TrimEnd(ChrW(0))
                End Select
                Reader.BaseStream.Position = Start + Size + (Size And 1)
            Loop
        End Sub

        ''' <summary>"Title" (INAM) and "Artist" (IART); an attribute the file lacks gives "".</summary>
        Public Function getItemInfo(ByVal bstrItemName As String) As String
            Dim Value As String = ""
            Select Case bstrItemName
                Case "Title" : Info.TryGetValue("INAM", Value)
                Case "Artist" : Info.TryGetValue("IART", Value)
            End Select
            Return If(Value, "")
        End Function
    End Class

    Public Class IWMPSettings
        Private ReadOnly Modes As New Dictionary(Of String, Boolean)(StringComparer.OrdinalIgnoreCase)
        Private VolumeValue As Integer = 50

        Public Property autoStart() As Boolean = True

        Public Property volume() As Integer
            Get
                Return VolumeValue
            End Get
            Set(ByVal value As Integer)
                VolumeValue = Math.Max(0, Math.Min(100, value))
            End Set
        End Property

        Public Sub setMode(ByVal bstrMode As String, ByVal varfMode As Boolean)
            Modes(bstrMode) = varfMode
        End Sub

        Public Function getMode(ByVal bstrMode As String) As Boolean
            Return Modes.ContainsKey(bstrMode) AndAlso Modes(bstrMode)
        End Function
    End Class

    Public Class IWMPControls
        Private ReadOnly Player As AxWMPLib.AxWindowsMediaPlayer
        Private PositionValue As Double

        Friend Sub New(ByVal Player As AxWMPLib.AxWindowsMediaPlayer)
            Me.Player = Player
        End Sub

        ''' <summary>Seconds from the start, kept between 0 and the media's duration.</summary>
        Public Property currentPosition() As Double
            Get
                Return PositionValue
            End Get
            Set(ByVal value As Double)
                If Player.currentMedia IsNot Nothing AndAlso Player.currentMedia.duration > 0 Then value = Math.Min(value, Player.currentMedia.duration)
                PositionValue = Math.Max(0, value)
                Player.Invalidate()
            End Set
        End Property

        Public Sub play()
            Player.ChangeState(WMPLib.WMPPlayState.wmppsPlaying)
        End Sub

        Public Sub pause()
            Player.ChangeState(WMPLib.WMPPlayState.wmppsPaused)
        End Sub

        Public Sub [stop]()
            PositionValue = 0
            Player.ChangeState(WMPLib.WMPPlayState.wmppsStopped)
        End Sub

        Public Sub fastForward()
            Player.ChangeState(WMPLib.WMPPlayState.wmppsScanForward)
        End Sub

        Public Sub fastReverse()
            Player.ChangeState(WMPLib.WMPPlayState.wmppsScanReverse)
        End Sub
    End Class

End Namespace

Namespace AxWMPLib

    Public Class _WMPOCXEvents_PlayStateChangeEvent
        Public newState As Integer

        Public Sub New(ByVal newState As Integer)
            Me.newState = newState
        End Sub
    End Class

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Event PlayStateChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_PlayStateChangeEvent)

        Private WithEvents Clock As New Timer With {.Interval = 100}
        Private LastTick As Date
        Private URLValue As String = ""
        Private PlayStateValue As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsUndefined

        Public ReadOnly Property Ctlcontrols() As WMPLib.IWMPControls
        Public ReadOnly Property settings() As New WMPLib.IWMPSettings
        Public ReadOnly Property currentMedia() As WMPLib.IWMPMedia
        ''' <summary>
        ''' This stub only stores the value and never reads it. The real AxHost applies this saved
        ''' state to the control when the control is created.
        ''' </summary>
        Public Property OcxState() As AxHost.State

        Public Sub New()
            Ctlcontrols = New WMPLib.IWMPControls(Me)
            BackColor = Color.Black
            ForeColor = Color.White
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        ''' <summary>Setting it loads the media at that address and, with settings.autoStart, plays it.</summary>
        Public Property URL() As String
            Get
                Return URLValue
            End Get
            Set(ByVal value As String)
                URLValue = value
                _currentMedia = New WMPLib.IWMPMedia(value)
                Ctlcontrols.currentPosition = 0
                ChangeState(WMPLib.WMPPlayState.wmppsReady)
                If settings.autoStart Then Ctlcontrols.play()
            End Set
        End Property

        Public Property stretchToFit() As Boolean
        Public Property uiMode() As String = "full"

        Private FullScreenValue As Boolean
        Private SavedBounds As Rectangle
        Private SavedBorder As FormBorderStyle
        Private SavedState As FormWindowState
        Private SavedDock As DockStyle
        Private SavedIndex As Integer

        ''' <summary>The stand-in fills the screen by making its window borderless and as large as the screen, and covering all of it.</summary>
        Public Property fullScreen() As Boolean
            Get
                Return FullScreenValue
            End Get
            Set(ByVal value As Boolean)
                Dim Window As Form = FindForm()
                If value = FullScreenValue OrElse Window Is Nothing Then Return
                FullScreenValue = value
                If value Then
                    SavedBounds = Window.Bounds
                    SavedBorder = Window.FormBorderStyle
                    SavedState = Window.WindowState
                    SavedDock = Dock
                    SavedIndex = Parent.Controls.GetChildIndex(Me)
                    Window.WindowState = FormWindowState.Normal
                    Window.FormBorderStyle = FormBorderStyle.None
                    Window.Bounds = Screen.FromControl(Window).Bounds
                    Dock = DockStyle.None
                    ' Other bounds first: on a second entry Mono keeps the old real size for the same bounds.
                    Bounds = Rectangle.Empty
                    Bounds = Parent.ClientRectangle
                    BringToFront()
                Else
                    Window.FormBorderStyle = SavedBorder
                    Window.Bounds = SavedBounds
                    Window.WindowState = SavedState
                    Dock = SavedDock
                    Parent.Controls.SetChildIndex(Me, SavedIndex)
                End If
            End Set
        End Property

        Public ReadOnly Property playState() As WMPLib.WMPPlayState
            Get
                Return PlayStateValue
            End Get
        End Property

        Friend Sub ChangeState(ByVal NewState As WMPLib.WMPPlayState)
            If currentMedia Is Nothing OrElse NewState = PlayStateValue Then Return
            If NewState = WMPLib.WMPPlayState.wmppsPaused AndAlso Not Clock.Enabled Then Return
            PlayStateValue = NewState
            LastTick = Date.Now
            Clock.Enabled = NewState = WMPLib.WMPPlayState.wmppsPlaying OrElse NewState = WMPLib.WMPPlayState.wmppsScanForward OrElse NewState = WMPLib.WMPPlayState.wmppsScanReverse
            Invalidate()
            RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent(NewState))
        End Sub

        Private Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
            Dim Rate As Double = 1
            If PlayStateValue = WMPLib.WMPPlayState.wmppsScanForward Then Rate = 5
            If PlayStateValue = WMPLib.WMPPlayState.wmppsScanReverse Then Rate = -5
            Ctlcontrols.currentPosition += Rate * (Date.Now - LastTick).TotalSeconds
            LastTick = Date.Now
            If currentMedia.duration > 0 AndAlso Ctlcontrols.currentPosition >= currentMedia.duration Then
                If settings.getMode("loop") Then
                    Ctlcontrols.currentPosition = 0
                Else
                    ChangeState(WMPLib.WMPPlayState.wmppsMediaEnded)
                    ' A handler of MediaEnded may have loaded other media already.
                    If PlayStateValue = WMPLib.WMPPlayState.wmppsMediaEnded Then Ctlcontrols.stop()
                End If
            ElseIf Rate < 0 AndAlso Ctlcontrols.currentPosition = 0 Then
                Ctlcontrols.play()
            End If
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If currentMedia Is Nothing Then Return
            Dim Text As String = currentMedia.name & vbCrLf & PlayStateValue.ToString().Substring(5) & " " & TimeSpan.FromSeconds(Math.Floor(Ctlcontrols.currentPosition)).ToString()
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
