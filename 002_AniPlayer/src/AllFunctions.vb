' Turns the media player control's current URL into a readable title, formats file sizes and
' locations for an info dialog, and trims leading zeros from time strings. The window helpers act
' only on the form and player control passed to them. They dim the screen behind the player, fit
' the window to the video frame, save the media, seek to a typed time and open addresses.
' ConvertHTML reads MainForm.WMP directly, so its result follows whatever that form's player holds
' when it is called.
Imports System.IO

Public Module AllFunctions

#Region "Convert HTML Functions"

    ''' <summary>
    ''' The result is built from MainForm.WMP.URL: the file name without its extension, percent
    ''' codes decoded in the order listed, underscores made spaces, and, for a local file, dots made
    ''' spaces. "C:\Videos\My_Clip%20one.final.mp4" gives "My_Clip%20one.final", then "My_Clip
    ''' one.final", "My Clip one.final" and "My Clip one final".
    ''' </summary>
    Public Function ConvertHTML(ByVal strNewString As String) As String
        strNewString = Path.GetFileNameWithoutExtension(MainForm.WMP.URL)
        strNewString = strNewString.Replace("%20", " ")
        strNewString = strNewString.Replace("%21", "!") '!
        strNewString = strNewString.Replace("%23", "#") '#
        strNewString = strNewString.Replace("%24", "$") '$
        strNewString = strNewString.Replace("%25", "%") '%
        strNewString = strNewString.Replace("%26", "&") '&
        strNewString = strNewString.Replace("%27", "'")
        strNewString = strNewString.Replace("%28", "(")
        strNewString = strNewString.Replace("%29", ")")
        strNewString = strNewString.Replace("%2A", "*")
        strNewString = strNewString.Replace("%2B", "+") '+
        strNewString = strNewString.Replace("%2C", ",")
        strNewString = strNewString.Replace("%2E", ".")
        strNewString = strNewString.Replace("%2F", "/")
        strNewString = strNewString.Replace("%3A", ":")
        strNewString = strNewString.Replace("%3B", ";")
        strNewString = strNewString.Replace("%3C", "<")
        strNewString = strNewString.Replace("%3D", "=")
        strNewString = strNewString.Replace("%3E", ">")
        strNewString = strNewString.Replace("%3F", "?")
        strNewString = strNewString.Replace("%40", "@")
        strNewString = strNewString.Replace("%5B", "[")
        strNewString = strNewString.Replace("%5C", "\")
        strNewString = strNewString.Replace("%5D", "]")
        strNewString = strNewString.Replace("%5E", "^")
        strNewString = strNewString.Replace("%5F", "_")
        strNewString = strNewString.Replace("%60", "`")
        strNewString = strNewString.Replace("%7B", "{")
        strNewString = strNewString.Replace("%7C", "|")
        strNewString = strNewString.Replace("%7D", "}")
        strNewString = strNewString.Replace("%7E", "~")
        ' This runs after the decoding, so a "%5F" in the name also ends up as a space.
        strNewString = strNewString.Replace("_", " ")
        ' Only a URL naming an existing file gets its dots replaced; web addresses keep them.
        If IO.File.Exists(MainForm.WMP.URL) Then
            strNewString = strNewString.Replace(".", " ")
        End If

        ' Trailing spaces are removed one at a time; an empty string ends the loop at once.
        Do Until Not strNewString.EndsWith(" ")
            strNewString = strNewString.Remove(strNewString.Length - 1, 1)
        Loop

        Return strNewString
    End Function


#End Region

#Region "Info Dialog Functions"

    ''' <summary>
    ''' The unit is picked by thresholds in powers of 1024, and the value is rounded to RoundTo
    ''' decimals, so 1536 bytes with RoundTo 1 gives "1.5 kB". Sizes of 1024 TB or more give
    ''' "Error". Any exception, such as one for a missing file, is returned as its text.
    ''' </summary>
    Public Function GetFileSize(ByVal FilePath As String, ByVal RoundTo As Integer) As String
        Try
            Dim FileInfoData As FileInfo = My.Computer.FileSystem.GetFileInfo(FilePath)
            If FileInfoData.Length < 1024 Then
                Return (FileInfoData.Length & " B")
            ElseIf FileInfoData.Length >= 1024 And FileInfoData.Length < 1048576 Then
                Dim FileSizeKB As Decimal
                FileSizeKB = Math.Round(FileInfoData.Length / 1024, RoundTo)
                Return (FileSizeKB & " kB")
            ElseIf FileInfoData.Length >= 1048576 And FileInfoData.Length < 1073741824 Then
                Dim FileSizeMB As Decimal
                FileSizeMB = Math.Round(FileInfoData.Length / 1048576, RoundTo)
                Return (FileSizeMB & " MB")
            ElseIf FileInfoData.Length >= 1073741824 And FileInfoData.Length < 1099511627776 Then
                Dim FileSizeGB As Decimal
                FileSizeGB = Math.Round(FileInfoData.Length / 1073741824, RoundTo)
                Return (FileSizeGB & " GB")
            ElseIf FileInfoData.Length >= 1099511627776 And FileInfoData.Length < 1125899906842624 Then
                Dim FileSizeTB As Decimal
                FileSizeTB = Math.Round(FileInfoData.Length / 1099511627776, RoundTo)
                Return (FileSizeTB & " TB")
            Else
                Return ("Error")
            End If
        Catch ex As Exception
            Return (ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' An existing file is local unless its path contains a double backslash, as a network share
    ''' path does. A path that is not a file but holds "://" counts as Internet.
    ''' </summary>
    Public Function GetFileLocation(ByVal FilePath As String) As String
        Dim ResultString As String
        If File.Exists(FilePath) Then
            If FilePath.Contains("\\") Then
                ResultString = "On Network Computer"
            Else
                ResultString = "In This Computer"
            End If
        ElseIf FilePath.Contains("://") Then
            ResultString = "Internet"
        Else
            ResultString = "Location Unknown"
        End If
        Return ResultString
    End Function

    ''' <summary>The program's name, version and copyright, for its About message.</summary>
    Public Function AboutText() As String
        Return My.Application.Info.Title & " " & My.Application.Info.Version.ToString() & vbCrLf & My.Application.Info.Copyright
    End Function


#End Region

#Region "Window Functions"

    ''' <summary>
    ''' Covers the screen behind Player with a black, nearly opaque borderless window; disposing of
    ''' the window it returns takes it away again. The window is disabled, so that it never takes
    ''' the keyboard from the player, and a click on it brings the player in front again.
    ''' </summary>
    Public Function DimLights(ByVal Player As Form) As Form
        ' The bounds are those of the screen showing Player, so with several monitors only that
        ' one is dimmed.
        Dim Dimmer As New Form With {.BackColor = Color.Black, .FormBorderStyle = FormBorderStyle.None, .Opacity = 0.9, .ShowInTaskbar = False, .Enabled = False, .StartPosition = FormStartPosition.Manual, .Bounds = Screen.FromControl(Player).Bounds}
        AddHandler Dimmer.MouseDown, Sub() Player.Activate()
        Dimmer.Show()
        ' Showing the dimmer activates it, so the focus is handed back to the player straight
        ' away.
        Player.Activate()
        Return Dimmer
    End Function

    ''' <summary>Resizes Window so that Player's area has the video's frame size; media with no frame changes nothing.</summary>
    Public Sub FitToVideo(ByVal Window As Form, ByVal Player As AxWMPLib.AxWindowsMediaPlayer)
        Dim Frame As New Size(Player.currentMedia.imageSourceWidth, Player.currentMedia.imageSourceHeight)
        ' The window changes by the difference between the frame and the control, so a 640x360
        ' player showing a 1280x720 video makes the window 640x360 larger.
        If Frame.Width > 0 AndAlso Frame.Height > 0 Then Window.Size += Frame - Player.Size
    End Sub

    ''' <summary>Copies Player's media to Target; the media itself as Target is left as it is (copying a file onto itself empties it).</summary>
    Public Sub SaveMedia(ByVal Player As AxWMPLib.AxWindowsMediaPlayer, ByVal Target As String)
        ' Full paths are compared so that relative and absolute spellings of one file count as the
        ' same; an existing Target is overwritten.
        If Path.GetFullPath(Target) <> Path.GetFullPath(Player.URL) Then My.Computer.FileSystem.CopyFile(Player.URL, Target, True)
    End Sub

    ''' <summary>Seeks Player to a time given as h:mm:ss; a time past the end, or not a time, changes nothing.</summary>
    Public Sub JumpTo(ByVal Player As AxWMPLib.AxWindowsMediaPlayer, ByVal Answer As String)
        Dim Time As TimeSpan
        ' "1:05:30" seeks to 3930 seconds, while "65:30", having no hours part, fails the format.
        ' The duration check compares seconds with seconds.
        If TimeSpan.TryParseExact(Answer, "h\:mm\:ss", Nothing, Time) AndAlso Time.TotalSeconds <= Player.currentMedia.duration Then
            Player.Ctlcontrols.currentPosition = Time.TotalSeconds
        End If
    End Sub

    ''' <summary>Opens Address in the web browser; Mono's shell opens no addresses on Unix, where xdg-open does it.</summary>
    Public Sub OpenInBrowser(ByVal Address As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", Address)
        Else
            Process.Start(Address)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' A string starting "00" loses only its first character, so "00:05:30" becomes "0:05:30".
    ''' Otherwise, leading zeros and then leading colons are removed, so "01:23" becomes "1:23" and
    ''' "0:45" becomes "45".
    ''' </summary>
    Public Function RemoveZero(ByVal StringToUse As String) As String
        If Not StringToUse.StartsWith("00") Then
            Do While StringToUse.StartsWith("0")
                StringToUse = StringToUse.Remove(0, 1)
            Loop
            Do While StringToUse.StartsWith(":")
                StringToUse = StringToUse.Remove(0, 1)
            Loop
        ElseIf StringToUse.StartsWith("00") Then
            StringToUse = StringToUse.Remove(0, 1)
        End If
        Return StringToUse
    End Function

End Module
