Partial Friend Class Resources_deu_DE

    Friend Shared ReadOnly Property Res50_LCD_Line5() As String
        Get
            Return ResourceManager.GetString("Res50_LCD_Line5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_LCD_Line6() As String
        Get
            Return ResourceManager.GetString("Res50_LCD_Line6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_LCD_Line7() As String
        Get
            Return ResourceManager.GetString("Res50_LCD_Line7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_LCD_Line8() As String
        Get
            Return ResourceManager.GetString("Res50_LCD_Line8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Logic_Input1() As String
        Get
            Return ResourceManager.GetString("Res50_Logic_Input1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Logic_Input2() As String
        Get
            Return ResourceManager.GetString("Res50_Logic_Input2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Logic_Instance() As String
        Get
            Return ResourceManager.GetString("Res50_Logic_Instance", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Logic_Module() As String
        Get
            Return ResourceManager.GetString("Res50_Logic_Module", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Logic_Operation() As String
        Get
            Return ResourceManager.GetString("Res50_Logic_Operation", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Logic_Signal() As String
        Get
            Return ResourceManager.GetString("Res50_Logic_Signal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Main_NewValue() As String
        Get
            Return ResourceManager.GetString("Res50_Main_NewValue", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_MaxDem_TimeConst() As String
        Get
            Return ResourceManager.GetString("Res50_MaxDem_TimeConst", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_MaxDem_WinNo() As String
        Get
            Return ResourceManager.GetString("Res50_MaxDem_WinNo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_MemoryRecord_Func() As String
        Get
            Return ResourceManager.GetString("Res50_MemoryRecord_Func", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_MemoryRecord_Param() As String
        Get
            Return ResourceManager.GetString("Res50_MemoryRecord_Param", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_MemoryRecord_Rec() As String
        Get
            Return ResourceManager.GetString("Res50_MemoryRecord_Rec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Password_Confirm() As String
        Get
            Return ResourceManager.GetString("Res50_Password_Confirm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Password_New() As String
        Get
            Return ResourceManager.GetString("Res50_Password_New", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Password_Remove() As String
        Get
            Return ResourceManager.GetString("Res50_Password_Remove", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Pulse_Output_No() As String
        Get
            Return ResourceManager.GetString("Res50_Pulse_Output_No", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Pulse_Output_P() As String
        Get
            Return ResourceManager.GetString("Res50_Pulse_Output_P", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Push_Delay() As String
        Get
            Return ResourceManager.GetString("Res50_Push_Delay", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Push_Period() As String
        Get
            Return ResourceManager.GetString("Res50_Push_Period", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Push_Seconds() As String
        Get
            Return ResourceManager.GetString("Res50_Push_Seconds", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Push_Time() As String
        Get
            Return ResourceManager.GetString("Res50_Push_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Q_Limit_Low() As String
        Get
            Return ResourceManager.GetString("Res50_Q_Limit_Low", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Q_Limit_Up() As String
        Get
            Return ResourceManager.GetString("Res50_Q_Limit_Up", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Q_Percent() As String
        Get
            Return ResourceManager.GetString("Res50_Q_Percent", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Relay_Output_Len() As String
        Get
            Return ResourceManager.GetString("Res50_Relay_Output_Len", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Relay_Output_Sig() As String
        Get
            Return ResourceManager.GetString("Res50_Relay_Output_Sig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_TC_Schedules_Rule1() As String
        Get
            Return ResourceManager.GetString("Res50_TC_Schedules_Rule1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_TC_Schedules_Rule2() As String
        Get
            Return ResourceManager.GetString("Res50_TC_Schedules_Rule2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_TC_Schedules_Rule3() As String
        Get
            Return ResourceManager.GetString("Res50_TC_Schedules_Rule3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_TC_Schedules_Rule4() As String
        Get
            Return ResourceManager.GetString("Res50_TC_Schedules_Rule4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_TC_Schedules_Tariff() As String
        Get
            Return ResourceManager.GetString("Res50_TC_Schedules_Tariff", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_TC_Schedules_Time() As String
        Get
            Return ResourceManager.GetString("Res50_TC_Schedules_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_1_4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_1_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_13_16() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_13_16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_3phase() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_3phase", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_5_8() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_5_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_9_12() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_9_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Active() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Active", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_ActPeriod() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_ActPeriod", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Actual() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Actual", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Alarm() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Alarm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_AlarmNo() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_AlarmNo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_AlarmStatistics() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_AlarmStatistics", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Alcnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Alcnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_AlGroup1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_AlGroup1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_AlGroup2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_AlGroup2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_AlGroup3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_AlGroup3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_AlGroup4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_AlGroup4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_AlResDT() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_AlResDT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Angle() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Angle", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_ARC1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_ARC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_AT() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_AT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Avg() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Avg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_AvgShort() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_AvgShort", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_BUC1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_BUC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_BUC2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_BUC2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Calculated() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Calculated", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_CB1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_CB1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Channel() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Channel", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Channels() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Channels", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Comp() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Comp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Compliance() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Compliance", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Cond() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Cond", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Cost() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Cost", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_CostIn() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_CostIn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Crest() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Crest", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_CrestA() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_CrestA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_CrestV() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_CrestV", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Date() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Date", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_DC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_DC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_DNP3proc() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_DNP3proc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_EN4_30() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_EN4_30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_EnCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_EnCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_EnCnt58() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_EnCnt58", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_EnCntNR() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_EnCntNR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_EnCntRes() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_EnCntRes", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_EndDate() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_EndDate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Error() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Error", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Event() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Event", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Event1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Event1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_EXT1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_EXT1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_EXT2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_EXT2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_f() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_f", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Flickers() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Flickers", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_G() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_G", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_H1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_H1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_H10() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_H10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_H2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_H2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_H3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_H3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_H4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_H4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_H5() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_H5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_H6() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_H6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_H7() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_H7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_H8() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_H8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_H9() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_H9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_HarBase() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_HarBase", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_HarCurr() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_HarCurr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_HarI() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_HarI", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_HarU_Bands() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_HarU_Bands", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_HarUp() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_HarUp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_HarUpp() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_HarUpp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_HarVolt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_HarVolt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_I_Amp() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_I_Amp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_I_RMS() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_I_RMS", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_I_THD() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_I_THD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_iHar() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_iHar", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_iHarI() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_iHarI", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_iHarU() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_iHarU", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Input() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Input", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_IO() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_IO", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_IO_AB() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_IO_AB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Kfactor() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Kfactor", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_L_Multi() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_L_Multi", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_L_System() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_L_System", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_L1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_L1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_L1_L2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_L1_L2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_L1_System() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_L1_System", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_L12() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_L12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_L12_System() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_L12_System", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_L2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_L2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_L2_L3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_L2_L3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_L23() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_L23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_L3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_L3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_L3_L1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_L3_L1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_L31() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_L31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_L4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_L4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_LE() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_LE", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_LN() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_LN", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_LogFun() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_LogFun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_LogIn() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_LogIn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_LR1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_LR1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Max() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_MC1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_MC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_MD() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_MD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_MD_Date() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_MD_Date", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_MD_Time() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_MD_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Meas() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Meas", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Measured() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Measured", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Min() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Modbus() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Modbus", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_MTO1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_MTO1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_NeutLine() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_NeutLine", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_NewS() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_NewS", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No10() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No11() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No12() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No13() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No14() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No15() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No16() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No17() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No18() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No19() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No20() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No21() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No22() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No23() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No24() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No25() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No26() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No27() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No28() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No29() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No30() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No5() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No6() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No7() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No8() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_No9() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_No9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Nominal() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Nominal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_NS() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_NS", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_NSA() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_NSA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_NSOC1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_NSOC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_NSOC2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_NSOC2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_NVD1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_NVD1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_NVD2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_NVD2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_NVD3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_NVD3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_NVD4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_NVD4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_OC1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_OC2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OC2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_OC3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OC3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_OC4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OC4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_OCE1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OCE1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_OCE2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OCE2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_OCE3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OCE3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_OCE4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OCE4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_OF1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OF1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_OF2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OF2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_OK() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OK", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Other() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Other", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_OtherMeas() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OtherMeas", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Output() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Output", resourceCulture)
        End Get
    End Property

End Class
