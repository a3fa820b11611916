Partial Friend Class Resources_deu_DE

    Friend Shared ReadOnly Property Res99_04_Err_DeleteEvents() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_DeleteEvents", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_DeleteGroup() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_DeleteGroup", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_Dwld_1() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_Dwld_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_Dwld_2() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_Dwld_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_Dwld_23() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_Dwld_23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_Dwld_3() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_Dwld_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_Dwld_4() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_Dwld_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_Dwld_IO() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_Dwld_IO", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_GroupContainDevices() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_GroupContainDevices", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_GroupExists() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_GroupExists", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_MyDeviceExists() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_MyDeviceExists", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_MyDeviceMax() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_MyDeviceMax", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_Name() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_Name", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_Range() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_Range", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_Step() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_Step", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_StringEmpty() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_StringEmpty", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_StringLen40() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_StringLen40", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_Suggest() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_Suggest", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_Value() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_Value", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Msg_QualityDefaults() As String
        Get
            Return ResourceManager.GetString("Res99_04_Msg_QualityDefaults", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_05_Err_Print() As String
        Get
            Return ResourceManager.GetString("Res99_05_Err_Print", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_AlarmEventsUpgrade() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_AlarmEventsUpgrade", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_AppUpgradeAvailable() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_AppUpgradeAvailable", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_ConnectionError() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_ConnectionError", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_ConnectionError1() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_ConnectionError1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_ConnectionError2() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_ConnectionError2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_ConnectionError3() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_ConnectionError3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_ConnectionError4() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_ConnectionError4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_DeviceUpgradeAvailable() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_DeviceUpgradeAvailable", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_ExportOK() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_ExportOK", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_LoadProfileUpgrade() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_LoadProfileUpgrade", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_NortaVio_Connection_MAVO_View() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_NortaVio_Connection_MAVO-View", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_NortaVio_Connection_MiQen() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_NortaVio_Connection_MiQen", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_NortaVio_NoPoint_MAVO_View() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_NortaVio_NoPoint_MAVO-View", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_NortaVio_NoPoint_MiQen() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_NortaVio_NoPoint_MiQen", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_NortaVio_SettUpdated() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_NortaVio_SettUpdated", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_NortaVio_UpdateSett_MAVO_View() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_NortaVio_UpdateSett_MAVO-View", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_06_Msg_NortaVio_UpdateSett_MiQen() As String
        Get
            Return ResourceManager.GetString("Res99_06_Msg_NortaVio_UpdateSett_MiQen", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_07_Msg_DeviceDate() As String
        Get
            Return ResourceManager.GetString("Res99_07_Msg_DeviceDate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_08_Msg_Replace() As String
        Get
            Return ResourceManager.GetString("Res99_08_Msg_Replace", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_08_Msg_Replace1() As String
        Get
            Return ResourceManager.GetString("Res99_08_Msg_Replace1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_08_Msg_ReplaceFtp() As String
        Get
            Return ResourceManager.GetString("Res99_08_Msg_ReplaceFtp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_09_Msg_InvalitType() As String
        Get
            Return ResourceManager.GetString("Res99_09_Msg_InvalitType", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_10_Msg_FtpUpgrade1() As String
        Get
            Return ResourceManager.GetString("Res99_10_Msg_FtpUpgrade1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_10_Msg_FtpUpgrade2() As String
        Get
            Return ResourceManager.GetString("Res99_10_Msg_FtpUpgrade2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_10_Msg_FtpUpgrade3() As String
        Get
            Return ResourceManager.GetString("Res99_10_Msg_FtpUpgrade3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_99_Err_CommReadFlash() As String
        Get
            Return ResourceManager.GetString("Res99_99_Err_CommReadFlash", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_99_Err_CommUsbReplug() As String
        Get
            Return ResourceManager.GetString("Res99_99_Err_CommUsbReplug", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_99_Msg_BetaVersion() As String
        Get
            Return ResourceManager.GetString("Res99_99_Msg_BetaVersion", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_99_Msg_ChartInitialization() As String
        Get
            Return ResourceManager.GetString("Res99_99_Msg_ChartInitialization", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_99_Msg_CreateFile() As String
        Get
            Return ResourceManager.GetString("Res99_99_Msg_CreateFile", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_99_Msg_FileAccess() As String
        Get
            Return ResourceManager.GetString("Res99_99_Msg_FileAccess", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_99_Msg_InvalidVersion() As String
        Get
            Return ResourceManager.GetString("Res99_99_Msg_InvalidVersion", resourceCulture)
        End Get
    End Property

End Class
