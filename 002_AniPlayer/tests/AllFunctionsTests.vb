''' <summary>The rules of AllFunctions that the jobs rest on.</summary>
Public Class AllFunctionsTests

    ''' <summary>
    ''' xUnit creates a new instance for each test, so every test writes into its own fresh
    ''' temporary folder.
    ''' </summary>
    Private ReadOnly Folder As String = NewFolder()

    ''' <summary>
    ''' Writes a zero-filled file of exactly Bytes bytes, named by that count, because New
    ''' Byte(Bytes - 1) has Bytes elements.
    ''' </summary>
    Private Function SizedFile(ByVal Bytes As Integer) As String
        Dim FilePath As String = Path.Combine(Folder, Bytes & ".bin")
        File.WriteAllBytes(FilePath, New Byte(Bytes - 1) {})
        Return FilePath
    End Function

    <Fact>
    Public Sub ConvertHTMLDecodesTheNameAndTurnsDotsIntoSpacesOnlyForFiles()
        Dim Form As AniPlayer.MainForm = Global.AniPlayer.My.MyProject.Forms.MainForm
        ' ConvertHTML takes the name from the main form's player URL, not from its argument. Here
        ' %20, %2B and %5F decode to a space, a plus and an underscore, and the dot of an address
        ' stays.
        Form.WMP.URL = "http://localhost/My%20Show_Part.1%2B2%5F_.avi"
        Assert.Equal("My Show Part.1+2", AniPlayer.ConvertHTML(""))
        ' For a local file, the dot in My.Show becomes a space and %21 decodes to an exclamation
        ' mark.
        Form.WMP.URL = WriteWav(Path.Combine(Folder, "My.Show%21.wav"), 1)
        Assert.Equal("My Show!", AniPlayer.ConvertHTML(""))
    End Sub

    <Fact>
    Public Sub GetFileSizeStepsBy1024AndReturnsErrorsAsText()
        Assert.Equal("1023 B", AniPlayer.GetFileSize(SizedFile(1023), 1))
        ' 1536 / 1024 = 1.5. Joining the Decimal to text uses the current culture's separator, so
        ' the expected text follows the culture the test runs under.
        Assert.Equal(1.5D & " kB", AniPlayer.GetFileSize(SizedFile(1536), 1))
        Assert.Equal("2 MB", AniPlayer.GetFileSize(SizedFile(2 * 1048576), 2))
        Assert.Contains("FileNotFoundException", AniPlayer.GetFileSize(Path.Combine(Folder, "missing.bin"), 1))
        ' A precision of 16 must come back as text naming the exception, not be thrown.
        Assert.Contains("ArgumentOutOfRangeException", AniPlayer.GetFileSize(SizedFile(1536), 16))
    End Sub

    <Fact>
    Public Sub GetFileLocationTellsItsFourPlaces()
        Assert.Equal("In This Computer", AniPlayer.GetFileLocation(SizedFile(1)))
        ' Where a backslash is not a path separator, Path.Combine keeps the file inside Folder
        ' while its path still holds \\server.
        Assert.Equal("On Network Computer", AniPlayer.GetFileLocation(WriteWav(Path.Combine(Folder, "\\server\share.wav"), 1)))
        Assert.Equal("Internet", AniPlayer.GetFileLocation("http://localhost/a.avi"))
        Assert.Equal("Location Unknown", AniPlayer.GetFileLocation(Path.Combine(Folder, "missing.avi")))
    End Sub

    <Fact>
    Public Sub RemoveZeroDropsLeadingZerosAndKeepsOneOfTwo()
        Assert.Equal("0:05", AniPlayer.RemoveZero("00:05"))
        Assert.Equal("5:12", AniPlayer.RemoveZero("05:12"))
        ' A lone leading "0:" is dropped entirely, while "00:05" keeps one of its two zeros.
        Assert.Equal("30", AniPlayer.RemoveZero("0:30"))
        Assert.Equal("12:00", AniPlayer.RemoveZero("12:00"))
    End Sub

End Class
