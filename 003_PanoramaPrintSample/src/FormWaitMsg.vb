''' <summary>A small window that tells the user to wait while an image is processed or printed.</summary>
Public Class FormWaitMsg
End Class
