Imports System.IO

''' <summary>
''' The folders the file dialogs start in, and splitting a file path the way the dialogs' callers
''' use it.
''' </summary>
Module ModuleFile
    ''' <summary>A path split into its folder, its name without the extension, and the extension without the dot.</summary>
    Public Structure FNStructType
        Dim path As String
        Dim Name As String
        Dim Type As String
    End Structure

    ''' <summary>Folder of image files (File > Open).</summary>
    Public FilePath1 As String = ""
    ''' <summary>Folder of printer data files (CWD, ROM, adjustment and correction files).</summary>
    Public FilePath2 As String = ""

    ''' <summary>Splits fullPath into fn; an empty path gives three empty parts.</summary>
    Public Sub ParseFileName(ByVal fullPath As String, ByRef fn As FNStructType)
        fn.path = ""
        fn.Name = ""
        fn.Type = ""
        If String.IsNullOrEmpty(fullPath) Then Return
        fn.path = If(Path.GetDirectoryName(fullPath), "")
        fn.Name = Path.GetFileNameWithoutExtension(fullPath)
        fn.Type = Path.GetExtension(fullPath).TrimStart("."c)
    End Sub

    Public Function FileExists(ByVal fullPath As String) As Boolean
        Return File.Exists(fullPath)
    End Function

    Public Sub Sleep(ByVal milliseconds As Integer)
        Threading.Thread.Sleep(milliseconds)
    End Sub
End Module
