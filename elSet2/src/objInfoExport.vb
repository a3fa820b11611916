''' <summary>
''' Carries export settings as plain fields: a date range, file name, file type code and time zone.
''' </summary>
Public Class objInfoExport
    Public StartDate As Date
    Public EndDate As Date
    Public FileName As String
    Public FileType As Byte
    Public TimeZone As TimeZoneInfo
End Class
