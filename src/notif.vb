''' <summary>
''' Declares the notif class, which has no members or handlers of its own here.
''' </summary>
Public Class notif

End Class
