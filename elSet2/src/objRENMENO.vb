''' <summary>
''' The device description: the lists of choices, and the FPC signal modules with their signals.
''' </summary>
Public Class objRENMENO
    Public ComboSettings As New Dictionary(Of String, Dictionary(Of Integer, ComboItem))
    Public Fpc As New objFpc
End Class

Public Class objFpc
    Public Modules As New List(Of objFpcModul)
    Public SignalGroups As New List(Of objFpcSignal)
    ''' <summary>Signal code (module base code plus signal offset) to its text.</summary>
    Public SignalsID As New Dictionary(Of Long, String)
End Class

''' <summary>
''' One signal module: its signals are the SignalGroups entries whose ModulKey is this SignalKey,
''' each coded as SignalValue plus its offset.
''' </summary>
Public Class objFpcModul
    Public ModulKey As String
    Public Instance As Integer
    Public Text As String
    Public SignalKey As String
    Public SignalValue As Long
    Public Group As String
End Class

Public Class objFpcSignal
    Public ModulKey As String
    Public Offset As Short
    Public Text As String
End Class
