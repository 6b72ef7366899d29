''' <summary>
''' Declares a public class with no members, so it adds no behavior.
''' </summary>
Public Class Gears

End Class
