''' <summary>Names the panorama samples compare printer and media names with.</summary>
Public Module CommonDef
    ''' <summary>Part of the DP-DS820's printer name; other names are the DS620 family.</summary>
    Public Const PRNTER_NAME_DS820 As String = "DS820"
    ''' <summary>High-density media (the PP ribbon), which has its own ICC table.</summary>
    Public Const MEDIA_CLASS_NAME_HDM As String = "HDM"
    Public Const MEDIA_CLASS_NAME_HQL As String = "HQL"
End Module
