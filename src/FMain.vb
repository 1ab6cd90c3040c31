''' <summary>
''' Main application window, created and run as the message-loop form by Sub Main.
''' </summary>
Public Class FMain


End Class
