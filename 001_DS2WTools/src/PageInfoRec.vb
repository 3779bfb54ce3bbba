''' <summary>
''' Holds an elapsed time as a Long beside nine Integer fields, all public, copied whole on
''' assignment as a Structure.
''' </summary>
Public Structure PageInfoRec
    Public m_elapseMsec As Long
    Public m_status As Integer
    Public m_pageL As Integer
    Public m_pageA As Integer
    Public m_pageB As Integer
    Public m_pageP As Integer
    Public m_pageM As Integer
    Public m_media As Integer
    Public m_mediaH As Integer
    Public m_freeBuffCnt As Integer
End Structure
