Partial Friend Class ResourcesRENMENO_en_EN

    Friend Shared ReadOnly Property Sett_C_ConRes() As String
        Get
            Return ResourceManager.GetString("Sett_C_ConRes", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_CT_Con() As String
        Get
            Return ResourceManager.GetString("Sett_C_CT_Con", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_CT_Con1() As String
        Get
            Return ResourceManager.GetString("Sett_C_CT_Con1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_CT_Con2() As String
        Get
            Return ResourceManager.GetString("Sett_C_CT_Con2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_CT_Reg() As String
        Get
            Return ResourceManager.GetString("Sett_C_CT_Reg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_FreqN() As String
        Get
            Return ResourceManager.GetString("Sett_C_FreqN", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_InpMap() As String
        Get
            Return ResourceManager.GetString("Sett_C_InpMap", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_R_Zero() As String
        Get
            Return ResourceManager.GetString("Sett_C_R_Zero", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_TTD_Lim() As String
        Get
            Return ResourceManager.GetString("Sett_C_TTD_Lim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_U_LI_1() As String
        Get
            Return ResourceManager.GetString("Sett_C_U_LI_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_U_LI_2() As String
        Get
            Return ResourceManager.GetString("Sett_C_U_LI_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_U_LI_3() As String
        Get
            Return ResourceManager.GetString("Sett_C_U_LI_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_U_LI_4() As String
        Get
            Return ResourceManager.GetString("Sett_C_U_LI_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_V_Auto_R() As String
        Get
            Return ResourceManager.GetString("Sett_C_V_Auto_R", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_V_Prim() As String
        Get
            Return ResourceManager.GetString("Sett_C_V_Prim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_V_Range() As String
        Get
            Return ResourceManager.GetString("Sett_C_V_Range", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_V_Sec() As String
        Get
            Return ResourceManager.GetString("Sett_C_V_Sec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_D_Device1() As String
        Get
            Return ResourceManager.GetString("Sett_D_Device1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_D_Device2() As String
        Get
            Return ResourceManager.GetString("Sett_D_Device2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_D_DevType() As String
        Get
            Return ResourceManager.GetString("Sett_D_DevType", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_D_DscType() As String
        Get
            Return ResourceManager.GetString("Sett_D_DscType", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_D_EnCnt() As String
        Get
            Return ResourceManager.GetString("Sett_D_EnCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_D_ExRelay() As String
        Get
            Return ResourceManager.GetString("Sett_D_ExRelay", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_D_NetProp() As String
        Get
            Return ResourceManager.GetString("Sett_D_NetProp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input1() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input10() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input11() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input12() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input13() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input14() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input15() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input16() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input17() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input18() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input19() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input2() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input20() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input21() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input22() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input23() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input24() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input25() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input26() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input27() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input28() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input29() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input3() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input30() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input4() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input5() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input6() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input7() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input8() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DI_Input9() As String
        Get
            Return ResourceManager.GetString("Sett_DI_Input9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DigOut() As String
        Get
            Return ResourceManager.GetString("Sett_DigOut", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DO_Out1() As String
        Get
            Return ResourceManager.GetString("Sett_DO_Out1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DO_Out10() As String
        Get
            Return ResourceManager.GetString("Sett_DO_Out10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DO_Out11() As String
        Get
            Return ResourceManager.GetString("Sett_DO_Out11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DO_Out12() As String
        Get
            Return ResourceManager.GetString("Sett_DO_Out12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DO_Out2() As String
        Get
            Return ResourceManager.GetString("Sett_DO_Out2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DO_Out3() As String
        Get
            Return ResourceManager.GetString("Sett_DO_Out3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DO_Out4() As String
        Get
            Return ResourceManager.GetString("Sett_DO_Out4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DO_Out5() As String
        Get
            Return ResourceManager.GetString("Sett_DO_Out5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DO_Out6() As String
        Get
            Return ResourceManager.GetString("Sett_DO_Out6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DO_Out7() As String
        Get
            Return ResourceManager.GetString("Sett_DO_Out7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DO_Out8() As String
        Get
            Return ResourceManager.GetString("Sett_DO_Out8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_DO_Out9() As String
        Get
            Return ResourceManager.GetString("Sett_DO_Out9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cntr1() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cntr1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cntr2() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cntr2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cntr3() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cntr3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cntr4() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cntr4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cntr5() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cntr5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cntr6() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cntr6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cntr7() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cntr7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cntr8() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cntr8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cost_T1() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cost_T1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cost_T1a() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cost_T1a", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cost_T1b() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cost_T1b", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cost_T2() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cost_T2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cost_T2a() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cost_T2a", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cost_T2b() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cost_T2b", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cost_T3() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cost_T3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cost_T3a() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cost_T3a", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cost_T3b() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cost_T3b", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cost_T4() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cost_T4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cost_T4a() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cost_T4a", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Cost_T4b() As String
        Get
            Return ResourceManager.GetString("Sett_E_Cost_T4b", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Div1() As String
        Get
            Return ResourceManager.GetString("Sett_E_Div1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Div71() As String
        Get
            Return ResourceManager.GetString("Sett_E_Div71", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_En1() As String
        Get
            Return ResourceManager.GetString("Sett_E_En1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Exp() As String
        Get
            Return ResourceManager.GetString("Sett_E_Exp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_ExpC() As String
        Get
            Return ResourceManager.GetString("Sett_E_ExpC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_ExpP() As String
        Get
            Return ResourceManager.GetString("Sett_E_ExpP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_LED_Cnt() As String
        Get
            Return ResourceManager.GetString("Sett_E_LED_Cnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_LED_Len() As String
        Get
            Return ResourceManager.GetString("Sett_E_LED_Len", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_LED_NoP() As String
        Get
            Return ResourceManager.GetString("Sett_E_LED_NoP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_PO1() As String
        Get
            Return ResourceManager.GetString("Sett_E_PO1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Q_Cal() As String
        Get
            Return ResourceManager.GetString("Sett_E_Q_Cal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Tarif() As String
        Get
            Return ResourceManager.GetString("Sett_E_Tarif", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_E_Tarife1() As String
        Get
            Return ResourceManager.GetString("Sett_E_Tarife1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_A_AutoRang() As String
        Get
            Return ResourceManager.GetString("Sett_I_A_AutoRang", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_A_Calib() As String
        Get
            Return ResourceManager.GetString("Sett_I_A_Calib", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_A_Nominal() As String
        Get
            Return ResourceManager.GetString("Sett_I_A_Nominal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Accuracy() As String
        Get
            Return ResourceManager.GetString("Sett_I_Accuracy", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Blocks() As String
        Get
            Return ResourceManager.GetString("Sett_I_Blocks", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_CheckSum() As String
        Get
            Return ResourceManager.GetString("Sett_I_CheckSum", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Comm() As String
        Get
            Return ResourceManager.GetString("Sett_I_Comm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Comm_850() As String
        Get
            Return ResourceManager.GetString("Sett_I_Comm_850", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Comm1() As String
        Get
            Return ResourceManager.GetString("Sett_I_Comm1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Comm2() As String
        Get
            Return ResourceManager.GetString("Sett_I_Comm2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Comm3() As String
        Get
            Return ResourceManager.GetString("Sett_I_Comm3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Comm4() As String
        Get
            Return ResourceManager.GetString("Sett_I_Comm4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_ComProt() As String
        Get
            Return ResourceManager.GetString("Sett_I_ComProt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_DigRng() As String
        Get
            Return ResourceManager.GetString("Sett_I_DigRng", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Display() As String
        Get
            Return ResourceManager.GetString("Sett_I_Display", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_f400Hz() As String
        Get
            Return ResourceManager.GetString("Sett_I_f400Hz", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_HardVer() As String
        Get
            Return ResourceManager.GetString("Sett_I_HardVer", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_HouseType() As String
        Get
            Return ResourceManager.GetString("Sett_I_HouseType", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Lang_Pack() As String
        Get
            Return ResourceManager.GetString("Sett_I_Lang_Pack", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_MAC() As String
        Get
            Return ResourceManager.GetString("Sett_I_MAC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Max_A() As String
        Get
            Return ResourceManager.GetString("Sett_I_Max_A", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Max_R() As String
        Get
            Return ResourceManager.GetString("Sett_I_Max_R", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Max_V() As String
        Get
            Return ResourceManager.GetString("Sett_I_Max_V", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_MeasInp() As String
        Get
            Return ResourceManager.GetString("Sett_I_MeasInp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Memory() As String
        Get
            Return ResourceManager.GetString("Sett_I_Memory", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_MemorySD() As String
        Get
            Return ResourceManager.GetString("Sett_I_MemorySD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_OrderNo() As String
        Get
            Return ResourceManager.GetString("Sett_I_OrderNo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Out_01() As String
        Get
            Return ResourceManager.GetString("Sett_I_Out_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Out_02() As String
        Get
            Return ResourceManager.GetString("Sett_I_Out_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Out_03() As String
        Get
            Return ResourceManager.GetString("Sett_I_Out_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Out_04() As String
        Get
            Return ResourceManager.GetString("Sett_I_Out_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Out_05() As String
        Get
            Return ResourceManager.GetString("Sett_I_Out_05", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Out_A() As String
        Get
            Return ResourceManager.GetString("Sett_I_Out_A", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Out_B() As String
        Get
            Return ResourceManager.GetString("Sett_I_Out_B", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Out_C() As String
        Get
            Return ResourceManager.GetString("Sett_I_Out_C", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Output() As String
        Get
            Return ResourceManager.GetString("Sett_I_Output", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_SenType() As String
        Get
            Return ResourceManager.GetString("Sett_I_SenType", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_SerNo() As String
        Get
            Return ResourceManager.GetString("Sett_I_SerNo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_SoftVer() As String
        Get
            Return ResourceManager.GetString("Sett_I_SoftVer", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_SoftVerCom() As String
        Get
            Return ResourceManager.GetString("Sett_I_SoftVerCom", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_SoftVerTFT() As String
        Get
            Return ResourceManager.GetString("Sett_I_SoftVerTFT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Supply() As String
        Get
            Return ResourceManager.GetString("Sett_I_Supply", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_SW_Config() As String
        Get
            Return ResourceManager.GetString("Sett_I_SW_Config", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_SW_WiFi_1() As String
        Get
            Return ResourceManager.GetString("Sett_I_SW_WiFi_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_SW_WiFi_2() As String
        Get
            Return ResourceManager.GetString("Sett_I_SW_WiFi_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Time_Cal() As String
        Get
            Return ResourceManager.GetString("Sett_I_Time_Cal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Time_Set() As String
        Get
            Return ResourceManager.GetString("Sett_I_Time_Set", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Time_Upg() As String
        Get
            Return ResourceManager.GetString("Sett_I_Time_Upg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_Type() As String
        Get
            Return ResourceManager.GetString("Sett_I_Type", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_V_AutoRang() As String
        Get
            Return ResourceManager.GetString("Sett_I_V_AutoRang", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_V_Calib() As String
        Get
            Return ResourceManager.GetString("Sett_I_V_Calib", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_ZW_DSK() As String
        Get
            Return ResourceManager.GetString("Sett_I_ZW_DSK", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_I_ZW_Freq() As String
        Get
            Return ResourceManager.GetString("Sett_I_ZW_Freq", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_ARC_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_ARC_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_BUC_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_BUC_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_CB_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_CB_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_DIFF_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_DIFF_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_EXT_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_EXT_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_IR_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_IR_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_LR_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_LR_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_MC_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_MC_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_MTO_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_MTO_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_NS_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_NS_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_NSOV_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_NSOV_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_NVD_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_NVD_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_OC_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_OC_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_OCE_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_OCE_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_OF_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_OF_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_OPP_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_OPP_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_OPQ_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_OPQ_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_OV_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_OV_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_PSUV_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_PSUV_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_REF_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_REF_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_ROC_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_ROC_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_ROV_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_ROV_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_RUV_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_RUV_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_SC_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_SC_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_SPH_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_SPH_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_TCS_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_TCS_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_TM_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_TM_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_TO_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_TO_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_TSW_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_TSW_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_UC_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_UC_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_UF_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_UF_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_UPP_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_UPP_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_IP_UV_Ins() As String
        Get
            Return ResourceManager.GetString("Sett_IP_UV_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_103_CAA() As String
        Get
            Return ResourceManager.GetString("Sett_K_103_CAA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_103_ConCom() As String
        Get
            Return ResourceManager.GetString("Sett_K_103_ConCom", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_103_IEC103() As String
        Get
            Return ResourceManager.GetString("Sett_K_103_IEC103", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_103_Meas() As String
        Get
            Return ResourceManager.GetString("Sett_K_103_Meas", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_103_Period() As String
        Get
            Return ResourceManager.GetString("Sett_K_103_Period", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_103_Prot() As String
        Get
            Return ResourceManager.GetString("Sett_K_103_Prot", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_103_Super() As String
        Get
            Return ResourceManager.GetString("Sett_K_103_Super", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_103_Swg() As String
        Get
            Return ResourceManager.GetString("Sett_K_103_Swg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_103_Sync() As String
        Get
            Return ResourceManager.GetString("Sett_K_103_Sync", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_Adr_DNP() As String
        Get
            Return ResourceManager.GetString("Sett_K_Adr_DNP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_Adr_IP() As String
        Get
            Return ResourceManager.GetString("Sett_K_Adr_IP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_Adr_Mod() As String
        Get
            Return ResourceManager.GetString("Sett_K_Adr_Mod", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_CAN_Baud() As String
        Get
            Return ResourceManager.GetString("Sett_K_CAN_Baud", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_CAN_Heart() As String
        Get
            Return ResourceManager.GetString("Sett_K_CAN_Heart", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_CAN_ID() As String
        Get
            Return ResourceManager.GetString("Sett_K_CAN_ID", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_CAN_Open() As String
        Get
            Return ResourceManager.GetString("Sett_K_CAN_Open", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_CAN_PDO1C() As String
        Get
            Return ResourceManager.GetString("Sett_K_CAN_PDO1C", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_CAN_PDO1T() As String
        Get
            Return ResourceManager.GetString("Sett_K_CAN_PDO1T", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_CAN_PDO2C() As String
        Get
            Return ResourceManager.GetString("Sett_K_CAN_PDO2C", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_CAN_PDO2T() As String
        Get
            Return ResourceManager.GetString("Sett_K_CAN_PDO2T", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_CAN_PDO3C() As String
        Get
            Return ResourceManager.GetString("Sett_K_CAN_PDO3C", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_CAN_PDO3T() As String
        Get
            Return ResourceManager.GetString("Sett_K_CAN_PDO3T", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_CAN_SYNC() As String
        Get
            Return ResourceManager.GetString("Sett_K_CAN_SYNC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_DataB() As String
        Get
            Return ResourceManager.GetString("Sett_K_DataB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_Def_Ruter() As String
        Get
            Return ResourceManager.GetString("Sett_K_Def_Ruter", resourceCulture)
        End Get
    End Property
End Class
