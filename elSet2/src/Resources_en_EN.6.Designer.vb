Partial Friend Class Resources_en_EN

    Friend Shared ReadOnly Property Res60_MeasRes_Value() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Value", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Waveform() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Waveform", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_Yesterday() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Yesterday", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_ZS() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_ZS", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_ZSA() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_ZSA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_ZSRA() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_ZSRA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res60_MeasRes_ZSx3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_ZSx3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res75_Prefix_All() As String
        Get
            Return ResourceManager.GetString("Res75_Prefix_All", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res75_Prefix_E() As String
        Get
            Return ResourceManager.GetString("Res75_Prefix_E", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res75_Prefix_Giga() As String
        Get
            Return ResourceManager.GetString("Res75_Prefix_Giga", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res75_Prefix_Kilo() As String
        Get
            Return ResourceManager.GetString("Res75_Prefix_Kilo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res75_Prefix_Mega() As String
        Get
            Return ResourceManager.GetString("Res75_Prefix_Mega", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res75_Prefix_Micro() As String
        Get
            Return ResourceManager.GetString("Res75_Prefix_Micro", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res75_Prefix_Mili() As String
        Get
            Return ResourceManager.GetString("Res75_Prefix_Mili", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res75_Prefix_Nano() As String
        Get
            Return ResourceManager.GetString("Res75_Prefix_Nano", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res75_Prefix_Penta() As String
        Get
            Return ResourceManager.GetString("Res75_Prefix_Penta", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res75_Prefix_Piko() As String
        Get
            Return ResourceManager.GetString("Res75_Prefix_Piko", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res75_Prefix_Tera() As String
        Get
            Return ResourceManager.GetString("Res75_Prefix_Tera", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res75_Prefix_Y() As String
        Get
            Return ResourceManager.GetString("Res75_Prefix_Y", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res75_Prefix_Z() As String
        Get
            Return ResourceManager.GetString("Res75_Prefix_Z", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Alaem_02() As String
        Get
            Return ResourceManager.GetString("Res80_Alaem_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Alarm() As String
        Get
            Return ResourceManager.GetString("Res80_Alarm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Alarm_01() As String
        Get
            Return ResourceManager.GetString("Res80_Alarm_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Alarm_02() As String
        Get
            Return ResourceManager.GetString("Res80_Alarm_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_AlarmGroup_01() As String
        Get
            Return ResourceManager.GetString("Res80_AlarmGroup_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_AlarmGroup_02() As String
        Get
            Return ResourceManager.GetString("Res80_AlarmGroup_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_AlarmGroup_03() As String
        Get
            Return ResourceManager.GetString("Res80_AlarmGroup_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_AlarmGroup_04() As String
        Get
            Return ResourceManager.GetString("Res80_AlarmGroup_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_CombTrigg() As String
        Get
            Return ResourceManager.GetString("Res80_CombTrigg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Comm() As String
        Get
            Return ResourceManager.GetString("Res80_Comm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Commands() As String
        Get
            Return ResourceManager.GetString("Res80_Commands", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Connect() As String
        Get
            Return ResourceManager.GetString("Res80_Connect", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_ConnectFPC() As String
        Get
            Return ResourceManager.GetString("Res80_ConnectFPC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Counter_01() As String
        Get
            Return ResourceManager.GetString("Res80_Counter_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Counter_02() As String
        Get
            Return ResourceManager.GetString("Res80_Counter_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Counter_03() As String
        Get
            Return ResourceManager.GetString("Res80_Counter_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Counter_04() As String
        Get
            Return ResourceManager.GetString("Res80_Counter_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Counters() As String
        Get
            Return ResourceManager.GetString("Res80_Counters", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_CounterX_01() As String
        Get
            Return ResourceManager.GetString("Res80_CounterX_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_CounterX_02() As String
        Get
            Return ResourceManager.GetString("Res80_CounterX_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_CounterX_03() As String
        Get
            Return ResourceManager.GetString("Res80_CounterX_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_CounterX_04() As String
        Get
            Return ResourceManager.GetString("Res80_CounterX_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_DateTime() As String
        Get
            Return ResourceManager.GetString("Res80_DateTime", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Device_01() As String
        Get
            Return ResourceManager.GetString("Res80_Device_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Device_02() As String
        Get
            Return ResourceManager.GetString("Res80_Device_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Device_03() As String
        Get
            Return ResourceManager.GetString("Res80_Device_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Device_04() As String
        Get
            Return ResourceManager.GetString("Res80_Device_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Devices_485() As String
        Get
            Return ResourceManager.GetString("Res80_Devices_485", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Devices_IR() As String
        Get
            Return ResourceManager.GetString("Res80_Devices_IR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_DigitTrig() As String
        Get
            Return ResourceManager.GetString("Res80_DigitTrig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Display() As String
        Get
            Return ResourceManager.GetString("Res80_Display", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_DistRec() As String
        Get
            Return ResourceManager.GetString("Res80_DistRec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Energy() As String
        Get
            Return ResourceManager.GetString("Res80_Energy", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_EtherTrig() As String
        Get
            Return ResourceManager.GetString("Res80_EtherTrig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_EventTrig() As String
        Get
            Return ResourceManager.GetString("Res80_EventTrig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Extend_01() As String
        Get
            Return ResourceManager.GetString("Res80_Extend_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Extend_02() As String
        Get
            Return ResourceManager.GetString("Res80_Extend_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Extend_03() As String
        Get
            Return ResourceManager.GetString("Res80_Extend_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Extend_04() As String
        Get
            Return ResourceManager.GetString("Res80_Extend_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_ExternalTrig() As String
        Get
            Return ResourceManager.GetString("Res80_ExternalTrig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_FastTrendRec() As String
        Get
            Return ResourceManager.GetString("Res80_FastTrendRec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_FastTrendRec1() As String
        Get
            Return ResourceManager.GetString("Res80_FastTrendRec1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_FastTrendRec2() As String
        Get
            Return ResourceManager.GetString("Res80_FastTrendRec2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_FastTrendRec3() As String
        Get
            Return ResourceManager.GetString("Res80_FastTrendRec3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_FastTrendRec4() As String
        Get
            Return ResourceManager.GetString("Res80_FastTrendRec4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_FastTrendRec5() As String
        Get
            Return ResourceManager.GetString("Res80_FastTrendRec5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_FastTrendRec6() As String
        Get
            Return ResourceManager.GetString("Res80_FastTrendRec6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_FastTrendRec7() As String
        Get
            Return ResourceManager.GetString("Res80_FastTrendRec7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_FastTrendRec8() As String
        Get
            Return ResourceManager.GetString("Res80_FastTrendRec8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_FuncKeys() As String
        Get
            Return ResourceManager.GetString("Res80_FuncKeys", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_General() As String
        Get
            Return ResourceManager.GetString("Res80_General", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_GeneralSub() As String
        Get
            Return ResourceManager.GetString("Res80_GeneralSub", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_GPRS() As String
        Get
            Return ResourceManager.GetString("Res80_GPRS", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_GSM() As String
        Get
            Return ResourceManager.GetString("Res80_GSM", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_GSM_Mess() As String
        Get
            Return ResourceManager.GetString("Res80_GSM_Mess", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_GUI() As String
        Get
            Return ResourceManager.GetString("Res80_GUI", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Holidays() As String
        Get
            Return ResourceManager.GetString("Res80_Holidays", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Indicator_01() As String
        Get
            Return ResourceManager.GetString("Res80_Indicator_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Indicator_02() As String
        Get
            Return ResourceManager.GetString("Res80_Indicator_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Indicator_03() As String
        Get
            Return ResourceManager.GetString("Res80_Indicator_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Indicator_04() As String
        Get
            Return ResourceManager.GetString("Res80_Indicator_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Indicators() As String
        Get
            Return ResourceManager.GetString("Res80_Indicators", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_IO() As String
        Get
            Return ResourceManager.GetString("Res80_IO", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_IOmodule_01() As String
        Get
            Return ResourceManager.GetString("Res80_IOmodule_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_IOmodule_02() As String
        Get
            Return ResourceManager.GetString("Res80_IOmodule_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_IOmodule_03() As String
        Get
            Return ResourceManager.GetString("Res80_IOmodule_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_IOmodule_04() As String
        Get
            Return ResourceManager.GetString("Res80_IOmodule_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_IOmodule_A() As String
        Get
            Return ResourceManager.GetString("Res80_IOmodule_A", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_IOmodule_B() As String
        Get
            Return ResourceManager.GetString("Res80_IOmodule_B", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_IOmodule_C() As String
        Get
            Return ResourceManager.GetString("Res80_IOmodule_C", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_LogBase_1() As String
        Get
            Return ResourceManager.GetString("Res80_LogBase_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_LogBase_2() As String
        Get
            Return ResourceManager.GetString("Res80_LogBase_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_LogBase_3() As String
        Get
            Return ResourceManager.GetString("Res80_LogBase_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_LogBase_4() As String
        Get
            Return ResourceManager.GetString("Res80_LogBase_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_LogicFunc() As String
        Get
            Return ResourceManager.GetString("Res80_LogicFunc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_LogicInput() As String
        Get
            Return ResourceManager.GetString("Res80_LogicInput", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Memory() As String
        Get
            Return ResourceManager.GetString("Res80_Memory", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Memory784() As String
        Get
            Return ResourceManager.GetString("Res80_Memory784", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_MemorySD() As String
        Get
            Return ResourceManager.GetString("Res80_MemorySD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Other() As String
        Get
            Return ResourceManager.GetString("Res80_Other", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pointer() As String
        Get
            Return ResourceManager.GetString("Res80_Pointer", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_PqRec() As String
        Get
            Return ResourceManager.GetString("Res80_PqRec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_ARC() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_ARC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Asym() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Asym", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_BUC_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_BUC_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_BUC_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_BUC_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_CB() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_CB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Current() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Current", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Curves() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Curves", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_DIFF() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_DIFF", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_EXT_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_EXT_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_EXT_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_EXT_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Freq() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Freq", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_IR_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_IR_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_IR_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_IR_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Load() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Load", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Log_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Log_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Log_10() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Log_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Log_11() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Log_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Log_12() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Log_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Log_13() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Log_13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Log_14() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Log_14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Log_15() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Log_15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Log_16() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Log_16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Log_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Log_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Log_3() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Log_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Log_4() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Log_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Log_5() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Log_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Log_6() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Log_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Log_7() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Log_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Log_8() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Log_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Log_9() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Log_9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_LoM() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_LoM", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_LR() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_LR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_MC() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_MC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_MTO() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_MTO", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_NS_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_NS_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_NS_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_NS_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_NSOC() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_NSOC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_NSOC1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_NSOC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_NSOC2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_NSOC2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_NSOV() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_NSOV", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_NVD_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_NVD_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_NVD_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_NVD_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_NVD_3() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_NVD_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_NVD_4() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_NVD_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_OC_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_OC_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_OC_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_OC_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_OC_3() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_OC_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_OC_4() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_OC_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_OCE_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_OCE_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_OCE_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_OCE_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_OCE_3() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_OCE_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_OCE_4() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_OCE_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_OF_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_OF_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_OF_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_OF_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_OPP_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_OPP_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_OPP_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_OPP_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_OPQ() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_OPQ", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_OV_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_OV_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_OV_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_OV_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_PrgLog() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_PrgLog", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_PSUV_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_PSUV_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_PSUV_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_PSUV_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_REF_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_REF_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_REF_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_REF_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_ROC_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_ROC_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_RUV() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_RUV", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_SC() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_SC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_SPH() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_SPH", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_TB() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_TB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_TCS() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_TCS", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_TM() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_TM", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_TO() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_TO", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_TSW_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_TSW_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_TSW_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_TSW_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_UC_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_UC_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_UF_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_UF_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_UF_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_UF_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_UF_3() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_UF_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_UF_4() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_UF_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_UPP_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_UPP_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_UPP_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_UPP_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_UV_1() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_UV_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_UV_2() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_UV_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Variables() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Variables", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Pr_Voltage() As String
        Get
            Return ResourceManager.GetString("Res80_Pr_Voltage", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Profile_01() As String
        Get
            Return ResourceManager.GetString("Res80_Profile_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Profile_02() As String
        Get
            Return ResourceManager.GetString("Res80_Profile_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Profile_03() As String
        Get
            Return ResourceManager.GetString("Res80_Profile_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Profile_04() As String
        Get
            Return ResourceManager.GetString("Res80_Profile_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Profile_05() As String
        Get
            Return ResourceManager.GetString("Res80_Profile_05", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Protection() As String
        Get
            Return ResourceManager.GetString("Res80_Protection", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_ProtObj() As String
        Get
            Return ResourceManager.GetString("Res80_ProtObj", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_PulseIn_01() As String
        Get
            Return ResourceManager.GetString("Res80_PulseIn_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_PulseIn_02() As String
        Get
            Return ResourceManager.GetString("Res80_PulseIn_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_PulseIn_03() As String
        Get
            Return ResourceManager.GetString("Res80_PulseIn_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_PulseIn_04() As String
        Get
            Return ResourceManager.GetString("Res80_PulseIn_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_PulseOut_01() As String
        Get
            Return ResourceManager.GetString("Res80_PulseOut_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_PulseOut_02() As String
        Get
            Return ResourceManager.GetString("Res80_PulseOut_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_PulseRepl() As String
        Get
            Return ResourceManager.GetString("Res80_PulseRepl", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Push() As String
        Get
            Return ResourceManager.GetString("Res80_Push", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Q_Changes() As String
        Get
            Return ResourceManager.GetString("Res80_Q_Changes", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Q_Events() As String
        Get
            Return ResourceManager.GetString("Res80_Q_Events", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Q_Harmonics() As String
        Get
            Return ResourceManager.GetString("Res80_Q_Harmonics", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Q_InterHar() As String
        Get
            Return ResourceManager.GetString("Res80_Q_InterHar", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Q_VarF() As String
        Get
            Return ResourceManager.GetString("Res80_Q_VarF", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Q_VarV() As String
        Get
            Return ResourceManager.GetString("Res80_Q_VarV", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Quality() As String
        Get
            Return ResourceManager.GetString("Res80_Quality", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Recorder_A() As String
        Get
            Return ResourceManager.GetString("Res80_Recorder_A", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Recorder_B() As String
        Get
            Return ResourceManager.GetString("Res80_Recorder_B", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Recorder_C() As String
        Get
            Return ResourceManager.GetString("Res80_Recorder_C", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Recorder_D() As String
        Get
            Return ResourceManager.GetString("Res80_Recorder_D", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Recorders() As String
        Get
            Return ResourceManager.GetString("Res80_Recorders", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Relay_01() As String
        Get
            Return ResourceManager.GetString("Res80_Relay_01", resourceCulture)
        End Get
    End Property
End Class
