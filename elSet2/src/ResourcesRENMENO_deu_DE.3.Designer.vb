Option Strict On
Option Explicit On

Imports System

Partial Friend Class ResourcesRENMENO_deu_DE
    
    Friend Shared ReadOnly Property Meas_Ins4_Pck() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_Pck", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Ins4_PckBl() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_PckBl", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Ins4_PL1() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_PL1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Ins4_PL2() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_PL2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Ins4_PL3() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_PL3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Ins4_TL1() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_TL1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Ins4_TL2() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_TL2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Ins4_TL3() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_TL3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Ins4_Trip() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_Trip", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Ins4_TripA() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_TripA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Ins4_VAB() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_VAB", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_1() As String
        Get
            Return ResourceManager.GetString("Meas_IO_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_2() As String
        Get
            Return ResourceManager.GetString("Meas_IO_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_3() As String
        Get
            Return ResourceManager.GetString("Meas_IO_3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_4() As String
        Get
            Return ResourceManager.GetString("Meas_IO_4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_A1() As String
        Get
            Return ResourceManager.GetString("Meas_IO_A1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_A2() As String
        Get
            Return ResourceManager.GetString("Meas_IO_A2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_A3() As String
        Get
            Return ResourceManager.GetString("Meas_IO_A3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_A4() As String
        Get
            Return ResourceManager.GetString("Meas_IO_A4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_A5() As String
        Get
            Return ResourceManager.GetString("Meas_IO_A5", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_A6() As String
        Get
            Return ResourceManager.GetString("Meas_IO_A6", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_A7() As String
        Get
            Return ResourceManager.GetString("Meas_IO_A7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_A8() As String
        Get
            Return ResourceManager.GetString("Meas_IO_A8", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_B1() As String
        Get
            Return ResourceManager.GetString("Meas_IO_B1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_B2() As String
        Get
            Return ResourceManager.GetString("Meas_IO_B2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_B3() As String
        Get
            Return ResourceManager.GetString("Meas_IO_B3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_B4() As String
        Get
            Return ResourceManager.GetString("Meas_IO_B4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_B5() As String
        Get
            Return ResourceManager.GetString("Meas_IO_B5", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_B6() As String
        Get
            Return ResourceManager.GetString("Meas_IO_B6", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_B7() As String
        Get
            Return ResourceManager.GetString("Meas_IO_B7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IO_B8() As String
        Get
            Return ResourceManager.GetString("Meas_IO_B8", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_IP_Address() As String
        Get
            Return ResourceManager.GetString("Meas_IP_Address", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Isig_L1() As String
        Get
            Return ResourceManager.GetString("Meas_Isig_L1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Isig_L2() As String
        Get
            Return ResourceManager.GetString("Meas_Isig_L2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Isig_L3() As String
        Get
            Return ResourceManager.GetString("Meas_Isig_L3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_K_I1() As String
        Get
            Return ResourceManager.GetString("Meas_K_I1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_K_I2() As String
        Get
            Return ResourceManager.GetString("Meas_K_I2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_K_I3() As String
        Get
            Return ResourceManager.GetString("Meas_K_I3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_LC_Out() As String
        Get
            Return ResourceManager.GetString("Meas_LC_Out", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Lim_Out() As String
        Get
            Return ResourceManager.GetString("Meas_Lim_Out", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Lo_Al1() As String
        Get
            Return ResourceManager.GetString("Meas_Lo_Al1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Lo_Al1_No() As String
        Get
            Return ResourceManager.GetString("Meas_Lo_Al1_No", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Lo_Al1_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Lo_Al1_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Lo_Al2() As String
        Get
            Return ResourceManager.GetString("Meas_Lo_Al2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Lo_Al2_No() As String
        Get
            Return ResourceManager.GetString("Meas_Lo_Al2_No", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Lo_Al2_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Lo_Al2_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Lo_Al3() As String
        Get
            Return ResourceManager.GetString("Meas_Lo_Al3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Lo_Al3_No() As String
        Get
            Return ResourceManager.GetString("Meas_Lo_Al3_No", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Lo_Al3_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Lo_Al3_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Lo_Al4() As String
        Get
            Return ResourceManager.GetString("Meas_Lo_Al4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Lo_Al4_No() As String
        Get
            Return ResourceManager.GetString("Meas_Lo_Al4_No", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Lo_Al4_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Lo_Al4_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_LogFunA() As String
        Get
            Return ResourceManager.GetString("Meas_LogFunA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_LogFunB() As String
        Get
            Return ResourceManager.GetString("Meas_LogFunB", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_LogFunC() As String
        Get
            Return ResourceManager.GetString("Meas_LogFunC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_LogFunD() As String
        Get
            Return ResourceManager.GetString("Meas_LogFunD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_LogInA() As String
        Get
            Return ResourceManager.GetString("Meas_LogInA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_LogInB() As String
        Get
            Return ResourceManager.GetString("Meas_LogInB", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_LogInC() As String
        Get
            Return ResourceManager.GetString("Meas_LogInC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_LogInD() As String
        Get
            Return ResourceManager.GetString("Meas_LogInD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_I() As String
        Get
            Return ResourceManager.GetString("Meas_MD_I", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_I_Avg() As String
        Get
            Return ResourceManager.GetString("Meas_MD_I_Avg", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_I_Date() As String
        Get
            Return ResourceManager.GetString("Meas_MD_I_Date", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_I_Time() As String
        Get
            Return ResourceManager.GetString("Meas_MD_I_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_I_Tot() As String
        Get
            Return ResourceManager.GetString("Meas_MD_I_Tot", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_I1() As String
        Get
            Return ResourceManager.GetString("Meas_MD_I1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_I1_Date() As String
        Get
            Return ResourceManager.GetString("Meas_MD_I1_Date", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_I1_Time() As String
        Get
            Return ResourceManager.GetString("Meas_MD_I1_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_I2() As String
        Get
            Return ResourceManager.GetString("Meas_MD_I2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_I2_Date() As String
        Get
            Return ResourceManager.GetString("Meas_MD_I2_Date", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_I2_Time() As String
        Get
            Return ResourceManager.GetString("Meas_MD_I2_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_I3() As String
        Get
            Return ResourceManager.GetString("Meas_MD_I3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_I3_Date() As String
        Get
            Return ResourceManager.GetString("Meas_MD_I3_Date", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_I3_Time() As String
        Get
            Return ResourceManager.GetString("Meas_MD_I3_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_P() As String
        Get
            Return ResourceManager.GetString("Meas_MD_P", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_P_Date() As String
        Get
            Return ResourceManager.GetString("Meas_MD_P_Date", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_P_Neg() As String
        Get
            Return ResourceManager.GetString("Meas_MD_P_Neg", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_P_Pos() As String
        Get
            Return ResourceManager.GetString("Meas_MD_P_Pos", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_P_Time() As String
        Get
            Return ResourceManager.GetString("Meas_MD_P_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_Pn_Date() As String
        Get
            Return ResourceManager.GetString("Meas_MD_Pn_Date", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_Pn_Time() As String
        Get
            Return ResourceManager.GetString("Meas_MD_Pn_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_Pp_Date() As String
        Get
            Return ResourceManager.GetString("Meas_MD_Pp_Date", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_Pp_Time() As String
        Get
            Return ResourceManager.GetString("Meas_MD_Pp_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_Q() As String
        Get
            Return ResourceManager.GetString("Meas_MD_Q", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_Q_Cap() As String
        Get
            Return ResourceManager.GetString("Meas_MD_Q_Cap", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_Q_Date() As String
        Get
            Return ResourceManager.GetString("Meas_MD_Q_Date", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_Q_Ind() As String
        Get
            Return ResourceManager.GetString("Meas_MD_Q_Ind", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_Q_Time() As String
        Get
            Return ResourceManager.GetString("Meas_MD_Q_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_Qc_Date() As String
        Get
            Return ResourceManager.GetString("Meas_MD_Qc_Date", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_Qc_Time() As String
        Get
            Return ResourceManager.GetString("Meas_MD_Qc_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_Qi_Date() As String
        Get
            Return ResourceManager.GetString("Meas_MD_Qi_Date", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_Qi_Time() As String
        Get
            Return ResourceManager.GetString("Meas_MD_Qi_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_S() As String
        Get
            Return ResourceManager.GetString("Meas_MD_S", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_S_Date() As String
        Get
            Return ResourceManager.GetString("Meas_MD_S_Date", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_S_Time() As String
        Get
            Return ResourceManager.GetString("Meas_MD_S_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_TIP() As String
        Get
            Return ResourceManager.GetString("Meas_MD_TIP", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_MD_U1() As String
        Get
            Return ResourceManager.GetString("Meas_MD_U1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Out_SMS_1() As String
        Get
            Return ResourceManager.GetString("Meas_Out_SMS_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Out_SMS_2() As String
        Get
            Return ResourceManager.GetString("Meas_Out_SMS_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Out_SMS_3() As String
        Get
            Return ResourceManager.GetString("Meas_Out_SMS_3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Out_SMS_4() As String
        Get
            Return ResourceManager.GetString("Meas_Out_SMS_4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Out_SMS_5() As String
        Get
            Return ResourceManager.GetString("Meas_Out_SMS_5", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Out_SMS_6() As String
        Get
            Return ResourceManager.GetString("Meas_Out_SMS_6", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Out_SMS_7() As String
        Get
            Return ResourceManager.GetString("Meas_Out_SMS_7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Out_SMS_8() As String
        Get
            Return ResourceManager.GetString("Meas_Out_SMS_8", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Out_SMS_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Out_SMS_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_P() As String
        Get
            Return ResourceManager.GetString("Meas_P", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_P_1() As String
        Get
            Return ResourceManager.GetString("Meas_P_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_P_1_Max() As String
        Get
            Return ResourceManager.GetString("Meas_P_1_Max", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_P_1_Min() As String
        Get
            Return ResourceManager.GetString("Meas_P_1_Min", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_P_2() As String
        Get
            Return ResourceManager.GetString("Meas_P_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_P_2_Max() As String
        Get
            Return ResourceManager.GetString("Meas_P_2_Max", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_P_2_Min() As String
        Get
            Return ResourceManager.GetString("Meas_P_2_Min", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_P_3() As String
        Get
            Return ResourceManager.GetString("Meas_P_3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_P_3_Max() As String
        Get
            Return ResourceManager.GetString("Meas_P_3_Max", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_P_3_Min() As String
        Get
            Return ResourceManager.GetString("Meas_P_3_Min", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_P_Tot() As String
        Get
            Return ResourceManager.GetString("Meas_P_Tot", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_P_Tot_Max() As String
        Get
            Return ResourceManager.GetString("Meas_P_Tot_Max", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_P_Tot_Min() As String
        Get
            Return ResourceManager.GetString("Meas_P_Tot_Min", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PA() As String
        Get
            Return ResourceManager.GetString("Meas_PA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PA_1() As String
        Get
            Return ResourceManager.GetString("Meas_PA_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PA_2() As String
        Get
            Return ResourceManager.GetString("Meas_PA_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PA_3() As String
        Get
            Return ResourceManager.GetString("Meas_PA_3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PA_Tot() As String
        Get
            Return ResourceManager.GetString("Meas_PA_Tot", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PF() As String
        Get
            Return ResourceManager.GetString("Meas_PF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PF_1() As String
        Get
            Return ResourceManager.GetString("Meas_PF_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PF_1_CI() As String
        Get
            Return ResourceManager.GetString("Meas_PF_1_CI", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PF_1_D() As String
        Get
            Return ResourceManager.GetString("Meas_PF_1_D", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PF_2() As String
        Get
            Return ResourceManager.GetString("Meas_PF_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PF_2_CI() As String
        Get
            Return ResourceManager.GetString("Meas_PF_2_CI", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PF_2_D() As String
        Get
            Return ResourceManager.GetString("Meas_PF_2_D", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PF_3() As String
        Get
            Return ResourceManager.GetString("Meas_PF_3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PF_3_CI() As String
        Get
            Return ResourceManager.GetString("Meas_PF_3_CI", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PF_3_D() As String
        Get
            Return ResourceManager.GetString("Meas_PF_3_D", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PF_Tot() As String
        Get
            Return ResourceManager.GetString("Meas_PF_Tot", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PF_Tot_CI() As String
        Get
            Return ResourceManager.GetString("Meas_PF_Tot_CI", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PF_Tot_D() As String
        Get
            Return ResourceManager.GetString("Meas_PF_Tot_D", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Pf5_1() As String
        Get
            Return ResourceManager.GetString("Meas_Pf5_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Pf5_2() As String
        Get
            Return ResourceManager.GetString("Meas_Pf5_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Pf5_3() As String
        Get
            Return ResourceManager.GetString("Meas_Pf5_3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Ph_Imb() As String
        Get
            Return ResourceManager.GetString("Meas_Ph_Imb", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Ph_Shft_1() As String
        Get
            Return ResourceManager.GetString("Meas_Ph_Shft_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Ph_Shft_2() As String
        Get
            Return ResourceManager.GetString("Meas_Ph_Shft_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Ph_Shft_3() As String
        Get
            Return ResourceManager.GetString("Meas_Ph_Shft_3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_1() As String
        Get
            Return ResourceManager.GetString("Meas_PL_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_10() As String
        Get
            Return ResourceManager.GetString("Meas_PL_10", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_11() As String
        Get
            Return ResourceManager.GetString("Meas_PL_11", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_12() As String
        Get
            Return ResourceManager.GetString("Meas_PL_12", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_13() As String
        Get
            Return ResourceManager.GetString("Meas_PL_13", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_14() As String
        Get
            Return ResourceManager.GetString("Meas_PL_14", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_15() As String
        Get
            Return ResourceManager.GetString("Meas_PL_15", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_16() As String
        Get
            Return ResourceManager.GetString("Meas_PL_16", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_17() As String
        Get
            Return ResourceManager.GetString("Meas_PL_17", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_18() As String
        Get
            Return ResourceManager.GetString("Meas_PL_18", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_19() As String
        Get
            Return ResourceManager.GetString("Meas_PL_19", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_2() As String
        Get
            Return ResourceManager.GetString("Meas_PL_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_20() As String
        Get
            Return ResourceManager.GetString("Meas_PL_20", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_21() As String
        Get
            Return ResourceManager.GetString("Meas_PL_21", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_22() As String
        Get
            Return ResourceManager.GetString("Meas_PL_22", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_23() As String
        Get
            Return ResourceManager.GetString("Meas_PL_23", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_24() As String
        Get
            Return ResourceManager.GetString("Meas_PL_24", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_25() As String
        Get
            Return ResourceManager.GetString("Meas_PL_25", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_26() As String
        Get
            Return ResourceManager.GetString("Meas_PL_26", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_27() As String
        Get
            Return ResourceManager.GetString("Meas_PL_27", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_28() As String
        Get
            Return ResourceManager.GetString("Meas_PL_28", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_29() As String
        Get
            Return ResourceManager.GetString("Meas_PL_29", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_3() As String
        Get
            Return ResourceManager.GetString("Meas_PL_3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_30() As String
        Get
            Return ResourceManager.GetString("Meas_PL_30", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_31() As String
        Get
            Return ResourceManager.GetString("Meas_PL_31", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_32() As String
        Get
            Return ResourceManager.GetString("Meas_PL_32", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_33() As String
        Get
            Return ResourceManager.GetString("Meas_PL_33", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_34() As String
        Get
            Return ResourceManager.GetString("Meas_PL_34", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_35() As String
        Get
            Return ResourceManager.GetString("Meas_PL_35", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_36() As String
        Get
            Return ResourceManager.GetString("Meas_PL_36", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_37() As String
        Get
            Return ResourceManager.GetString("Meas_PL_37", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_38() As String
        Get
            Return ResourceManager.GetString("Meas_PL_38", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_39() As String
        Get
            Return ResourceManager.GetString("Meas_PL_39", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_4() As String
        Get
            Return ResourceManager.GetString("Meas_PL_4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_40() As String
        Get
            Return ResourceManager.GetString("Meas_PL_40", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_41() As String
        Get
            Return ResourceManager.GetString("Meas_PL_41", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_42() As String
        Get
            Return ResourceManager.GetString("Meas_PL_42", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_43() As String
        Get
            Return ResourceManager.GetString("Meas_PL_43", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_44() As String
        Get
            Return ResourceManager.GetString("Meas_PL_44", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_45() As String
        Get
            Return ResourceManager.GetString("Meas_PL_45", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_46() As String
        Get
            Return ResourceManager.GetString("Meas_PL_46", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_47() As String
        Get
            Return ResourceManager.GetString("Meas_PL_47", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_48() As String
        Get
            Return ResourceManager.GetString("Meas_PL_48", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_49() As String
        Get
            Return ResourceManager.GetString("Meas_PL_49", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_5() As String
        Get
            Return ResourceManager.GetString("Meas_PL_5", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_50() As String
        Get
            Return ResourceManager.GetString("Meas_PL_50", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_51() As String
        Get
            Return ResourceManager.GetString("Meas_PL_51", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_52() As String
        Get
            Return ResourceManager.GetString("Meas_PL_52", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_53() As String
        Get
            Return ResourceManager.GetString("Meas_PL_53", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_54() As String
        Get
            Return ResourceManager.GetString("Meas_PL_54", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_55() As String
        Get
            Return ResourceManager.GetString("Meas_PL_55", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_56() As String
        Get
            Return ResourceManager.GetString("Meas_PL_56", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_57() As String
        Get
            Return ResourceManager.GetString("Meas_PL_57", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_58() As String
        Get
            Return ResourceManager.GetString("Meas_PL_58", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_59() As String
        Get
            Return ResourceManager.GetString("Meas_PL_59", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_6() As String
        Get
            Return ResourceManager.GetString("Meas_PL_6", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_60() As String
        Get
            Return ResourceManager.GetString("Meas_PL_60", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_61() As String
        Get
            Return ResourceManager.GetString("Meas_PL_61", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_62() As String
        Get
            Return ResourceManager.GetString("Meas_PL_62", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_63() As String
        Get
            Return ResourceManager.GetString("Meas_PL_63", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_64() As String
        Get
            Return ResourceManager.GetString("Meas_PL_64", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_65() As String
        Get
            Return ResourceManager.GetString("Meas_PL_65", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_66() As String
        Get
            Return ResourceManager.GetString("Meas_PL_66", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_67() As String
        Get
            Return ResourceManager.GetString("Meas_PL_67", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_68() As String
        Get
            Return ResourceManager.GetString("Meas_PL_68", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_69() As String
        Get
            Return ResourceManager.GetString("Meas_PL_69", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_7() As String
        Get
            Return ResourceManager.GetString("Meas_PL_7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_70() As String
        Get
            Return ResourceManager.GetString("Meas_PL_70", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_71() As String
        Get
            Return ResourceManager.GetString("Meas_PL_71", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_72() As String
        Get
            Return ResourceManager.GetString("Meas_PL_72", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_73() As String
        Get
            Return ResourceManager.GetString("Meas_PL_73", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_74() As String
        Get
            Return ResourceManager.GetString("Meas_PL_74", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_75() As String
        Get
            Return ResourceManager.GetString("Meas_PL_75", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_76() As String
        Get
            Return ResourceManager.GetString("Meas_PL_76", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_77() As String
        Get
            Return ResourceManager.GetString("Meas_PL_77", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_78() As String
        Get
            Return ResourceManager.GetString("Meas_PL_78", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_79() As String
        Get
            Return ResourceManager.GetString("Meas_PL_79", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_8() As String
        Get
            Return ResourceManager.GetString("Meas_PL_8", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_PL_80() As String
        Get
            Return ResourceManager.GetString("Meas_PL_80", resourceCulture)
        End Get
    End Property
    
End Class
