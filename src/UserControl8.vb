''' <summary>
''' Declares an empty public class with no members, base type or behavior.
''' </summary>
Public Class UserControl8
End Class
