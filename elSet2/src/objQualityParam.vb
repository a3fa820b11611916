''' <summary>
''' Describes one quality parameter as plain public fields with no logic: string keys for its
''' settings, group, limit, two references, unit and chart, display texts with paired variants, a
''' Short FromKey and ToKey pair, a Single P100, Byte codes for table style, statistics, sort order
''' and positions, and Boolean flags.
''' </summary>
Public Class objQualityParam
    Public Key As String
    Public SettKey As String
    Public Group As String
    Public LimitKey As String
    Public ReferenceKey1 As String
    Public ReferenceKey2 As String
    Public UnitKey As String
    Public ChartKey As String
    Public Text As String
    Public ShowPercent As String
    Public ShowPercent1 As String
    Public ShowPercentText As String
    Public ShowPercentText1 As String
    Public ShowAbs As String
    Public ShowAbs1 As String
    Public ShowAbsText As String
    Public ShowAbsText1 As String
    Public FromKey As Short
    Public ToKey As Short
    Public P100 As Single
    Public TableStyle As Byte
    Public Statistics As Byte
    Public SortIndex As Byte
    Public BinaryPosition As Byte
    Public MultiPhasePosition As Byte
    Public Flagging As Boolean
    Public Percent As Boolean
    Public Phase3 As Boolean
    Public ShowCode As Boolean
    Public Bipolar As Boolean
End Class
