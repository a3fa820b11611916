Partial Friend Class ResourcesRENMENO_en_EN

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    Friend Shared ReadOnly Property Meas_DigIn_25() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigIn_26() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigIn_27() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigIn_28() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigIn_29() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigIn_3() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigIn_30() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigIn_4() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigIn_5() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigIn_6() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigIn_7() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigIn_8() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigIn_9() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigIn_Sta() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_Sta", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigOut_1() As String
        Get
            Return ResourceManager.GetString("Meas_DigOut_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigOut_10() As String
        Get
            Return ResourceManager.GetString("Meas_DigOut_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigOut_11() As String
        Get
            Return ResourceManager.GetString("Meas_DigOut_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigOut_12() As String
        Get
            Return ResourceManager.GetString("Meas_DigOut_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigOut_2() As String
        Get
            Return ResourceManager.GetString("Meas_DigOut_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigOut_3() As String
        Get
            Return ResourceManager.GetString("Meas_DigOut_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigOut_4() As String
        Get
            Return ResourceManager.GetString("Meas_DigOut_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigOut_5() As String
        Get
            Return ResourceManager.GetString("Meas_DigOut_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigOut_6() As String
        Get
            Return ResourceManager.GetString("Meas_DigOut_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigOut_7() As String
        Get
            Return ResourceManager.GetString("Meas_DigOut_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigOut_8() As String
        Get
            Return ResourceManager.GetString("Meas_DigOut_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DigOut_9() As String
        Get
            Return ResourceManager.GetString("Meas_DigOut_9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DT_Date() As String
        Get
            Return ResourceManager.GetString("Meas_DT_Date", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DT_Time() As String
        Get
            Return ResourceManager.GetString("Meas_DT_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DT_Unix() As String
        Get
            Return ResourceManager.GetString("Meas_DT_Unix", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DynMD_I() As String
        Get
            Return ResourceManager.GetString("Meas_DynMD_I", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DynMD_I_Avg() As String
        Get
            Return ResourceManager.GetString("Meas_DynMD_I_Avg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DynMD_I_Tot() As String
        Get
            Return ResourceManager.GetString("Meas_DynMD_I_Tot", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DynMD_I1() As String
        Get
            Return ResourceManager.GetString("Meas_DynMD_I1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DynMD_I2() As String
        Get
            Return ResourceManager.GetString("Meas_DynMD_I2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DynMD_I3() As String
        Get
            Return ResourceManager.GetString("Meas_DynMD_I3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DynMD_P() As String
        Get
            Return ResourceManager.GetString("Meas_DynMD_P", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DynMD_P_Neg() As String
        Get
            Return ResourceManager.GetString("Meas_DynMD_P_Neg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DynMD_P_Pos() As String
        Get
            Return ResourceManager.GetString("Meas_DynMD_P_Pos", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DynMD_Q() As String
        Get
            Return ResourceManager.GetString("Meas_DynMD_Q", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DynMD_Q_Cap() As String
        Get
            Return ResourceManager.GetString("Meas_DynMD_Q_Cap", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DynMD_Q_Ind() As String
        Get
            Return ResourceManager.GetString("Meas_DynMD_Q_Ind", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DynMD_S() As String
        Get
            Return ResourceManager.GetString("Meas_DynMD_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_DynMD_U1() As String
        Get
            Return ResourceManager.GetString("Meas_DynMD_U1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E_Cost() As String
        Get
            Return ResourceManager.GetString("Meas_E_Cost", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E1() As String
        Get
            Return ResourceManager.GetString("Meas_E1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E1_Cost() As String
        Get
            Return ResourceManager.GetString("Meas_E1_Cost", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E1_NR() As String
        Get
            Return ResourceManager.GetString("Meas_E1-NR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E1_T1() As String
        Get
            Return ResourceManager.GetString("Meas_E1_T1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E1_T2() As String
        Get
            Return ResourceManager.GetString("Meas_E1_T2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E1_T3() As String
        Get
            Return ResourceManager.GetString("Meas_E1_T3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E1_T4() As String
        Get
            Return ResourceManager.GetString("Meas_E1_T4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E2() As String
        Get
            Return ResourceManager.GetString("Meas_E2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E2_Cost() As String
        Get
            Return ResourceManager.GetString("Meas_E2_Cost", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E2_NR() As String
        Get
            Return ResourceManager.GetString("Meas_E2-NR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E2_T1() As String
        Get
            Return ResourceManager.GetString("Meas_E2_T1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E2_T2() As String
        Get
            Return ResourceManager.GetString("Meas_E2_T2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E2_T3() As String
        Get
            Return ResourceManager.GetString("Meas_E2_T3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E2_T4() As String
        Get
            Return ResourceManager.GetString("Meas_E2_T4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E3() As String
        Get
            Return ResourceManager.GetString("Meas_E3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E3_Cost() As String
        Get
            Return ResourceManager.GetString("Meas_E3_Cost", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E3_NR() As String
        Get
            Return ResourceManager.GetString("Meas_E3-NR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E3_T1() As String
        Get
            Return ResourceManager.GetString("Meas_E3_T1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E3_T2() As String
        Get
            Return ResourceManager.GetString("Meas_E3_T2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E3_T3() As String
        Get
            Return ResourceManager.GetString("Meas_E3_T3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E3_T4() As String
        Get
            Return ResourceManager.GetString("Meas_E3_T4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E4() As String
        Get
            Return ResourceManager.GetString("Meas_E4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E4_Cost() As String
        Get
            Return ResourceManager.GetString("Meas_E4_Cost", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E4_NR() As String
        Get
            Return ResourceManager.GetString("Meas_E4-NR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E4_T1() As String
        Get
            Return ResourceManager.GetString("Meas_E4_T1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E4_T2() As String
        Get
            Return ResourceManager.GetString("Meas_E4_T2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E4_T3() As String
        Get
            Return ResourceManager.GetString("Meas_E4_T3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E4_T4() As String
        Get
            Return ResourceManager.GetString("Meas_E4_T4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E5() As String
        Get
            Return ResourceManager.GetString("Meas_E5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E6() As String
        Get
            Return ResourceManager.GetString("Meas_E6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E7() As String
        Get
            Return ResourceManager.GetString("Meas_E7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_E8() As String
        Get
            Return ResourceManager.GetString("Meas_E8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_EnExp_1() As String
        Get
            Return ResourceManager.GetString("Meas_EnExp_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_EnExp_2() As String
        Get
            Return ResourceManager.GetString("Meas_EnExp_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_EnExp_3() As String
        Get
            Return ResourceManager.GetString("Meas_EnExp_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_EnExp_4() As String
        Get
            Return ResourceManager.GetString("Meas_EnExp_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_EnExp_5() As String
        Get
            Return ResourceManager.GetString("Meas_EnExp_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_EnExp_6() As String
        Get
            Return ResourceManager.GetString("Meas_EnExp_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_EnExp_7() As String
        Get
            Return ResourceManager.GetString("Meas_EnExp_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_EnExp_8() As String
        Get
            Return ResourceManager.GetString("Meas_EnExp_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_ExtRel_Stat() As String
        Get
            Return ResourceManager.GetString("Meas_ExtRel_Stat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_f() As String
        Get
            Return ResourceManager.GetString("Meas_f", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_f_1() As String
        Get
            Return ResourceManager.GetString("Meas_f-1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_f_2() As String
        Get
            Return ResourceManager.GetString("Meas_f-2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_f_Max() As String
        Get
            Return ResourceManager.GetString("Meas_f_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_f_Min() As String
        Get
            Return ResourceManager.GetString("Meas_f_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_f1() As String
        Get
            Return ResourceManager.GetString("Meas_f1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_FI_InU1() As String
        Get
            Return ResourceManager.GetString("Meas_FI_InU1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_FI_UnU1() As String
        Get
            Return ResourceManager.GetString("Meas_FI_UnU1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_FI_Upp1() As String
        Get
            Return ResourceManager.GetString("Meas_FI_Upp1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_FI_Upp2() As String
        Get
            Return ResourceManager.GetString("Meas_FI_Upp2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_FI_Upp3() As String
        Get
            Return ResourceManager.GetString("Meas_FI_Upp3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GpsAlt() As String
        Get
            Return ResourceManager.GetString("Meas_GpsAlt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GpsLat() As String
        Get
            Return ResourceManager.GetString("Meas_GpsLat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GpsLong() As String
        Get
            Return ResourceManager.GetString("Meas_GpsLong", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GpsTime() As String
        Get
            Return ResourceManager.GetString("Meas_GpsTime", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GSM_1() As String
        Get
            Return ResourceManager.GetString("Meas_GSM_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GSM_10() As String
        Get
            Return ResourceManager.GetString("Meas_GSM_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GSM_11() As String
        Get
            Return ResourceManager.GetString("Meas_GSM_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GSM_12() As String
        Get
            Return ResourceManager.GetString("Meas_GSM_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GSM_13() As String
        Get
            Return ResourceManager.GetString("Meas_GSM_13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GSM_2() As String
        Get
            Return ResourceManager.GetString("Meas_GSM_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GSM_3() As String
        Get
            Return ResourceManager.GetString("Meas_GSM_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GSM_4() As String
        Get
            Return ResourceManager.GetString("Meas_GSM_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GSM_5() As String
        Get
            Return ResourceManager.GetString("Meas_GSM_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GSM_6() As String
        Get
            Return ResourceManager.GetString("Meas_GSM_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GSM_7() As String
        Get
            Return ResourceManager.GetString("Meas_GSM_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GSM_8() As String
        Get
            Return ResourceManager.GetString("Meas_GSM_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_GSM_9() As String
        Get
            Return ResourceManager.GetString("Meas_GSM_9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_Abs() As String
        Get
            Return ResourceManager.GetString("Meas_Har_Abs", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_Ang() As String
        Get
            Return ResourceManager.GetString("Meas_Har_Ang", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_BaseI1() As String
        Get
            Return ResourceManager.GetString("Meas_Har_BaseI1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_BaseI2() As String
        Get
            Return ResourceManager.GetString("Meas_Har_BaseI2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_BaseI3() As String
        Get
            Return ResourceManager.GetString("Meas_Har_BaseI3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_BaseU1() As String
        Get
            Return ResourceManager.GetString("Meas_Har_BaseU1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_BaseU12() As String
        Get
            Return ResourceManager.GetString("Meas_Har_BaseU12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_BaseU2() As String
        Get
            Return ResourceManager.GetString("Meas_Har_BaseU2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_BaseU23() As String
        Get
            Return ResourceManager.GetString("Meas_Har_BaseU23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_BaseU3() As String
        Get
            Return ResourceManager.GetString("Meas_Har_BaseU3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_BaseU31() As String
        Get
            Return ResourceManager.GetString("Meas_Har_BaseU31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_I1() As String
        Get
            Return ResourceManager.GetString("Meas_Har_I1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_I2() As String
        Get
            Return ResourceManager.GetString("Meas_Har_I2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_I3() As String
        Get
            Return ResourceManager.GetString("Meas_Har_I3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_Proc() As String
        Get
            Return ResourceManager.GetString("Meas_Har_Proc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_U1() As String
        Get
            Return ResourceManager.GetString("Meas_Har_U1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_U2() As String
        Get
            Return ResourceManager.GetString("Meas_Har_U2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_U3() As String
        Get
            Return ResourceManager.GetString("Meas_Har_U3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_Upp1() As String
        Get
            Return ResourceManager.GetString("Meas_Har_Upp1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_Upp2() As String
        Get
            Return ResourceManager.GetString("Meas_Har_Upp2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Har_Upp3() As String
        Get
            Return ResourceManager.GetString("Meas_Har_Upp3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Hi_Al1() As String
        Get
            Return ResourceManager.GetString("Meas_Hi_Al1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Hi_Al1_No() As String
        Get
            Return ResourceManager.GetString("Meas_Hi_Al1_No", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Hi_Al1_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Hi_Al1_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Hi_Al2() As String
        Get
            Return ResourceManager.GetString("Meas_Hi_Al2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Hi_Al2_No() As String
        Get
            Return ResourceManager.GetString("Meas_Hi_Al2_No", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Hi_Al2_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Hi_Al2_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Hi_Al3() As String
        Get
            Return ResourceManager.GetString("Meas_Hi_Al3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Hi_Al3_No() As String
        Get
            Return ResourceManager.GetString("Meas_Hi_Al3_No", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Hi_Al3_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Hi_Al3_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Hi_Al4() As String
        Get
            Return ResourceManager.GetString("Meas_Hi_Al4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Hi_Al4_No() As String
        Get
            Return ResourceManager.GetString("Meas_Hi_Al4_No", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Hi_Al4_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Hi_Al4_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Hum() As String
        Get
            Return ResourceManager.GetString("Meas_Hum", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I() As String
        Get
            Return ResourceManager.GetString("Meas_I", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_1() As String
        Get
            Return ResourceManager.GetString("Meas_I_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_1_Dir() As String
        Get
            Return ResourceManager.GetString("Meas_I_1_Dir", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_1_Max() As String
        Get
            Return ResourceManager.GetString("Meas_I_1_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_1_Min() As String
        Get
            Return ResourceManager.GetString("Meas_I_1_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_2() As String
        Get
            Return ResourceManager.GetString("Meas_I_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_2_Dir() As String
        Get
            Return ResourceManager.GetString("Meas_I_2_Dir", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_2_Max() As String
        Get
            Return ResourceManager.GetString("Meas_I_2_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_2_Min() As String
        Get
            Return ResourceManager.GetString("Meas_I_2_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_3() As String
        Get
            Return ResourceManager.GetString("Meas_I_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_3_Dir() As String
        Get
            Return ResourceManager.GetString("Meas_I_3_Dir", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_3_Max() As String
        Get
            Return ResourceManager.GetString("Meas_I_3_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_3_Min() As String
        Get
            Return ResourceManager.GetString("Meas_I_3_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_Avg() As String
        Get
            Return ResourceManager.GetString("Meas_I_Avg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_Avg_Dir() As String
        Get
            Return ResourceManager.GetString("Meas_I_Avg_Dir", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_DC() As String
        Get
            Return ResourceManager.GetString("Meas_I_DC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_G() As String
        Get
            Return ResourceManager.GetString("Meas_I_G", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_L1() As String
        Get
            Return ResourceManager.GetString("Meas_I_L1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_L2() As String
        Get
            Return ResourceManager.GetString("Meas_I_L2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_L3() As String
        Get
            Return ResourceManager.GetString("Meas_I_L3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_LG() As String
        Get
            Return ResourceManager.GetString("Meas_I_LG", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_n_Aux() As String
        Get
            Return ResourceManager.GetString("Meas_I_n_Aux", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_n_Cal() As String
        Get
            Return ResourceManager.GetString("Meas_I_n_Cal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_n_Err() As String
        Get
            Return ResourceManager.GetString("Meas_I_n_Err", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_Ns() As String
        Get
            Return ResourceManager.GetString("Meas_I_Ns", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_Nsa() As String
        Get
            Return ResourceManager.GetString("Meas_I_Nsa", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_Ps() As String
        Get
            Return ResourceManager.GetString("Meas_I_Ps", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_Psa() As String
        Get
            Return ResourceManager.GetString("Meas_I_Psa", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_Tot() As String
        Get
            Return ResourceManager.GetString("Meas_I_Tot", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_Unb() As String
        Get
            Return ResourceManager.GetString("Meas_I_Unb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_Unb0() As String
        Get
            Return ResourceManager.GetString("Meas_I_Unb0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_Zs() As String
        Get
            Return ResourceManager.GetString("Meas_I_Zs", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_Zs3() As String
        Get
            Return ResourceManager.GetString("Meas_I_Zs3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_Zsa() As String
        Get
            Return ResourceManager.GetString("Meas_I_Zsa", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I_ZsRa() As String
        Get
            Return ResourceManager.GetString("Meas_I_ZsRa", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I1_Amp() As String
        Get
            Return ResourceManager.GetString("Meas_I1_Amp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I1_Phi() As String
        Get
            Return ResourceManager.GetString("Meas_I1_Phi", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I2_Amp() As String
        Get
            Return ResourceManager.GetString("Meas_I2_Amp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I2_Phi() As String
        Get
            Return ResourceManager.GetString("Meas_I2_Phi", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I3_Amp() As String
        Get
            Return ResourceManager.GetString("Meas_I3_Amp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_I3_Phi() As String
        Get
            Return ResourceManager.GetString("Meas_I3_Phi", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_IG_Amp() As String
        Get
            Return ResourceManager.GetString("Meas_IG_Amp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_IG_Phi() As String
        Get
            Return ResourceManager.GetString("Meas_IG_Phi", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar_Abs() As String
        Get
            Return ResourceManager.GetString("Meas_iHar_Abs", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar_BaseI1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar_BaseI1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar_BaseI2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar_BaseI2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar_BaseI3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar_BaseI3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar_BaseU1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar_BaseU1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar_BaseU12() As String
        Get
            Return ResourceManager.GetString("Meas_iHar_BaseU12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar_BaseU2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar_BaseU2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar_BaseU23() As String
        Get
            Return ResourceManager.GetString("Meas_iHar_BaseU23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar_BaseU3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar_BaseU3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar_BaseU31() As String
        Get
            Return ResourceManager.GetString("Meas_iHar_BaseU31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar_Proc() As String
        Get
            Return ResourceManager.GetString("Meas_iHar_Proc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar1_I1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar1_I1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar1_I2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar1_I2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar1_I3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar1_I3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar1_U1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar1_U1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar1_U12() As String
        Get
            Return ResourceManager.GetString("Meas_iHar1_U12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar1_U2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar1_U2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar1_U23() As String
        Get
            Return ResourceManager.GetString("Meas_iHar1_U23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar1_U3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar1_U3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar1_U31() As String
        Get
            Return ResourceManager.GetString("Meas_iHar1_U31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar10_I1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar10_I1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar10_I2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar10_I2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar10_I3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar10_I3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar10_U1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar10_U1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar10_U12() As String
        Get
            Return ResourceManager.GetString("Meas_iHar10_U12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar10_U2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar10_U2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar10_U23() As String
        Get
            Return ResourceManager.GetString("Meas_iHar10_U23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar10_U3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar10_U3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar10_U31() As String
        Get
            Return ResourceManager.GetString("Meas_iHar10_U31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_iHar2_I1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar2_I1", resourceCulture)
        End Get
    End Property
End Class
