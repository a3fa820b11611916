Option Strict On
Option Explicit On

Imports System

Partial Friend Class ResourcesRENMENO_deu_DE
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    Friend Shared ReadOnly Property TT_E_Tarif() As String
        Get
            Return ResourceManager.GetString("TT_E_Tarif", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_E_Tarife1() As String
        Get
            Return ResourceManager.GetString("TT_E_Tarife1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_A_AutoRang() As String
        Get
            Return ResourceManager.GetString("TT_I_A_AutoRang", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_A_Calib() As String
        Get
            Return ResourceManager.GetString("TT_I_A_Calib", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Accuracy() As String
        Get
            Return ResourceManager.GetString("TT_I_Accuracy", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Blocks() As String
        Get
            Return ResourceManager.GetString("TT_I_Blocks", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_CheckSum() As String
        Get
            Return ResourceManager.GetString("TT_I_CheckSum", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Comm() As String
        Get
            Return ResourceManager.GetString("TT_I_Comm", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Comm_850() As String
        Get
            Return ResourceManager.GetString("TT_I_Comm_850", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Display() As String
        Get
            Return ResourceManager.GetString("TT_I_Display", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_HardVer() As String
        Get
            Return ResourceManager.GetString("TT_I_HardVer", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Lang_Pack() As String
        Get
            Return ResourceManager.GetString("TT_I_Lang_Pack", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_MAC() As String
        Get
            Return ResourceManager.GetString("TT_I_MAC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Max_A() As String
        Get
            Return ResourceManager.GetString("TT_I_Max_A", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Max_R() As String
        Get
            Return ResourceManager.GetString("TT_I_Max_R", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Max_V() As String
        Get
            Return ResourceManager.GetString("TT_I_Max_V", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_MeasInp() As String
        Get
            Return ResourceManager.GetString("TT_I_MeasInp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Memory() As String
        Get
            Return ResourceManager.GetString("TT_I_Memory", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_OrderNo() As String
        Get
            Return ResourceManager.GetString("TT_I_OrderNo", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Out_01() As String
        Get
            Return ResourceManager.GetString("TT_I_Out_01", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Output() As String
        Get
            Return ResourceManager.GetString("TT_I_Output", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_SerNo() As String
        Get
            Return ResourceManager.GetString("TT_I_SerNo", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_SoftVer() As String
        Get
            Return ResourceManager.GetString("TT_I_SoftVer", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_SoftVerCom() As String
        Get
            Return ResourceManager.GetString("TT_I_SoftVerCom", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_SoftVerTFT() As String
        Get
            Return ResourceManager.GetString("TT_I_SoftVerTFT", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Supply() As String
        Get
            Return ResourceManager.GetString("TT_I_Supply", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Time_Cal() As String
        Get
            Return ResourceManager.GetString("TT_I_Time_Cal", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Time_Set() As String
        Get
            Return ResourceManager.GetString("TT_I_Time_Set", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Time_Upg() As String
        Get
            Return ResourceManager.GetString("TT_I_Time_Upg", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_Type() As String
        Get
            Return ResourceManager.GetString("TT_I_Type", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_V_AutoRang() As String
        Get
            Return ResourceManager.GetString("TT_I_V_AutoRang", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_V_Calib() As String
        Get
            Return ResourceManager.GetString("TT_I_V_Calib", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_ZW_DSK() As String
        Get
            Return ResourceManager.GetString("TT_I_ZW_DSK", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_I_ZW_Freq() As String
        Get
            Return ResourceManager.GetString("TT_I_ZW_Freq", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_Adr_DNP() As String
        Get
            Return ResourceManager.GetString("TT_K_Adr_DNP", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_Adr_IP() As String
        Get
            Return ResourceManager.GetString("TT_K_Adr_IP", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_Adr_Mod() As String
        Get
            Return ResourceManager.GetString("TT_K_Adr_Mod", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_CAN_Baud() As String
        Get
            Return ResourceManager.GetString("TT_K_CAN_Baud", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_CAN_Heart() As String
        Get
            Return ResourceManager.GetString("TT_K_CAN_Heart", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_CAN_ID() As String
        Get
            Return ResourceManager.GetString("TT_K_CAN_ID", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_CAN_PDOC() As String
        Get
            Return ResourceManager.GetString("TT_K_CAN_PDOC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_CAN_PDOT() As String
        Get
            Return ResourceManager.GetString("TT_K_CAN_PDOT", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_CAN_SYNC() As String
        Get
            Return ResourceManager.GetString("TT_K_CAN_SYNC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_Def_Ruter() As String
        Get
            Return ResourceManager.GetString("TT_K_Def_Ruter", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_DNS_Prim() As String
        Get
            Return ResourceManager.GetString("TT_K_DNS_Prim", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_DNS_Sec() As String
        Get
            Return ResourceManager.GetString("TT_K_DNS_Sec", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_HostName() As String
        Get
            Return ResourceManager.GetString("TT_K_HostName", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_Modbus_T() As String
        Get
            Return ResourceManager.GetString("TT_K_Modbus_T", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_NTP_Server() As String
        Get
            Return ResourceManager.GetString("TT_K_NTP_Server", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_PB_Address() As String
        Get
            Return ResourceManager.GetString("TT_K_PB_Address", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_PB_AdrStat() As String
        Get
            Return ResourceManager.GetString("TT_K_PB_AdrStat", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_PB_DiagFun() As String
        Get
            Return ResourceManager.GetString("TT_K_PB_DiagFun", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_PB_ParMast() As String
        Get
            Return ResourceManager.GetString("TT_K_PB_ParMast", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_Port_IP() As String
        Get
            Return ResourceManager.GetString("TT_K_Port_IP", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_K_Sub_Mask() As String
        Get
            Return ResourceManager.GetString("TT_K_Sub_Mask", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_KP_L1_Format() As String
        Get
            Return ResourceManager.GetString("TT_KP_L1_Format", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_KP_L1_Gate() As String
        Get
            Return ResourceManager.GetString("TT_KP_L1_Gate", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_KP_L1_IP() As String
        Get
            Return ResourceManager.GetString("TT_KP_L1_IP", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_KP_L1_Port() As String
        Get
            Return ResourceManager.GetString("TT_KP_L1_Port", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_KP_L1_Resp() As String
        Get
            Return ResourceManager.GetString("TT_KP_L1_Resp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_KP_P1_Delay() As String
        Get
            Return ResourceManager.GetString("TT_KP_P1_Delay", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_KP_P1_Period() As String
        Get
            Return ResourceManager.GetString("TT_KP_P1_Period", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_KP_P1_Plink() As String
        Get
            Return ResourceManager.GetString("TT_KP_P1_Plink", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_KP_Time_Sync() As String
        Get
            Return ResourceManager.GetString("TT_KP_Time_Sync", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_L_A0() As String
        Get
            Return ResourceManager.GetString("TT_L_A0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_L_A1() As String
        Get
            Return ResourceManager.GetString("TT_L_A1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_L_A2() As String
        Get
            Return ResourceManager.GetString("TT_L_A2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_L_A3() As String
        Get
            Return ResourceManager.GetString("TT_L_A3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_L_A4() As String
        Get
            Return ResourceManager.GetString("TT_L_A4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_L_A5() As String
        Get
            Return ResourceManager.GetString("TT_L_A5", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_L_A6() As String
        Get
            Return ResourceManager.GetString("TT_L_A6", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_L_Exponent() As String
        Get
            Return ResourceManager.GetString("TT_L_Exponent", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_L_Karakt() As String
        Get
            Return ResourceManager.GetString("TT_L_Karakt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_L_Ojacanje() As String
        Get
            Return ResourceManager.GetString("TT_L_Ojacanje", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_L_Polinom() As String
        Get
            Return ResourceManager.GetString("TT_L_Polinom", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_L_X0() As String
        Get
            Return ResourceManager.GetString("TT_L_X0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_L_X1() As String
        Get
            Return ResourceManager.GetString("TT_L_X1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LCD_BL() As String
        Get
            Return ResourceManager.GetString("TT_LCD_BL", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LCD_BL_Off() As String
        Get
            Return ResourceManager.GetString("TT_LCD_BL_Off", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LCD_C1() As String
        Get
            Return ResourceManager.GetString("TT_LCD_C1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LCD_Cont() As String
        Get
            Return ResourceManager.GetString("TT_LCD_Cont", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LCD_Cycling() As String
        Get
            Return ResourceManager.GetString("TT_LCD_Cycling", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LCD_Demo() As String
        Get
            Return ResourceManager.GetString("TT_LCD_Demo", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LCD_Mode() As String
        Get
            Return ResourceManager.GetString("TT_LCD_Mode", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LCD_Params() As String
        Get
            Return ResourceManager.GetString("TT_LCD_Params", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LCD_PopUp() As String
        Get
            Return ResourceManager.GetString("TT_LCD_PopUp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LPR_Cnt_1() As String
        Get
            Return ResourceManager.GetString("TT_LPR_Cnt_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LPR_Cnt_2() As String
        Get
            Return ResourceManager.GetString("TT_LPR_Cnt_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LPR_Data_Typ() As String
        Get
            Return ResourceManager.GetString("TT_LPR_Data_Typ", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LPR_Group() As String
        Get
            Return ResourceManager.GetString("TT_LPR_Group", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LPR_IP_Bckup() As String
        Get
            Return ResourceManager.GetString("TT_LPR_IP_Bckup", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LPR_IP_Main() As String
        Get
            Return ResourceManager.GetString("TT_LPR_IP_Main", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LPR_IP_Proxy() As String
        Get
            Return ResourceManager.GetString("TT_LPR_IP_Proxy", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LPR_Period() As String
        Get
            Return ResourceManager.GetString("TT_LPR_Period", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LPR_Res_Mem() As String
        Get
            Return ResourceManager.GetString("TT_LPR_Res_Mem", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_LPR_RX_Stat() As String
        Get
            Return ResourceManager.GetString("TT_LPR_RX_Stat", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_M_Func() As String
        Get
            Return ResourceManager.GetString("TT_M_Func", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_M_MD_A1() As String
        Get
            Return ResourceManager.GetString("TT_M_MD_A1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_M_MD_A2() As String
        Get
            Return ResourceManager.GetString("TT_M_MD_A2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_M_MD_A71() As String
        Get
            Return ResourceManager.GetString("TT_M_MD_A71", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_M_MD_A72() As String
        Get
            Return ResourceManager.GetString("TT_M_MD_A72", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_M_MemQ() As String
        Get
            Return ResourceManager.GetString("TT_M_MemQ", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_M_Rec_A1() As String
        Get
            Return ResourceManager.GetString("TT_M_Rec_A1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_M_RecGrp() As String
        Get
            Return ResourceManager.GetString("TT_M_RecGrp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_M_RecGrp1() As String
        Get
            Return ResourceManager.GetString("TT_M_RecGrp1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_M_SD_Mode() As String
        Get
            Return ResourceManager.GetString("TT_M_SD_Mode", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_M_SD_Time() As String
        Get
            Return ResourceManager.GetString("TT_M_SD_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_M_Size() As String
        Get
            Return ResourceManager.GetString("TT_M_Size", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_M_Stat_1() As String
        Get
            Return ResourceManager.GetString("TT_M_Stat_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_M_Time_A() As String
        Get
            Return ResourceManager.GetString("TT_M_Time_A", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_A_Range() As String
        Get
            Return ResourceManager.GetString("TT_O_A_Range", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_Ain1_Cal() As String
        Get
            Return ResourceManager.GetString("TT_O_Ain1_Cal", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_Ain1_Fun() As String
        Get
            Return ResourceManager.GetString("TT_O_Ain1_Fun", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_Ain1_Type() As String
        Get
            Return ResourceManager.GetString("TT_O_Ain1_Type", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_Al_SupOut() As String
        Get
            Return ResourceManager.GetString("TT_O_Al_SupOut", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_Al1_Nab() As String
        Get
            Return ResourceManager.GetString("TT_O_Al1_Nab", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_An1_AvgIn() As String
        Get
            Return ResourceManager.GetString("TT_O_An1_AvgIn", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_An1_BP() As String
        Get
            Return ResourceManager.GetString("TT_O_An1_BP", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_An1_Par() As String
        Get
            Return ResourceManager.GetString("TT_O_An1_Par", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_An1_Type() As String
        Get
            Return ResourceManager.GetString("TT_O_An1_Type", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_AP1_Scale() As String
        Get
            Return ResourceManager.GetString("TT_O_AP1_Scale", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_AP1_Type() As String
        Get
            Return ResourceManager.GetString("TT_O_AP1_Type", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_C_GpsDelay() As String
        Get
            Return ResourceManager.GetString("TT_O_C_GpsDelay", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_C_SyncMode() As String
        Get
            Return ResourceManager.GetString("TT_O_C_SyncMode", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_DI_Fun() As String
        Get
            Return ResourceManager.GetString("TT_O_DI_Fun", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_LC_State() As String
        Get
            Return ResourceManager.GetString("TT_O_LC_State", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_PO1_Cnt() As String
        Get
            Return ResourceManager.GetString("TT_O_PO1_Cnt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_PO1_Cnt7() As String
        Get
            Return ResourceManager.GetString("TT_O_PO1_Cnt7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_PO1_Len() As String
        Get
            Return ResourceManager.GetString("TT_O_PO1_Len", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_PowerUp() As String
        Get
            Return ResourceManager.GetString("TT_O_PowerUp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_PulseLen() As String
        Get
            Return ResourceManager.GetString("TT_O_PulseLen", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_Qlevel() As String
        Get
            Return ResourceManager.GetString("TT_O_Qlevel", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_R_Range() As String
        Get
            Return ResourceManager.GetString("TT_O_R_Range", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_Tarife1() As String
        Get
            Return ResourceManager.GetString("TT_O_Tarife1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_V_Range() As String
        Get
            Return ResourceManager.GetString("TT_O_V_Range", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_WD1_Sig() As String
        Get
            Return ResourceManager.GetString("TT_O_WD1_Sig", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_XA1_Fun() As String
        Get
            Return ResourceManager.GetString("TT_O_XA1_Fun", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_O_XA1_Sig() As String
        Get
            Return ResourceManager.GetString("TT_O_XA1_Sig", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Delay() As String
        Get
            Return ResourceManager.GetString("TT_P_Delay", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Hys() As String
        Get
            Return ResourceManager.GetString("TT_P_Hys", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Limit() As String
        Get
            Return ResourceManager.GetString("TT_P_Limit", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Lock() As String
        Get
            Return ResourceManager.GetString("TT_P_Lock", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Monitor() As String
        Get
            Return ResourceManager.GetString("TT_P_Monitor", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Output() As String
        Get
            Return ResourceManager.GetString("TT_P_Output", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Pass() As String
        Get
            Return ResourceManager.GetString("TT_P_Pass", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Pass_X1() As String
        Get
            Return ResourceManager.GetString("TT_P_Pass_X1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Pass_X2() As String
        Get
            Return ResourceManager.GetString("TT_P_Pass_X2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Pass1() As String
        Get
            Return ResourceManager.GetString("TT_P_Pass1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Pass2() As String
        Get
            Return ResourceManager.GetString("TT_P_Pass2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Sys_Conn() As String
        Get
            Return ResourceManager.GetString("TT_P_Sys_Conn", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Sys_Curr() As String
        Get
            Return ResourceManager.GetString("TT_P_Sys_Curr", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Sys_Freq() As String
        Get
            Return ResourceManager.GetString("TT_P_Sys_Freq", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Sys_Powr() As String
        Get
            Return ResourceManager.GetString("TT_P_Sys_Powr", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Sys_Rot() As String
        Get
            Return ResourceManager.GetString("TT_P_Sys_Rot", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Sys_Shft() As String
        Get
            Return ResourceManager.GetString("TT_P_Sys_Shft", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_P_Sys_Volt() As String
        Get
            Return ResourceManager.GetString("TT_P_Sys_Volt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Connect() As String
        Get
            Return ResourceManager.GetString("TT_Q_Connect", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Day() As String
        Get
            Return ResourceManager.GetString("TT_Q_Day", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Dip_Kak1() As String
        Get
            Return ResourceManager.GetString("TT_Q_Dip_Kak1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Dip_Odk1() As String
        Get
            Return ResourceManager.GetString("TT_Q_Dip_Odk1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Dip_Odk2() As String
        Get
            Return ResourceManager.GetString("TT_Q_Dip_Odk2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Dip_Time2() As String
        Get
            Return ResourceManager.GetString("TT_Q_Dip_Time2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_FlagEvents() As String
        Get
            Return ResourceManager.GetString("TT_Q_FlagEvents", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_FlickerCal() As String
        Get
            Return ResourceManager.GetString("TT_Q_FlickerCal", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Flik_Odk0() As String
        Get
            Return ResourceManager.GetString("TT_Q_Flik_Odk0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Flik_Odk1() As String
        Get
            Return ResourceManager.GetString("TT_Q_Flik_Odk1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Flik_Odk2() As String
        Get
            Return ResourceManager.GetString("TT_Q_Flik_Odk2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Frek_Avg() As String
        Get
            Return ResourceManager.GetString("TT_Q_Frek_Avg", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Frek_Kak1() As String
        Get
            Return ResourceManager.GetString("TT_Q_Frek_Kak1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Frek_Odk1() As String
        Get
            Return ResourceManager.GetString("TT_Q_Frek_Odk1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Frequency() As String
        Get
            Return ResourceManager.GetString("TT_Q_Frequency", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Har_Odk1() As String
        Get
            Return ResourceManager.GetString("TT_Q_Har_Odk1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Hys() As String
        Get
            Return ResourceManager.GetString("TT_Q_Hys", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Inr_Lim() As String
        Get
            Return ResourceManager.GetString("TT_Q_Inr_Lim", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_IntH_Frq() As String
        Get
            Return ResourceManager.GetString("TT_Q_IntH_Frq", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_IntH_Odk() As String
        Get
            Return ResourceManager.GetString("TT_Q_IntH_Odk", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Period() As String
        Get
            Return ResourceManager.GetString("TT_Q_Period", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Pst_Avg() As String
        Get
            Return ResourceManager.GetString("TT_Q_Pst_Avg", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_RefEvent() As String
        Get
            Return ResourceManager.GetString("TT_Q_RefEvent", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_RefHar() As String
        Get
            Return ResourceManager.GetString("TT_Q_RefHar", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_SigV_Freq() As String
        Get
            Return ResourceManager.GetString("TT_Q_SigV_Freq", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Standard() As String
        Get
            Return ResourceManager.GetString("TT_Q_Standard", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_System() As String
        Get
            Return ResourceManager.GetString("TT_Q_System", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_TimeWin() As String
        Get
            Return ResourceManager.GetString("TT_Q_TimeWin", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Tran_Dt() As String
        Get
            Return ResourceManager.GetString("TT_Q_Tran_Dt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Tran_Hys() As String
        Get
            Return ResourceManager.GetString("TT_Q_Tran_Hys", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Tran_MinT() As String
        Get
            Return ResourceManager.GetString("TT_Q_Tran_MinT", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Tran_Odk1() As String
        Get
            Return ResourceManager.GetString("TT_Q_Tran_Odk1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Volt_Odk3() As String
        Get
            Return ResourceManager.GetString("TT_Q_Volt_Odk3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Q_Voltage() As String
        Get
            Return ResourceManager.GetString("TT_Q_Voltage", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_R_Alarm() As String
        Get
            Return ResourceManager.GetString("TT_R_Alarm", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_R_Alarm_Stat() As String
        Get
            Return ResourceManager.GetString("TT_R_Alarm_Stat", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_R_E() As String
        Get
            Return ResourceManager.GetString("TT_R_E", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_R_E1() As String
        Get
            Return ResourceManager.GetString("TT_R_E1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_R_Ecost1() As String
        Get
            Return ResourceManager.GetString("TT_R_Ecost1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_R_MD() As String
        Get
            Return ResourceManager.GetString("TT_R_MD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_R_MD_LP() As String
        Get
            Return ResourceManager.GetString("TT_R_MD_LP", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_R_MinMax() As String
        Get
            Return ResourceManager.GetString("TT_R_MinMax", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_R_Sin_MD() As String
        Get
            Return ResourceManager.GetString("TT_R_Sin_MD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Rec_Channel() As String
        Get
            Return ResourceManager.GetString("TT_Rec_Channel", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Rec_Fmt() As String
        Get
            Return ResourceManager.GetString("TT_Rec_Fmt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Rec_FT_Day() As String
        Get
            Return ResourceManager.GetString("TT_Rec_FT_Day", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Rec_FT_File() As String
        Get
            Return ResourceManager.GetString("TT_Rec_FT_File", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Rec_FT_Int() As String
        Get
            Return ResourceManager.GetString("TT_Rec_FT_Int", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Rec_Param() As String
        Get
            Return ResourceManager.GetString("TT_Rec_Param", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Rec_Post() As String
        Get
            Return ResourceManager.GetString("TT_Rec_Post", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Rec_Pre() As String
        Get
            Return ResourceManager.GetString("TT_Rec_Pre", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Rec_Q_Int() As String
        Get
            Return ResourceManager.GetString("TT_Rec_Q_Int", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Rec_Q_Val() As String
        Get
            Return ResourceManager.GetString("TT_Rec_Q_Val", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Rec_Resol() As String
        Get
            Return ResourceManager.GetString("TT_Rec_Resol", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Rec_SD_MB() As String
        Get
            Return ResourceManager.GetString("TT_Rec_SD_MB", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Rec_SD_State() As String
        Get
            Return ResourceManager.GetString("TT_Rec_SD_State", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_Rec_Size() As String
        Get
            Return ResourceManager.GetString("TT_Rec_Size", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_S_61400() As String
        Get
            Return ResourceManager.GetString("TT_S_61400", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_S_AutoSWT() As String
        Get
            Return ResourceManager.GetString("TT_S_AutoSWT", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_S_Average() As String
        Get
            Return ResourceManager.GetString("TT_S_Average", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TT_S_BicOnOff() As String
        Get
            Return ResourceManager.GetString("TT_S_BicOnOff", resourceCulture)
        End Get
    End Property
End Class
