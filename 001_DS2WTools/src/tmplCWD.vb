''' <summary>
''' Empty public class declaring no members or behavior of its own.
''' </summary>
Public Class tmplCWD

End Class
