''' <summary>
''' Declares the public class tip; this declaration adds no members or behavior.
''' </summary>
Public Class tip

End Class
