''' <summary>
''' The device's settings, keyed by setting name in data file order, with the IO module types and
''' the protection instances fitted.
''' </summary>
Public Class ObjMainSettings
    Public Settings As New Dictionary(Of String, objSetting)
    Public IO_Types As New objIOTypes
    Public ProtectionInstances As New objItems
End Class

''' <summary>
''' One setting: its two 16-bit registers, how it is edited and the text shown for its value.
''' </summary>
Public Class objSetting
    Public Key As String
    Public Name As String
    Public Group As String
    ''' <summary>Text, Number, Combo, Signal or Group (a group's header entry).</summary>
    Public EditType As String
    Public ComboKey As String
    Public Visible As Boolean = True
    Public Action2 As String = ""
    Public Text As String = ""
    Public Reg() As objRegister = {Nothing, New objRegister, New objRegister}

    ''' <summary>
    ''' Signals show the text of their code (Reg(2) high word, Reg(1) low word), combos the text of
    ''' their item, numbers their value; a text setting keeps its own text.
    ''' </summary>
    Public Sub UpdateText()
        Select Case EditType
            Case "Signal"
                Dim Code As Long = (CLng(Reg(2).New_ValueDec) << 16) + Reg(1).New_ValueDec
                Text = ""
                If MyRENMENO.Fpc.SignalsID.ContainsKey(Code) Then Text = MyRENMENO.Fpc.SignalsID(Code)
            Case "Combo"
                Text = ""
                If MyRENMENO.ComboSettings(ComboKey).ContainsKey(Reg(1).New_ValueDec) Then Text = MyRENMENO.ComboSettings(ComboKey)(Reg(1).New_ValueDec).Text
            Case "Number"
                Text = Reg(1).New_ValueDec.ToString
        End Select
    End Sub
End Class

Public Class objRegister
    Public New_ValueDec As Long
End Class

''' <summary>
''' One choice of a list; a ListBox shows it by its Text.
''' </summary>
Public Class ComboItem
    Public Key As Object
    Public Text As String

    Public Sub New(ByVal Key As Object, ByVal Text As String)
        Me.Key = Key
        Me.Text = Text
    End Sub

    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class

Public Class objItems
    Public Items As New Dictionary(Of String, ComboItem)
End Class

''' <summary>
''' The IO modules fitted; DigitalInputBitsFPC400 has one bit set for each digital input they give.
''' </summary>
Public Class objIOTypes
    Inherits objItems
    Public DigitalInputBitsFPC400 As Long
End Class
