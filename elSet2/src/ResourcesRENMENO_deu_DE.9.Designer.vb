Partial Friend Class ResourcesRENMENO_deu_DE
    Inherits Object

    Friend Shared ReadOnly Property Sett_PF_DRC_DI9() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DO1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DO1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DO10() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DO10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DO11() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DO11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DO12() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DO12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DO2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DO2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DO3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DO3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DO4() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DO4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DO5() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DO5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DO6() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DO6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DO7() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DO7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DO8() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DO8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DO9() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DO9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_Pck() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_Pck", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_Pre() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_Pre", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_Rate() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_Rate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_Trip() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_Trip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DrDel() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DrDel", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DrDelm() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DrDelm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DrRat() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DrRat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DrRatHz() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DrRatHz", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Duration() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Duration", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Enabled() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Enabled", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_FB1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_FB1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_FB2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_FB2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_FB3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_FB3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_FBAR1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_FBAR1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_FBAR2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_FBAR2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_FBAR3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_FBAR3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Freq() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Freq", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_GFD() As String
        Get
            Return ResourceManager.GetString("Sett_PF_GFD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_GFD_Dly() As String
        Get
            Return ResourceManager.GetString("Sett_PF_GFD_Dly", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_GFD_Enb() As String
        Get
            Return ResourceManager.GetString("Sett_PF_GFD_Enb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Group() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Group", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_GroupA() As String
        Get
            Return ResourceManager.GetString("Sett_PF_GroupA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_GroupB() As String
        Get
            Return ResourceManager.GetString("Sett_PF_GroupB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_HighT() As String
        Get
            Return ResourceManager.GetString("Sett_PF_HighT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Hot2Cold() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Hot2Cold", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_HotLevel() As String
        Get
            Return ResourceManager.GetString("Sett_PF_HotLevel", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_HotStart() As String
        Get
            Return ResourceManager.GetString("Sett_PF_HotStart", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_HTC() As String
        Get
            Return ResourceManager.GetString("Sett_PF_HTC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_HTM() As String
        Get
            Return ResourceManager.GetString("Sett_PF_HTM", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_I_Prim() As String
        Get
            Return ResourceManager.GetString("Sett_PF_I_Prim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_IDMT() As String
        Get
            Return ResourceManager.GetString("Sett_PF_IDMT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ILC_Bay() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ILC_Bay", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ILC_DbOpe() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ILC_DbOpe", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ILC_I2t() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ILC_I2t", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ILC_Max() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ILC_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ILC_MaxI() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ILC_MaxI", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ILC_Stat() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ILC_Stat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ILC_Syn() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ILC_Syn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ILC_Sys() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ILC_Sys", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ImTrip() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ImTrip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_InCur() As String
        Get
            Return ResourceManager.GetString("Sett_PF_InCur", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Inhibit1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Inhibit1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Inhibit2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Inhibit2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Inhibit3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Inhibit3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Input() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Input", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Input1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Input1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Input2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Input2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Input3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Input3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Input4() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Input4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Input5() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Input5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Input6() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Input6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Inputs() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Inputs", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Inrush() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Inrush", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_IntObj() As String
        Get
            Return ResourceManager.GetString("Sett_PF_IntObj", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_InVolt() As String
        Get
            Return ResourceManager.GetString("Sett_PF_InVolt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_IR_Pick() As String
        Get
            Return ResourceManager.GetString("Sett_PF_IR_Pick", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_IR_SoA() As String
        Get
            Return ResourceManager.GetString("Sett_PF_IR_SoA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_IR_SoB() As String
        Get
            Return ResourceManager.GetString("Sett_PF_IR_SoB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_K_fact() As String
        Get
            Return ResourceManager.GetString("Sett_PF_K-fact", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_L1_1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_L1_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_L1_2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_L1_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_L1_3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_L1_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_L2_1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_L2_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_L2_2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_L2_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_L2_3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_L2_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_L3_1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_L3_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_L3_2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_L3_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_L3_3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_L3_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_01() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_02() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_03() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_04() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_05() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_05", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_06() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_06", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_07() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_07", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_08() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_08", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_09() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_09", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_10() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_11() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_12() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_13() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_14() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_15() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_16() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_17() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_18() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_19() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_20() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_21() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_22() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_23() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_24() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_25() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_26() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_27() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_28() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_29() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_30() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LB_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LB_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Level() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Level", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LevelIp() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LevelIp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LG_Fun1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LG_Fun1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LG_Fun2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LG_Fun2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LG_Fun3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LG_Fun3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LG_Fun4() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LG_Fun4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LG_Fun5() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LG_Fun5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Live() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Live", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LnBase1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LnBase1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LnBase2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LnBase2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LnSlp1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LnSlp1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LnSlp2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LnSlp2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LocAllow() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LocAllow", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Lock() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Lock", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Lock1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Lock1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LogTime() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LogTime", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_LR() As String
        Get
            Return ResourceManager.GetString("Sett_PF_LR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_MaxC() As String
        Get
            Return ResourceManager.GetString("Sett_PF_MaxC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_MaxDur() As String
        Get
            Return ResourceManager.GetString("Sett_PF_MaxDur", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_MaxFi() As String
        Get
            Return ResourceManager.GetString("Sett_PF_MaxFi", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_MaxI() As String
        Get
            Return ResourceManager.GetString("Sett_PF_MaxI", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_MaxT() As String
        Get
            Return ResourceManager.GetString("Sett_PF_MaxT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_MaxThCur() As String
        Get
            Return ResourceManager.GetString("Sett_PF_MaxThCur", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_MaxTime() As String
        Get
            Return ResourceManager.GetString("Sett_PF_MaxTime", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_MinC() As String
        Get
            Return ResourceManager.GetString("Sett_PF_MinC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_MinPuTime() As String
        Get
            Return ResourceManager.GetString("Sett_PF_MinPuTime", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_MinPwr() As String
        Get
            Return ResourceManager.GetString("Sett_PF_MinPwr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_MinU() As String
        Get
            Return ResourceManager.GetString("Sett_PF_MinU", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Mode() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Mode", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_OPC_Max() As String
        Get
            Return ResourceManager.GetString("Sett_PF_OPC_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Open() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Open", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_OpenAlow() As String
        Get
            Return ResourceManager.GetString("Sett_PF_OpenAlow", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_OpenBloc() As String
        Get
            Return ResourceManager.GetString("Sett_PF_OpenBloc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_OpenLine() As String
        Get
            Return ResourceManager.GetString("Sett_PF_OpenLine", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Oper() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Oper", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_OperMod() As String
        Get
            Return ResourceManager.GetString("Sett_PF_OperMod", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_OperTout() As String
        Get
            Return ResourceManager.GetString("Sett_PF_OperTout", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_OPS_Nom() As String
        Get
            Return ResourceManager.GetString("Sett_PF_OPS_Nom", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Outputs() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Outputs", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_PB() As String
        Get
            Return ResourceManager.GetString("Sett_PF_PB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_PB1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_PB1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_PB2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_PB2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_PB3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_PB3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_PhSeq() As String
        Get
            Return ResourceManager.GetString("Sett_PF_PhSeq", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_PickDel() As String
        Get
            Return ResourceManager.GetString("Sett_PF_PickDel", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Pickup() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Pickup", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Pickup_Hs() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Pickup_Hs", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Pickup_Hz() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Pickup_Hz", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Pickup_Sn() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Pickup_Sn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_PickupIn() As String
        Get
            Return ResourceManager.GetString("Sett_PF_PickupIn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_PickupUn() As String
        Get
            Return ResourceManager.GetString("Sett_PF_PickupUn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_PltIe() As String
        Get
            Return ResourceManager.GetString("Sett_PF_PltIe", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_PltIL() As String
        Get
            Return ResourceManager.GetString("Sett_PF_PltIL", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Priority() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Priority", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Probe1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Probe1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Probe2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Probe2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Probe3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Probe3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Probe4() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Probe4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Probe5() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Probe5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Probe6() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Probe6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Probe7() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Probe7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Probe8() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Probe8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Progress1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Progress1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Progress2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Progress2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Progress3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Progress3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Progress4() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Progress4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Progress5() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Progress5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Pulse() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Pulse", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_RCA() As String
        Get
            Return ResourceManager.GetString("Sett_PF_RCA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_RCAfi() As String
        Get
            Return ResourceManager.GetString("Sett_PF_RCAfi", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_RCAu() As String
        Get
            Return ResourceManager.GetString("Sett_PF_RCAu", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Ready() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Ready", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Ready1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Ready1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Ready2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Ready2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Ready3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Ready3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Ready4() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Ready4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ReadyVal() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ReadyVal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_RecTime() As String
        Get
            Return ResourceManager.GetString("Sett_PF_RecTime", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_RunTimeC() As String
        Get
            Return ResourceManager.GetString("Sett_PF_RunTimeC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Sbinp() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Sbinp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_SerFac() As String
        Get
            Return ResourceManager.GetString("Sett_PF_SerFac", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_SerFact() As String
        Get
            Return ResourceManager.GetString("Sett_PF_SerFact", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_SerFact1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_SerFact1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Side1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Side1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Side2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Side2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Source() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Source", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Source2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Source2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_StaCur() As String
        Get
            Return ResourceManager.GetString("Sett_PF_StaCur", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_StaCurU() As String
        Get
            Return ResourceManager.GetString("Sett_PF_StaCurU", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Stall() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Stall", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Stall1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Stall1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Start() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Start", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Start1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Start1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_StartPer() As String
        Get
            Return ResourceManager.GetString("Sett_PF_StartPer", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_StartPerC() As String
        Get
            Return ResourceManager.GetString("Sett_PF_StartPerC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_StatClose() As String
        Get
            Return ResourceManager.GetString("Sett_PF_StatClose", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_StatOpen() As String
        Get
            Return ResourceManager.GetString("Sett_PF_StatOpen", resourceCulture)
        End Get
    End Property
End Class
