''' <summary>
''' The program's window, small RIFF media files that the tests write, and calls into what a click, a
''' key or a tick runs. Both test projects compile this file, each against its own program.
''' </summary>
Public Module TestMedia

    ''' <summary>A new MainForm as the program shows it, in place of the last one.</summary>
    Public Function NewMainForm() As AniPlayer.MainForm
        Global.AniPlayer.My.MyProject.Forms.MainForm = Nothing
        Global.AniPlayer.My.MyProject.Forms.MainForm.Show()
        Return Global.AniPlayer.My.MyProject.Forms.MainForm
    End Function

    Public ReadOnly Property Gears() As AniPlayer.Gears
        Get
            Return Global.AniPlayer.My.MyProject.Forms.Gears
        End Get
    End Property

    Public Function NewFolder() As String
        Dim Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Folder)
        Return Folder
    End Function

    Private Function Chunk(ByVal Id As String, ByVal Data As IEnumerable(Of Byte)) As Byte()
        Dim Result As New List(Of Byte)(Encoding.ASCII.GetBytes(Id))
        Result.AddRange(BitConverter.GetBytes(Data.Count()))
        Result.AddRange(Data)
        If Data.Count() Mod 2 = 1 Then Result.Add(0)
        Return Result.ToArray()
    End Function

    Private Function Riff(ByVal FilePath As String, ByVal Type As String, ByVal ParamArray Chunks As Byte()()) As String
        File.WriteAllBytes(FilePath, Chunk("RIFF", Encoding.ASCII.GetBytes(Type).Concat(Chunks.SelectMany(Function(C) C))))
        Return FilePath
    End Function

    Private Function Info(ByVal Title As String, ByVal Artist As String) As Byte()
        Return Chunk("LIST", Encoding.ASCII.GetBytes("INFO").Concat(Chunk("INAM", Encoding.UTF8.GetBytes(Title & vbNullChar))).Concat(Chunk("IART", Encoding.UTF8.GetBytes(Artist & vbNullChar))))
    End Function

    Private Function Numbers(ByVal ParamArray Values As Integer()) As Byte()
        Return Values.SelectMany(Function(V) BitConverter.GetBytes(V)).ToArray()
    End Function

    ''' <summary>A silent WAVE file of 8000 bytes a second.</summary>
    Public Function WriteWav(ByVal FilePath As String, ByVal Seconds As Integer, Optional ByVal Title As String = "Title", Optional ByVal Artist As String = "Artist") As String
        Dim Format As Byte() = BitConverter.GetBytes(CShort(1)).Concat(BitConverter.GetBytes(CShort(1))).Concat(Numbers(8000, 8000)).Concat(BitConverter.GetBytes(CShort(1))).Concat(BitConverter.GetBytes(CShort(8))).ToArray()
        Return Riff(FilePath, "WAVE", Chunk("fmt ", Format), Info(Title, Artist), Chunk("data", New Byte(8000 * Seconds - 1) {}))
    End Function

    ''' <summary>An AVI header: Frames of MicroSecondsPerFrame each, Width x Height.</summary>
    Public Function WriteAvi(ByVal FilePath As String, ByVal Frames As Integer, ByVal MicroSecondsPerFrame As Integer, ByVal Width As Integer, ByVal Height As Integer) As String
        Dim Header As Byte() = Chunk("avih", Numbers(MicroSecondsPerFrame, 0, 0, 0, Frames, 0, 1, 0, Width, Height, 0, 0, 0, 0))
        Return Riff(FilePath, "AVI ", Chunk("LIST", Encoding.ASCII.GetBytes("hdrl").Concat(Header)), Info("Movie Title", "Movie Artist"))
    End Function

    ''' <summary>Calls a protected member such as OnClick, OnTick or ProcessCmdKey.</summary>
    Public Function Raise(ByVal Target As Object, ByVal Method As String, ByVal ParamArray Args As Object()) As Object
        Return Target.GetType().GetMethod(Method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(Target, Args)
    End Function

    Public Function PressKey(ByVal Form As Form, ByVal Key As Keys) As Boolean
        Return Raise(Form, "ProcessCmdKey", New Message(), Key)
    End Function

    ''' <summary>The processes that Click starts whose command line names Program.</summary>
    Public Function ProcessesStartedBy(ByVal Click As Action, ByVal Program As String) As List(Of Process)
        Dim Before As Integer() = Process.GetProcesses().Select(Function(P) P.Id).ToArray()
        Click()
        Wait(1000)
        Return Process.GetProcesses().Where(Function(P) Not Before.Contains(P.Id) AndAlso File.Exists("/proc/" & P.Id & "/cmdline") AndAlso File.ReadAllText("/proc/" & P.Id & "/cmdline").Contains(Program)).ToList()
    End Function

    ''' <summary>What Click hands to the web browser: a stand-in xdg-open, first on the PATH, writes it down.</summary>
    Public Function OpenedInBrowser(ByVal Click As Action) As String
        Dim Folder As String = NewFolder()
        Dim Opened As String = Path.Combine(Folder, "opened")
        File.WriteAllText(Path.Combine(Folder, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$@"" > " & Opened & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(Folder, "xdg-open")).WaitForExit()
        Dim SavedPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", Folder & ":" & SavedPath)
        Try
            Click()
            Wait(1000)
        Finally
            Environment.SetEnvironmentVariable("PATH", SavedPath)
        End Try
        Return File.ReadAllText(Opened).Trim()
    End Function

    ''' <summary>Closes Box's drop-down for Reason with the keyboard in Box, as Mono does on Enter (ItemClicked) or a click elsewhere (AppClicked).</summary>
    Public Sub CloseDropDownOf(ByVal Box As ToolStripTextBox, ByVal Reason As ToolStripDropDownCloseReason)
        Dim Owner As ToolStripDropDownItem = Box.OwnerItem
        Owner.ShowDropDown()
        Wait(100)
        Box.Focus()
        Owner.DropDown.Close(Reason)
    End Sub

    ''' <summary>The colour that the screen shows at Point.</summary>
    Public Function ScreenColor(ByVal Point As Point) As Color
        Using Shot As New Bitmap(1, 1), Canvas As Graphics = Graphics.FromImage(Shot)
            Canvas.CopyFromScreen(Point, Point.Empty, New Size(1, 1))
            Return Shot.GetPixel(0, 0)
        End Using
    End Function

    ''' <summary>Lets the window's timers tick for a while.</summary>
    Public Sub Wait(ByVal Milliseconds As Integer)
        Dim Until As Date = Date.Now.AddMilliseconds(Milliseconds)
        Do While Date.Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

End Module
