''' <summary>
''' Declares a public class whose declaration here adds no members or behavior.
''' </summary>
Public Class Tool

End Class
