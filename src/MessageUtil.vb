''' <summary>
''' Declares a public class with no members.
''' </summary>
Public Class MessageUtil
End Class
