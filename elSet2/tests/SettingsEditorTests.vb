' Checks the program's start-up state and the settings editor. Values loaded at start must already
' sit in the MySettings registers and in the texts built from them. The language switch must swap
' both resource sets. The form frmNastavitve must select a setting's group and row by key, and
' edits made in its grid or combo must be written back into the model.
Imports elSet2

''' <summary>
''' The program's start: device data into the model, the language resources and the settings editor.
''' </summary>
Public Class SettingsEditorTests
    ''' <summary>
    ''' xUnit builds a fresh instance for each test, so StartProgram runs before every one.
    ''' </summary>
    Public Sub New()
        StartProgram()
    End Sub

    <Fact>
    Public Sub LoadedDataReachesTheModelAsThePanelsReadIt()
        Assert.Equal(8L, MySettings.Settings("PF_LG1_Opr2").Reg(1).New_ValueDec)
        ' Opr2 holds 8, and entry 8 of the gate combo list starts with "SR", so the stored value
        ' indexes that list directly.
        Assert.StartsWith("SR", MyRENMENO.ComboSettings("cbx_GateFpc")(8).Text)
        Assert.Equal("Digital input 1", MySettings.Settings("PF_LG1_In1").Text)
        Assert.Equal("Overcurrent 1 - Trip", MySettings.Settings("PF_LG2_In4").Text)
        Assert.Equal("On", MySettings.Settings("PF_LG1_Act").Text)
        Assert.Equal(1023L, MySettings.IO_Types.DigitalInputBitsFPC400)
    End Sub

    <Fact>
    Public Sub TheLanguageOptionPicksTheOtherResourceSet()
        MyOptions.Language = "deu-DE"
        SetLanguage(MyOptions.Language)
        ' Two resource managers are checked, and SetLanguage must switch both of them.
        Assert.Equal("Parametersatz A", ResLang.GetString("Res90_424_Grp_A"))
        Assert.Equal("Quelle", ResLangRENMENO.GetString("Sett_PF_DI_Src"))
        ' Switched back to English, the language the other tests' expected texts are written in.
        SetLanguage("en-EN")
        Assert.Equal("Setting group A", ResLang.GetString("Res90_424_Grp_A"))
    End Sub

    <Fact>
    Public Sub SelectSettingSelectsTheNamedRowAndEditsWriteBack()
        Dim f As frmNastavitve = Global.elSet2.My.MyProject.Forms.frmNastavitve
        f.Show()
        f.SelectSetting("PF_LG3_Tim2")
        ' Selecting by key also selects the tree node of the setting's group.
        Assert.Equal("Pr_Log_3", f.tvwGroups.SelectedNode.Name)
        Assert.Equal("PF_LG3_Tim2", f.SelectedSetting)

        f.StartEditFromGraphic()
        f.grdSettings.EditingControl.Text = "750"
        ' EndEdit commits the typed text; the checks then expect it in Reg(1) and in the shown
        ' cell.
        f.grdSettings.EndEdit()
        Assert.Equal(750L, MySettings.Settings("PF_LG3_Tim2").Reg(1).New_ValueDec)
        Assert.Equal("750", f.grdSettings.CurrentRow.Cells(1).Value)

        f.SelectSetting("PF_LG3_Act")
        ' Combo index 0 is expected to turn the setting's text to "Off".
        f.SelectCombo(0)
        Assert.Equal("Off", MySettings.Settings("PF_LG3_Act").Text)
        f.Close()
    End Sub
End Class
