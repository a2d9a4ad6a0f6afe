''' <summary>
''' Declares a public class whose body holds no fields, methods, properties or events.
''' </summary>
Public Class UserControl15

End Class
