Imports System.Configuration
Imports System.IO

''' <summary>
''' The program's globals, set at start from the config file and the device data file.
''' </summary>
Module xb_Deklaracije
    Public ResLang As Resources.ResourceManager
    Public ResLangRENMENO As Resources.ResourceManager
    Public MySettings As ObjMainSettings
    Public MyRENMENO As objRENMENO
    Public MyOptions As objOptions
    Public MyApp As New objApp

    <STAThread()>
    Sub Main()
        StartProgram()
        Application.EnableVisualStyles()
        Application.Run(MDIForm1)
    End Sub

    ''' <summary>
    ''' Reads the options, picks the language's resources and loads the device data shipped beside
    ''' the program.
    ''' </summary>
    Public Sub StartProgram()
        MyOptions = New objOptions
        SetLanguage(MyOptions.Language)
        LoadDeviceData(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, MyApp.DataFileName))
    End Sub

    ''' <summary>
    ''' deu-DE picks the German resources; any other language the English ones.
    ''' </summary>
    Public Sub SetLanguage(ByVal Language As String)
        If Language = "deu-DE" Then
            ResLang = Resources_deu_DE.ResourceManager
            ResLangRENMENO = ResourcesRENMENO_deu_DE.ResourceManager
        Else
            ResLang = Resources_en_EN.ResourceManager
            ResLangRENMENO = ResourcesRENMENO_en_EN.ResourceManager
        End If
    End Sub

    ''' <summary>
    ''' Tab-separated lines, '#' starts a comment. The first field says what a line holds:
    ''' C list, key, text (a choice of list); M key, instance, text, signal key, code, group (a
    ''' module); G module signal key, offset, text (a signal); T key, type (an IO module); P key,
    ''' text (a protection instance); N key, parent, text (a tree node); S key, group, name, edit
    ''' type, list, Reg(1), Reg(2), visible, action, text (a setting).
    ''' </summary>
    Public Sub LoadDeviceData(ByVal FileName As String)
        MySettings = New ObjMainSettings
        MyRENMENO = New objRENMENO
        MyApp.Nodes.Clear()
        For Each Line As String In File.ReadAllLines(FileName)
            If Line.Trim = "" OrElse Line.StartsWith("#") Then Continue For
            Dim f() As String = Line.Split(vbTab)
            Select Case f(0)
                Case "C"
                    If Not MyRENMENO.ComboSettings.ContainsKey(f(1)) Then MyRENMENO.ComboSettings.Add(f(1), New Dictionary(Of Integer, ComboItem))
                    MyRENMENO.ComboSettings(f(1)).Add(f(2), New ComboItem(CInt(f(2)), f(3)))
                Case "M"
                    MyRENMENO.Fpc.Modules.Add(New objFpcModul With {.ModulKey = f(1), .Instance = f(2), .Text = f(3), .SignalKey = f(4), .SignalValue = f(5), .Group = f(6)})
                Case "G"
                    MyRENMENO.Fpc.SignalGroups.Add(New objFpcSignal With {.ModulKey = f(1), .Offset = f(2), .Text = f(3)})
                Case "T"
                    MySettings.IO_Types.Items.Add(f(1), New ComboItem(f(1), f(2)))
                    If f(2) = "Digital_I10_O2" Then MySettings.IO_Types.DigitalInputBitsFPC400 = (MySettings.IO_Types.DigitalInputBitsFPC400 << 10) Or 1023
                Case "P"
                    MySettings.ProtectionInstances.Items.Add(f(1), New ComboItem(f(1), f(2)))
                Case "N"
                    MyApp.Nodes.Add(New String() {f(1), f(2), f(3)})
                Case "S"
                    Dim s As New objSetting With {.Key = f(1), .Group = f(2), .Name = f(3), .EditType = f(4), .ComboKey = f(5), .Visible = (f(8) = "1"), .Action2 = f(9), .Text = f(10)}
                    s.Reg(1).New_ValueDec = f(6)
                    s.Reg(2).New_ValueDec = f(7)
                    MySettings.Settings.Add(s.Key, s)
            End Select
        Next

        ' Every signal of a module gets its code's text; instances add the module's own text.
        For Each m As objFpcModul In MyRENMENO.Fpc.Modules
            For Each g As objFpcSignal In MyRENMENO.Fpc.SignalGroups
                If g.ModulKey = m.SignalKey Then
                    MyRENMENO.Fpc.SignalsID(m.SignalValue + g.Offset) = If(m.Instance > 0, m.Text & " - " & g.Text, g.Text)
                End If
            Next
        Next
        For Each s As objSetting In MySettings.Settings.Values
            s.UpdateText()
        Next
    End Sub
End Module

''' <summary>
''' The options from the program's config file: Language (en-EN by default, or deu-DE) and
''' UpgradeURL, the upgrade site.
''' </summary>
Public Class objOptions
    Public Language As String = If(ConfigurationManager.AppSettings("Language"), "en-EN")
    Public UpgradeURL As String = If(ConfigurationManager.AppSettings("UpgradeURL"), "")
End Class

Public Class objApp
    Public DataFileName As String = "elSet2.dat"
    ''' <summary>The upgrade-info file on the upgrade site, downloaded beside the program.</summary>
    Public UgiFileName As String = "elSet2.ugi"
    ''' <summary>The settings editor's tree: key, parent key, text (a ResLang key or plain).</summary>
    Public Nodes As New List(Of String())
End Class
