''' <summary>
''' Names the message window's class; its shown body adds no members.
''' </summary>
Public Class MensajeForm

End Class
