''' <summary>
''' Declares a public class with an empty body, defining no members here.
''' </summary>
Public Class FastModeForm
End Class
