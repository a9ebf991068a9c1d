''' <summary>
''' Declares a public class that has no members, fields or behaviour of its own.
''' </summary>
Public Class BaseReport

End Class
