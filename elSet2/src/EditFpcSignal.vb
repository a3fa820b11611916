''' <summary>
''' Lets the user pick one signal as a module plus an offset, stored as a 32-bit value split over
''' two 16-bit registers of the setting named by SettKey. On load the module popup menu is built
''' first, and then the current register pair is decoded to preselect the module and the signal. The
''' module button's Tag holds the module's base value and each list item's key holds an offset. OK
''' adds the two and writes the sum back as low and high words. Menu items carry "key|value" in
''' their Name, which the click handler splits to fill the list.
''' </summary>
Public Class EditFpcSignal

    ''' <summary>
    ''' Must be set before the form loads, since Load, LoadSignals and OK all index settings or
    ''' parse this key.
    ''' </summary>
    Public SettKey As String

    Private Sub EditFpcSignal_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Obrazec.LoadResStrings(Me)

        LoadModules()
        SelectSignal()

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Tag can be 0, a module's SignalValue, or the string value taken from a menu item's Name,
        ' so it is converted to Long here; with no list selection the base alone is written.
        Dim lSignal As Long = btnModule.Tag
        If lstSignals.SelectedIndex > -1 Then
            lSignal += lstSignals.SelectedItem.Key
        End If
        ' Splits the sum into two words; e.g. 2359296000 + 5 gives Reg(1) = 5 and Reg(2) = 36000.
        MySettings.Settings(SettKey).Reg(1).New_ValueDec = lSignal And 65535
        MySettings.Settings(SettKey).Reg(2).New_ValueDec = lSignal >> 16

    End Sub


    Private Sub SelectSignal()

        Dim lSignal As Long
        Dim oModul As objFpcModul

        lstSignals.Items.Clear()

        btnModule.Text = ResLang.GetString("Res90_510_None")
        btnModule.Tag = 0
        lstSignals.Tag = ""

        ' Rebuilds the 32-bit value from the high word in Reg(2) and the low word in Reg(1), the
        ' reverse of OK.
        lSignal = CLng(MySettings.Settings(SettKey).Reg(2).New_ValueDec) << 16
        lSignal += MySettings.Settings(SettKey).Reg(1).New_ValueDec

        oModul = Nothing
        ' Values in this 15360-wide band always map to the module keyed LOGI, whatever its
        ' SignalValue.
        If lSignal >= 131072000 And lSignal <= 131087360 Then
            'LOGI
            For Each o As objFpcModul In MyRENMENO.Fpc.Modules
                If o.ModulKey = "LOGI" Then
                    oModul = o
                    Exit For
                End If
            Next

        Else
            For Each o As objFpcModul In MyRENMENO.Fpc.Modules
                ' Otherwise a module matches when both values share the same 512-wide block above
                ' bit 9.
                If lSignal >> 9 = o.SignalValue >> 9 Then

                    oModul = o
                    Exit For
                End If
            Next

        End If

        If IsNothing(oModul) Then
            Exit Sub
        End If

        For Each osig As objFpcSignal In MyRENMENO.Fpc.SignalGroups
            ' The button is filled only if base plus some group offset equals the value exactly;
            ' otherwise it keeps "None" and Tag 0.
            If lSignal = oModul.SignalValue + osig.Offset Then

                btnModule.Tag = oModul.SignalValue
                btnModule.Text = oModul.Text

                LoadSignals(oModul.SignalKey, osig.Offset)

                Exit Sub
            End If
        Next

    End Sub

    Private Sub LoadModules()

        PopupMnu.Items.Clear()

        Dim miKategorija, miOmrezno As ToolStripMenuItem
        miKategorija = New ToolStripMenuItem(ResLang.GetString("Res96_DIGI1"), Nothing)
        CType(miKategorija.DropDown, ToolStripDropDownMenu).ShowImageMargin = False
        ' Each Name is "key|base value", split again in Cmd_DynamicMenu_Click.
        miKategorija.DropDownItems.Add(New ToolStripMenuItem(ResLang.GetString("Res96_DIGI1"), Nothing, AddressOf Cmd_DynamicMenu_Click, "DIGI|2359296000"))
        miKategorija.DropDownItems.Add(New ToolStripMenuItem(ResLang.GetString("Res96_VARI1"), Nothing, AddressOf Cmd_DynamicMenu_Click, "VARI|2360344576"))

        PopupMnu.Items.Add(miKategorija)

        miKategorija = New ToolStripMenuItem(ResLang.GetString("Res96_LOGI1"), Nothing, AddressOf Cmd_DynamicMenu_Click, "LOGI|131072000")
        PopupMnu.Items.Add(miKategorija)

        '-- Zascita
        Dim miProtection As New ToolStripMenuItem(ResLang.GetString("Res95_Prot"), Nothing)
        CType(miProtection.DropDown, ToolStripDropDownMenu).ShowImageMargin = False

        Dim miControl As New ToolStripMenuItem(ResLang.GetString("Res95_Control"), Nothing)
        CType(miControl.DropDown, ToolStripDropDownMenu).ShowImageMargin = False

        For Each oModuleGr As objFpcModul In MyRENMENO.Fpc.Modules
            If (MySettings.ProtectionInstances.Items.ContainsKey(oModuleGr.ModulKey & oModuleGr.Instance)) Or oModuleGr.ModulKey.StartsWith("*") Then

                ' A first instance whose second instance also exists becomes a parent item titled
                ' with its text minus the last two characters, with itself as the first child.
                If oModuleGr.Instance = 1 Then
                    If MySettings.ProtectionInstances.Items.ContainsKey(oModuleGr.ModulKey & CStr(2)) Then

                        miKategorija = New ToolStripMenuItem(oModuleGr.Text.Substring(0, oModuleGr.Text.Length - 2).Trim(), Nothing)

                        miOmrezno = New ToolStripMenuItem(oModuleGr.Text, Nothing, AddressOf Cmd_DynamicMenu_Click, oModuleGr.SignalKey & "|" & oModuleGr.SignalValue)
                        miKategorija.DropDownItems.Add(miOmrezno)
                    Else

                        miKategorija = New ToolStripMenuItem(oModuleGr.Text, Nothing, AddressOf Cmd_DynamicMenu_Click, oModuleGr.SignalKey & "|" & oModuleGr.SignalValue)
                    End If
                Else

                    ' Later instances attach to the most recently built parent, so the module list
                    ' must list each instance 1 before its other instances.
                    miOmrezno = New ToolStripMenuItem(oModuleGr.Text, Nothing, AddressOf Cmd_DynamicMenu_Click, oModuleGr.SignalKey & "|" & oModuleGr.SignalValue)
                    miKategorija.DropDownItems.Add(miOmrezno)
                End If


                CType(miKategorija.DropDown, ToolStripDropDownMenu).ShowImageMargin = False
                Select Case oModuleGr.Group
                    Case "G_Prot"
                        miProtection.DropDownItems.Add(miKategorija)
                    Case "G_Cnt"
                        miControl.DropDownItems.Add(miKategorija)
                End Select
            End If

        Next
        PopupMnu.Items.Add(miProtection)
        PopupMnu.Items.Add(miControl)

        miKategorija = New ToolStripMenuItem(ResLang.GetString("Res96_COMM1"), Nothing, AddressOf Cmd_DynamicMenu_Click, "COMM|2621964288")
        ' With house type 1 both COMM and FUNC are added, because FUNC replaces miKategorija
        ' before the Add below; otherwise only COMM is added.
        If CDbl(MySettings.Settings("I_HouseType").Reg(1).New_ValueDec) = 1 Then
            PopupMnu.Items.Add(miKategorija)
            miKategorija = New ToolStripMenuItem(ResLang.GetString("Res96_FUNC1"), Nothing, AddressOf Cmd_DynamicMenu_Click, "FUNC|3145728000")
        End If

        PopupMnu.Items.Add(miKategorija)

        ' PF_LG settings get no "None" entry, so they cannot be cleared to 0 from the menu.
        If SettKey.StartsWith("PF_LG") Then

        Else
            PopupMnu.Items.Add(New ToolStripSeparator)

            miKategorija = New ToolStripMenuItem(ResLang.GetString("Res90_510_None"), Nothing, AddressOf Cmd_DynamicMenu_Click, "NotSet|0")

            PopupMnu.Items.Add(miKategorija)

        End If


    End Sub

    Private Sub LoadSignals(ModulKey As String, SelectedOffset As Short)

        ' If the list already holds this key, it is neither rebuilt nor reselected, so
        ' SelectedOffset is ignored.
        If lstSignals.Tag = ModulKey Then Exit Sub 'Prav modul ze izlistan

        lstSignals.Items.Clear()

        Dim DigitalInputBitsFPC400 As Long = MySettings.IO_Types.DigitalInputBitsFPC400
        Dim js As Boolean

        For Each osig As objFpcSignal In MyRENMENO.Fpc.SignalGroups

            If ModulKey = osig.ModulKey Then

                js = True
                ' A DIGI signal is shown only if its offset bit is set in the input mask; e.g.
                ' offset 3 tests mask bit value 8.
                If ModulKey = "DIGI" Then js = CLng(2 ^ osig.Offset) And DigitalInputBitsFPC400

                If ModulKey = "LOGI" Then

                    ' The lamp number is the part after the first underscore with LG, Va and Cnt
                    ' removed, e.g. "PF_LG3" gives 3.
                    Dim Lamp = CByte(SettKey.Split("_")(1).Replace("LG", "").Replace("Va", "").Replace("Cnt", ""))

                    ' Hides the LOGI signal in the 1024-wide block of this same lamp, e.g. lamp 3
                    ' hides offset 2048.
                    If SettKey.StartsWith("PF_LG") AndAlso osig.Offset / 1024 = Lamp - 1 Then js = False 'Lampica ne lasti


                End If

                If js Then
                    Dim Tx As String = osig.Text

                    If ModulKey = "LOGI" Then
                        ' LOGI labels come from the signal ID table at base plus offset, so
                        ' btnModule.Tag must already hold the base.
                        Tx = MyRENMENO.Fpc.SignalsID(btnModule.Tag + osig.Offset)
                    End If

                    Dim ci As New ComboItem(osig.Offset, Tx)

                    lstSignals.Items.Add(ci)

                    If osig.Offset = SelectedOffset Then
                        lstSignals.SelectedItem = ci
                    End If

                End If

            End If

        Next

        lstSignals.Tag = ModulKey

    End Sub

    Private Sub lstSignals_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lstSignals.MouseDoubleClick

        ' Double-clicking empty space below the items does nothing; a click on an item confirms
        ' it.
        If lstSignals.IndexFromPoint(e.Location) = ListBox.NoMatches Then Exit Sub
        OK_Button.PerformClick()

    End Sub

    Private Sub cmdModule_Click(sender As System.Object, e As System.EventArgs) Handles btnModule.Click
        PopupMnu.Show(btnModule, 0, btnModule.Height - 1)
    End Sub

    Private Sub Cmd_DynamicMenu_Click(sender As System.Object, e As System.EventArgs)

        btnModule.Text = sender.ToString
        ' Tag receives the base value as a string; LoadSignals then preselects offset 0 if the
        ' module has one.
        btnModule.Tag = sender.Name.Split("|")(1)

        LoadSignals(sender.Name.Split("|")(0), 0)

    End Sub

End Class
