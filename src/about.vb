''' <summary>
''' Declares the public class about, with no members in this declaration.
''' </summary>
Public Class about

End Class
