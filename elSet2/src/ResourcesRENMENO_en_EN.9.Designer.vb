Partial Friend Class ResourcesRENMENO_en_EN

    Friend Shared ReadOnly Property TT_S_Comm() As String
        Get
            Return ResourceManager.GetString("TT_S_Comm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Comm2() As String
        Get
            Return ResourceManager.GetString("TT_S_Comm2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Currency() As String
        Get
            Return ResourceManager.GetString("TT_S_Currency", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Current1() As String
        Get
            Return ResourceManager.GetString("TT_S_Current1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Current2() As String
        Get
            Return ResourceManager.GetString("TT_S_Current2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_DateFmt() As String
        Get
            Return ResourceManager.GetString("TT_S_DateFmt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_DateTime() As String
        Get
            Return ResourceManager.GetString("TT_S_DateTime", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Demand1() As String
        Get
            Return ResourceManager.GetString("TT_S_Demand1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Demand2() As String
        Get
            Return ResourceManager.GetString("TT_S_Demand2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Desc1() As String
        Get
            Return ResourceManager.GetString("TT_S_Desc1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Desc2() As String
        Get
            Return ResourceManager.GetString("TT_S_Desc2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Desc3() As String
        Get
            Return ResourceManager.GetString("TT_S_Desc3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_ExtRMode() As String
        Get
            Return ResourceManager.GetString("TT_S_ExtRMode", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Harmonics() As String
        Get
            Return ResourceManager.GetString("TT_S_Harmonics", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Language() As String
        Get
            Return ResourceManager.GetString("TT_S_Language", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_OperMode() As String
        Get
            Return ResourceManager.GetString("TT_S_OperMode", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Refresh() As String
        Get
            Return ResourceManager.GetString("TT_S_Refresh", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Refresh1() As String
        Get
            Return ResourceManager.GetString("TT_S_Refresh1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_ResetMD() As String
        Get
            Return ResourceManager.GetString("TT_S_ResetMD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_ResetMM() As String
        Get
            Return ResourceManager.GetString("TT_S_ResetMM", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_SlideWind() As String
        Get
            Return ResourceManager.GetString("TT_S_SlideWind", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Sync_A1() As String
        Get
            Return ResourceManager.GetString("TT_S_Sync_A1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Sync_V() As String
        Get
            Return ResourceManager.GetString("TT_S_Sync_V", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Sync_V1() As String
        Get
            Return ResourceManager.GetString("TT_S_Sync_V1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_TempUnit() As String
        Get
            Return ResourceManager.GetString("TT_S_TempUnit", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_TimeSync() As String
        Get
            Return ResourceManager.GetString("TT_S_TimeSync", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_TimeZone() As String
        Get
            Return ResourceManager.GetString("TT_S_TimeZone", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_S_Voltage1() As String
        Get
            Return ResourceManager.GetString("TT_S_Voltage1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_TC_Days1() As String
        Get
            Return ResourceManager.GetString("TT_TC_Days1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_TC_Holi1() As String
        Get
            Return ResourceManager.GetString("TT_TC_Holi1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_TC_S1_D1() As String
        Get
            Return ResourceManager.GetString("TT_TC_S1_D1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_TC_Seas1() As String
        Get
            Return ResourceManager.GetString("TT_TC_Seas1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Trg_C_Name() As String
        Get
            Return ResourceManager.GetString("TT_Trg_C_Name", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Trg_C_Oper() As String
        Get
            Return ResourceManager.GetString("TT_Trg_C_Oper", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Trg_DigCng() As String
        Get
            Return ResourceManager.GetString("TT_Trg_DigCng", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Trg_DigInp() As String
        Get
            Return ResourceManager.GetString("TT_Trg_DigInp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Trg_LogFun() As String
        Get
            Return ResourceManager.GetString("TT_Trg_LogFun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Trg_LogInp() As String
        Get
            Return ResourceManager.GetString("TT_Trg_LogInp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Trig_Act() As String
        Get
            Return ResourceManager.GetString("TT_Trig_Act", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Trig_EtID() As String
        Get
            Return ResourceManager.GetString("TT_Trig_EtID", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Trig_EtID1() As String
        Get
            Return ResourceManager.GetString("TT_Trig_EtID1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Trig_EtPort() As String
        Get
            Return ResourceManager.GetString("TT_Trig_EtPort", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Trig_HolT() As String
        Get
            Return ResourceManager.GetString("TT_Trig_HolT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_TrigI_Chng() As String
        Get
            Return ResourceManager.GetString("TT_TrigI_Chng", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_TrigI_Peak() As String
        Get
            Return ResourceManager.GetString("TT_TrigI_Peak", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_TrigU_Chng() As String
        Get
            Return ResourceManager.GetString("TT_TrigU_Chng", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_TrigU_Peak() As String
        Get
            Return ResourceManager.GetString("TT_TrigU_Peak", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_X_Type_01() As String
        Get
            Return ResourceManager.GetString("TT_X_Type_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_X1_An1_Max() As String
        Get
            Return ResourceManager.GetString("TT_X1_An1_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Alarm_1() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Alarm_1_St() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_1_St", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Alarm_2() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Alarm_3() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Alarm_4() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Alarm_5() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Alarm_6() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Alarm_7() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Alarm_8() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Dev_Ident() As String
        Get
            Return ResourceManager.GetString("TT_Y_Dev_Ident", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_GSM_Num1() As String
        Get
            Return ResourceManager.GetString("TT_Y_GSM_Num1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_GSM_Num2() As String
        Get
            Return ResourceManager.GetString("TT_Y_GSM_Num2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_GSM_Num3() As String
        Get
            Return ResourceManager.GetString("TT_Y_GSM_Num3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_GSM_Ret1() As String
        Get
            Return ResourceManager.GetString("TT_Y_GSM_Ret1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_GSM_Ret2() As String
        Get
            Return ResourceManager.GetString("TT_Y_GSM_Ret2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_GSM_Ret3() As String
        Get
            Return ResourceManager.GetString("TT_Y_GSM_Ret3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Info_1() As String
        Get
            Return ResourceManager.GetString("TT_Y_Info_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO_P1_Inp() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO_P1_Inp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO_P1_Len() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO_P1_Len", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_A1_Lim() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_A1_Lim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_A2_Act() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_A2_Act", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_A2_Lim() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_A2_Lim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_A2_Sta() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_A2_Sta", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_A2_Tim() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_A2_Tim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_Dev() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_Dev", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_Fun() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_M_Add() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_M_Add", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_M_Ext() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_M_Ext", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_M_Mode() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_M_Mode", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_M_RDR1() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_M_RDR1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_M_RDR2() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_M_RDR2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_M_Star() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_M_Star", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_M_Time() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_M_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_Max() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_Name() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_Name", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_SerNo() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_SerNo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_Snap() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_Snap", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_Tamp() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_Tamp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_Type() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_Type", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_IO1_Value() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_Value", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Sch_Date() As String
        Get
            Return ResourceManager.GetString("TT_Y_Sch_Date", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Sch_Enable() As String
        Get
            Return ResourceManager.GetString("TT_Y_Sch_Enable", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Sch_Inter() As String
        Get
            Return ResourceManager.GetString("TT_Y_Sch_Inter", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Sch_Reg() As String
        Get
            Return ResourceManager.GetString("TT_Y_Sch_Reg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Sch_Stop() As String
        Get
            Return ResourceManager.GetString("TT_Y_Sch_Stop", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Sch_Time() As String
        Get
            Return ResourceManager.GetString("TT_Y_Sch_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_Time_Sync() As String
        Get
            Return ResourceManager.GetString("TT_Y_Time_Sync", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_WKP_Date() As String
        Get
            Return ResourceManager.GetString("TT_Y_WKP_Date", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_WKP_Durat() As String
        Get
            Return ResourceManager.GetString("TT_Y_WKP_Durat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_WKP_Inter() As String
        Get
            Return ResourceManager.GetString("TT_Y_WKP_Inter", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_WKP_Status() As String
        Get
            Return ResourceManager.GetString("TT_Y_WKP_Status", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_Y_WKP_Time() As String
        Get
            Return ResourceManager.GetString("TT_Y_WKP_Time", resourceCulture)
        End Get
    End Property

End Class
