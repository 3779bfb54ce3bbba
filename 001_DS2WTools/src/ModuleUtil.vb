' Two shared helpers: a popup that closes itself after a few seconds, and a formatter that spaces
' a hex string into character pairs.
Imports System.Reflection
Imports System.Resources

Module ModuleUtil

    Sub MsgBoxAuto(ByRef messageStr As String, Optional ByVal showSec As Integer = 3, Optional ByVal btnOpt As Integer = vbOKOnly)
        Dim WS As Object = CreateObject("WScript.Shell")
        WS.Popup(messageStr, showSec, "     Message     ", btnOpt)

    End Sub

    Public Function ConvertHexString(ByRef srcStr As String) As String
        Dim str As String
        Dim i As Integer
        str = ""

        If srcStr.ToUpper = "ERROR" Then
            Return (srcStr)
        End If

        ' Example: "0A1B2" yields "0A 1B 2 ", trailing space included.
        For i = 1 To srcStr.Length Step 2
            str = str + Mid(srcStr, i, 2) + " "
        Next

        Return (str)

    End Function

End Module
