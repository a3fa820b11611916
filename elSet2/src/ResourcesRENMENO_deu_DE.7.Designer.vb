Partial Friend Class ResourcesRENMENO_deu_DE
    Inherits Object

    Friend Shared ReadOnly Property Sett_K_DNS_Prim() As String
        Get
            Return ResourceManager.GetString("Sett_K_DNS_Prim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_DNS_Sec() As String
        Get
            Return ResourceManager.GetString("Sett_K_DNS_Sec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_EthPort() As String
        Get
            Return ResourceManager.GetString("Sett_K_EthPort", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_HostName() As String
        Get
            Return ResourceManager.GetString("Sett_K_HostName", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_M_Adr_Pr() As String
        Get
            Return ResourceManager.GetString("Sett_K_M_Adr_Pr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_M_Adr_Sec() As String
        Get
            Return ResourceManager.GetString("Sett_K_M_Adr_Sec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_Modbus_T() As String
        Get
            Return ResourceManager.GetString("Sett_K_Modbus_T", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_NTP_Serv1() As String
        Get
            Return ResourceManager.GetString("Sett_K_NTP_Serv1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_NTP_Serv2() As String
        Get
            Return ResourceManager.GetString("Sett_K_NTP_Serv2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_NTP_Serv3() As String
        Get
            Return ResourceManager.GetString("Sett_K_NTP_Serv3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_NTP_Serv4() As String
        Get
            Return ResourceManager.GetString("Sett_K_NTP_Serv4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_NTP_Server() As String
        Get
            Return ResourceManager.GetString("Sett_K_NTP_Server", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_Parity() As String
        Get
            Return ResourceManager.GetString("Sett_K_Parity", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_PB_Address() As String
        Get
            Return ResourceManager.GetString("Sett_K_PB_Address", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_PB_AdrStat() As String
        Get
            Return ResourceManager.GetString("Sett_K_PB_AdrStat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_PB_DiagFun() As String
        Get
            Return ResourceManager.GetString("Sett_K_PB_DiagFun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_PB_ParMast() As String
        Get
            Return ResourceManager.GetString("Sett_K_PB_ParMast", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_PB_ProfiB() As String
        Get
            Return ResourceManager.GetString("Sett_K_PB_ProfiB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_Port_IP() As String
        Get
            Return ResourceManager.GetString("Sett_K_Port_IP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_SerPort() As String
        Get
            Return ResourceManager.GetString("Sett_K_SerPort", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_StopB() As String
        Get
            Return ResourceManager.GetString("Sett_K_StopB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_Sub_Mask() As String
        Get
            Return ResourceManager.GetString("Sett_K_Sub_Mask", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_TimeSync() As String
        Get
            Return ResourceManager.GetString("Sett_K_TimeSync", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_WiFiNet() As String
        Get
            Return ResourceManager.GetString("Sett_K_WiFiNet", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_K_WiFiSsid() As String
        Get
            Return ResourceManager.GetString("Sett_K_WiFiSsid", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_C1_Format() As String
        Get
            Return ResourceManager.GetString("Sett_KP_C1_Format", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_C1_Resp() As String
        Get
            Return ResourceManager.GetString("Sett_KP_C1_Resp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_DataCl() As String
        Get
            Return ResourceManager.GetString("Sett_KP_DataCl", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_IP() As String
        Get
            Return ResourceManager.GetString("Sett_KP_IP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_L1_Gate() As String
        Get
            Return ResourceManager.GetString("Sett_KP_L1_Gate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_Link1() As String
        Get
            Return ResourceManager.GetString("Sett_KP_Link1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_Link2() As String
        Get
            Return ResourceManager.GetString("Sett_KP_Link2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_Link3() As String
        Get
            Return ResourceManager.GetString("Sett_KP_Link3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_P1_Delay() As String
        Get
            Return ResourceManager.GetString("Sett_KP_P1_Delay", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_P1_Period() As String
        Get
            Return ResourceManager.GetString("Sett_KP_P1_Period", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_P1_Plink() As String
        Get
            Return ResourceManager.GetString("Sett_KP_P1_Plink", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_P6_Delay() As String
        Get
            Return ResourceManager.GetString("Sett_KP_P6_Delay", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_P6_Period() As String
        Get
            Return ResourceManager.GetString("Sett_KP_P6_Period", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_P6_Plink() As String
        Get
            Return ResourceManager.GetString("Sett_KP_P6_Plink", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_P8_Delay() As String
        Get
            Return ResourceManager.GetString("Sett_KP_P8_Delay", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_P8_Period() As String
        Get
            Return ResourceManager.GetString("Sett_KP_P8_Period", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_P8_Plink() As String
        Get
            Return ResourceManager.GetString("Sett_KP_P8_Plink", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_Port() As String
        Get
            Return ResourceManager.GetString("Sett_KP_Port", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_KP_Time_Sync() As String
        Get
            Return ResourceManager.GetString("Sett_KP_Time_Sync", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_L_A0() As String
        Get
            Return ResourceManager.GetString("Sett_L_A0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_L_A1() As String
        Get
            Return ResourceManager.GetString("Sett_L_A1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_L_A2() As String
        Get
            Return ResourceManager.GetString("Sett_L_A2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_L_A3() As String
        Get
            Return ResourceManager.GetString("Sett_L_A3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_L_A4() As String
        Get
            Return ResourceManager.GetString("Sett_L_A4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_L_A5() As String
        Get
            Return ResourceManager.GetString("Sett_L_A5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_L_A6() As String
        Get
            Return ResourceManager.GetString("Sett_L_A6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_L_Exponent() As String
        Get
            Return ResourceManager.GetString("Sett_L_Exponent", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_L_Karakt() As String
        Get
            Return ResourceManager.GetString("Sett_L_Karakt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_L_Ojacanje() As String
        Get
            Return ResourceManager.GetString("Sett_L_Ojacanje", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_L_Polinom() As String
        Get
            Return ResourceManager.GetString("Sett_L_Polinom", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_L_X0() As String
        Get
            Return ResourceManager.GetString("Sett_L_X0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_L_X1() As String
        Get
            Return ResourceManager.GetString("Sett_L_X1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LCD_BL() As String
        Get
            Return ResourceManager.GetString("Sett_LCD_BL", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LCD_BL_Off() As String
        Get
            Return ResourceManager.GetString("Sett_LCD_BL_Off", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LCD_C1() As String
        Get
            Return ResourceManager.GetString("Sett_LCD_C1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LCD_C2() As String
        Get
            Return ResourceManager.GetString("Sett_LCD_C2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LCD_C3() As String
        Get
            Return ResourceManager.GetString("Sett_LCD_C3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LCD_Cont() As String
        Get
            Return ResourceManager.GetString("Sett_LCD_Cont", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LCD_Cycling() As String
        Get
            Return ResourceManager.GetString("Sett_LCD_Cycling", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LCD_Demo() As String
        Get
            Return ResourceManager.GetString("Sett_LCD_Demo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LCD_Mode() As String
        Get
            Return ResourceManager.GetString("Sett_LCD_Mode", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LCD_Params() As String
        Get
            Return ResourceManager.GetString("Sett_LCD_Params", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LCD_PopUp() As String
        Get
            Return ResourceManager.GetString("Sett_LCD_PopUp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LED() As String
        Get
            Return ResourceManager.GetString("Sett_LED", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LPR_Cnt_1() As String
        Get
            Return ResourceManager.GetString("Sett_LPR_Cnt_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LPR_Cnt_2() As String
        Get
            Return ResourceManager.GetString("Sett_LPR_Cnt_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LPR_Data_Typ() As String
        Get
            Return ResourceManager.GetString("Sett_LPR_Data_Typ", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LPR_Group() As String
        Get
            Return ResourceManager.GetString("Sett_LPR_Group", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LPR_IP_Bckup() As String
        Get
            Return ResourceManager.GetString("Sett_LPR_IP_Bckup", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LPR_IP_Main() As String
        Get
            Return ResourceManager.GetString("Sett_LPR_IP_Main", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LPR_IP_Proxy() As String
        Get
            Return ResourceManager.GetString("Sett_LPR_IP_Proxy", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LPR_Period() As String
        Get
            Return ResourceManager.GetString("Sett_LPR_Period", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LPR_Res_Mem() As String
        Get
            Return ResourceManager.GetString("Sett_LPR_Res_Mem", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_LPR_RX_Stat() As String
        Get
            Return ResourceManager.GetString("Sett_LPR_RX_Stat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Count() As String
        Get
            Return ResourceManager.GetString("Sett_M_Count", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Func_A() As String
        Get
            Return ResourceManager.GetString("Sett_M_Func_A", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Func_B() As String
        Get
            Return ResourceManager.GetString("Sett_M_Func_B", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Func_C() As String
        Get
            Return ResourceManager.GetString("Sett_M_Func_C", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Func_D() As String
        Get
            Return ResourceManager.GetString("Sett_M_Func_D", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_MD_A1() As String
        Get
            Return ResourceManager.GetString("Sett_M_MD_A1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_MD_A2() As String
        Get
            Return ResourceManager.GetString("Sett_M_MD_A2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_MD_A71() As String
        Get
            Return ResourceManager.GetString("Sett_M_MD_A71", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_MD_A72() As String
        Get
            Return ResourceManager.GetString("Sett_M_MD_A72", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Memory() As String
        Get
            Return ResourceManager.GetString("Sett_M_Memory", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_MemQ() As String
        Get
            Return ResourceManager.GetString("Sett_M_MemQ", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A1() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A10() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A11() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A12() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A13() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A14() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A15() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A16() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A17() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A18() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A19() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A2() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A20() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A21() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A22() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A23() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A24() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A25() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A26() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A27() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A28() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A29() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A3() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A30() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A31() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A32() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A32", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A4() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A5() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A6() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A7() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A8() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_A9() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_A9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_E1() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_E1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Rec_E2() As String
        Get
            Return ResourceManager.GetString("Sett_M_Rec_E2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_RecGrp() As String
        Get
            Return ResourceManager.GetString("Sett_M_RecGrp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_SD_Mode() As String
        Get
            Return ResourceManager.GetString("Sett_M_SD_Mode", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_SD_PuDly() As String
        Get
            Return ResourceManager.GetString("Sett_M_SD_PuDly", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_SD_PuLnk() As String
        Get
            Return ResourceManager.GetString("Sett_M_SD_PuLnk", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_SD_PuPer() As String
        Get
            Return ResourceManager.GetString("Sett_M_SD_PuPer", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_SD_Time() As String
        Get
            Return ResourceManager.GetString("Sett_M_SD_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Size() As String
        Get
            Return ResourceManager.GetString("Sett_M_Size", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Stat_1() As String
        Get
            Return ResourceManager.GetString("Sett_M_Stat_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Stat_2() As String
        Get
            Return ResourceManager.GetString("Sett_M_Stat_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Stat_3() As String
        Get
            Return ResourceManager.GetString("Sett_M_Stat_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Stat_4() As String
        Get
            Return ResourceManager.GetString("Sett_M_Stat_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Stat_5() As String
        Get
            Return ResourceManager.GetString("Sett_M_Stat_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Stat_6() As String
        Get
            Return ResourceManager.GetString("Sett_M_Stat_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Stat_8() As String
        Get
            Return ResourceManager.GetString("Sett_M_Stat_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Status() As String
        Get
            Return ResourceManager.GetString("Sett_M_Status", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_M_Time() As String
        Get
            Return ResourceManager.GetString("Sett_M_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_MQTT_Enb() As String
        Get
            Return ResourceManager.GetString("Sett_MQTT_Enb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_MQTT_Host() As String
        Get
            Return ResourceManager.GetString("Sett_MQTT_Host", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_MQTT_Int() As String
        Get
            Return ResourceManager.GetString("Sett_MQTT_Int", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_MQTT_Pass() As String
        Get
            Return ResourceManager.GetString("Sett_MQTT_Pass", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_MQTT_Port() As String
        Get
            Return ResourceManager.GetString("Sett_MQTT_Port", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_MQTT_Prot() As String
        Get
            Return ResourceManager.GetString("Sett_MQTT_Prot", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_MQTT_Server() As String
        Get
            Return ResourceManager.GetString("Sett_MQTT_Server", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_MQTT_Tpc() As String
        Get
            Return ResourceManager.GetString("Sett_MQTT_Tpc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_MQTT_Tpc1() As String
        Get
            Return ResourceManager.GetString("Sett_MQTT_Tpc1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_MQTT_Tpc2() As String
        Get
            Return ResourceManager.GetString("Sett_MQTT_Tpc2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_MQTT_User() As String
        Get
            Return ResourceManager.GetString("Sett_MQTT_User", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_A_Range() As String
        Get
            Return ResourceManager.GetString("Sett_O_A_Range", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_Ain1_Cal() As String
        Get
            Return ResourceManager.GetString("Sett_O_Ain1_Cal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_Ain1_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_Ain1_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_Ain1_Type() As String
        Get
            Return ResourceManager.GetString("Sett_O_Ain1_Type", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_Al_SupOut() As String
        Get
            Return ResourceManager.GetString("Sett_O_Al_SupOut", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_Al1_Nab() As String
        Get
            Return ResourceManager.GetString("Sett_O_Al1_Nab", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_An1_AvgIn() As String
        Get
            Return ResourceManager.GetString("Sett_O_An1_AvgIn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_An1_Par() As String
        Get
            Return ResourceManager.GetString("Sett_O_An1_Par", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_An1_Type() As String
        Get
            Return ResourceManager.GetString("Sett_O_An1_Type", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_AP1_Scale() As String
        Get
            Return ResourceManager.GetString("Sett_O_AP1_Scale", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_AP1_Type() As String
        Get
            Return ResourceManager.GetString("Sett_O_AP1_Type", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_C_GpsDelay() As String
        Get
            Return ResourceManager.GetString("Sett_O_C_GpsDelay", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_C_SyncMode() As String
        Get
            Return ResourceManager.GetString("Sett_O_C_SyncMode", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_DI_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_DI_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_LC_State() As String
        Get
            Return ResourceManager.GetString("Sett_O_LC_State", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_Out_Sig() As String
        Get
            Return ResourceManager.GetString("Sett_O_Out_Sig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_PO1_Cnt() As String
        Get
            Return ResourceManager.GetString("Sett_O_PO1_Cnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_PO1_Cnt7() As String
        Get
            Return ResourceManager.GetString("Sett_O_PO1_Cnt7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_PO1_NoP() As String
        Get
            Return ResourceManager.GetString("Sett_O_PO1_NoP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_PowerUp() As String
        Get
            Return ResourceManager.GetString("Sett_O_PowerUp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_PulseLen() As String
        Get
            Return ResourceManager.GetString("Sett_O_PulseLen", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_Qlevel() As String
        Get
            Return ResourceManager.GetString("Sett_O_Qlevel", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_R_Range() As String
        Get
            Return ResourceManager.GetString("Sett_O_R_Range", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_V_Range() As String
        Get
            Return ResourceManager.GetString("Sett_O_V_Range", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XA1_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_XA1_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XA1_Sig() As String
        Get
            Return ResourceManager.GetString("Sett_O_XA1_Sig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XA2_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_XA2_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XA2_Sig() As String
        Get
            Return ResourceManager.GetString("Sett_O_XA2_Sig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XA3_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_XA3_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XA3_Sig() As String
        Get
            Return ResourceManager.GetString("Sett_O_XA3_Sig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XA4_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_XA4_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XA4_Sig() As String
        Get
            Return ResourceManager.GetString("Sett_O_XA4_Sig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XA5_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_XA5_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XA6_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_XA6_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XA7_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_XA7_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XA8_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_XA8_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XB1_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_XB1_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XB1_Sig() As String
        Get
            Return ResourceManager.GetString("Sett_O_XB1_Sig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XB2_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_XB2_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XB2_Sig() As String
        Get
            Return ResourceManager.GetString("Sett_O_XB2_Sig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XB3_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_XB3_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XB3_Sig() As String
        Get
            Return ResourceManager.GetString("Sett_O_XB3_Sig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XB4_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_XB4_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XB4_Sig() As String
        Get
            Return ResourceManager.GetString("Sett_O_XB4_Sig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XB5_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_XB5_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XB6_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_XB6_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XB7_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_XB7_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_O_XB8_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_O_XB8_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Delay() As String
        Get
            Return ResourceManager.GetString("Sett_P_Delay", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_df() As String
        Get
            Return ResourceManager.GetString("Sett_P_df", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Hys() As String
        Get
            Return ResourceManager.GetString("Sett_P_Hys", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_I_1() As String
        Get
            Return ResourceManager.GetString("Sett_P_I+1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_I_2() As String
        Get
            Return ResourceManager.GetString("Sett_P_I+2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Id_1() As String
        Get
            Return ResourceManager.GetString("Sett_P_Id+1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Id_2() As String
        Get
            Return ResourceManager.GetString("Sett_P_Id+2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_IE_1() As String
        Get
            Return ResourceManager.GetString("Sett_P_IE+1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_IE_2() As String
        Get
            Return ResourceManager.GetString("Sett_P_IE+2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Im1() As String
        Get
            Return ResourceManager.GetString("Sett_P_Im1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Im2() As String
        Get
            Return ResourceManager.GetString("Sett_P_Im2", resourceCulture)
        End Get
    End Property
End Class
