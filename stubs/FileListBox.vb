' Stand-in for the VB6 compatibility library's FileListBox (Microsoft.VisualBasic.Compatibility.VB6),
' which is not to be had here: a ListBox that lists the names of the files in its Path that match its
' Pattern (several patterns may be given, separated by ";").

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class FileListBox
        Inherits ListBox

        Private PathValue As String = ""
        Private PatternValue As String = "*.*"

        Public Property Path() As String
            Get
                Return PathValue
            End Get
            Set(ByVal value As String)
                PathValue = value
                Refresh()
            End Set
        End Property

        Public Property Pattern() As String
            Get
                Return PatternValue
            End Get
            Set(ByVal value As String)
                PatternValue = value
                Refresh()
            End Set
        End Property

        ''' <summary>Reads the folder again.</summary>
        Public Overrides Sub Refresh()
            Dim Names As New List(Of String)
            If Directory.Exists(PathValue) Then
                For Each OnePattern As String In PatternValue.Split(";"c)
                    For Each FilePath As String In Directory.GetFiles(PathValue, OnePattern.Trim())
                        If Not Names.Contains(IO.Path.GetFileName(FilePath)) Then Names.Add(IO.Path.GetFileName(FilePath))
                    Next
                Next
            End If
            Names.Sort(StringComparer.OrdinalIgnoreCase)
            Items.Clear()
            Items.AddRange(Names.ToArray())
            MyBase.Refresh()
        End Sub

    End Class

End Namespace
