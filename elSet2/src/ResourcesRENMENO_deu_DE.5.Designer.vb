Option Strict On
Option Explicit On


Partial Friend Class ResourcesRENMENO_deu_DE

    Inherits Object

    Friend Shared ReadOnly Property Meas_Q2_Sho0() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Sho0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Sho1() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Sho1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Sho2() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Sho2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Sho3() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Sho3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_SigU1() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_SigU1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_SigU2() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_SigU2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_SigU3() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_SigU3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_StartDate() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_StartDate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Stat() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Stat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Swal0() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Swal0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Swal1() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Swal1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Swal2() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Swal2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Swal3() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Swal3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_THD1() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_THD1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_THD2() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_THD2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_THD3() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_THD3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_U_Unb() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_U_Unb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_U_Uno() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_U_Uno", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_U11() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_U11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_U12() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_U12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_U13() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_U13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_U21() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_U21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_U22() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_U22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_U23() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_U23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Qb_1() As String
        Get
            Return ResourceManager.GetString("Meas_Qb_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Qb_2() As String
        Get
            Return ResourceManager.GetString("Meas_Qb_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Qb_3() As String
        Get
            Return ResourceManager.GetString("Meas_Qb_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Qb_Tot() As String
        Get
            Return ResourceManager.GetString("Meas_Qb_Tot", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_QD_1() As String
        Get
            Return ResourceManager.GetString("Meas_QD_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_QD_2() As String
        Get
            Return ResourceManager.GetString("Meas_QD_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_QD_3() As String
        Get
            Return ResourceManager.GetString("Meas_QD_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_QD_Tot() As String
        Get
            Return ResourceManager.GetString("Meas_QD_Tot", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_R() As String
        Get
            Return ResourceManager.GetString("Meas_R", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_R_Rat() As String
        Get
            Return ResourceManager.GetString("Meas_R_Rat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Rel_Pos() As String
        Get
            Return ResourceManager.GetString("Meas_Rel_Pos", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Rel_Stat() As String
        Get
            Return ResourceManager.GetString("Meas_Rel_Stat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Res_No() As String
        Get
            Return ResourceManager.GetString("Meas_Res_No", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Res_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Res_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Reset() As String
        Get
            Return ResourceManager.GetString("Meas_Reset", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_ResetDate() As String
        Get
            Return ResourceManager.GetString("Meas_ResetDate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_ResetTime() As String
        Get
            Return ResourceManager.GetString("Meas_ResetTime", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_RocOf() As String
        Get
            Return ResourceManager.GetString("Meas_RocOf", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_S() As String
        Get
            Return ResourceManager.GetString("Meas_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_S_1() As String
        Get
            Return ResourceManager.GetString("Meas_S_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_S_1_Max() As String
        Get
            Return ResourceManager.GetString("Meas_S_1_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_S_1_Min() As String
        Get
            Return ResourceManager.GetString("Meas_S_1_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_S_2() As String
        Get
            Return ResourceManager.GetString("Meas_S_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_S_2_Max() As String
        Get
            Return ResourceManager.GetString("Meas_S_2_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_S_2_Min() As String
        Get
            Return ResourceManager.GetString("Meas_S_2_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_S_3() As String
        Get
            Return ResourceManager.GetString("Meas_S_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_S_3_Max() As String
        Get
            Return ResourceManager.GetString("Meas_S_3_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_S_3_Min() As String
        Get
            Return ResourceManager.GetString("Meas_S_3_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_S_Tot() As String
        Get
            Return ResourceManager.GetString("Meas_S_Tot", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_S_Tot_Max() As String
        Get
            Return ResourceManager.GetString("Meas_S_Tot_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_S_Tot_Min() As String
        Get
            Return ResourceManager.GetString("Meas_S_Tot_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Sen_Func() As String
        Get
            Return ResourceManager.GetString("Meas_Sen_Func", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_SenT1() As String
        Get
            Return ResourceManager.GetString("Meas_SenT1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_SenT2() As String
        Get
            Return ResourceManager.GetString("Meas_SenT2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_SenT3() As String
        Get
            Return ResourceManager.GetString("Meas_SenT3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_SenT4() As String
        Get
            Return ResourceManager.GetString("Meas_SenT4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_SyncOffset() As String
        Get
            Return ResourceManager.GetString("Meas_SyncOffset", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_SyncStat() As String
        Get
            Return ResourceManager.GetString("Meas_SyncStat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_SyncTime() As String
        Get
            Return ResourceManager.GetString("Meas_SyncTime", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_T() As String
        Get
            Return ResourceManager.GetString("Meas_T", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_T_Int() As String
        Get
            Return ResourceManager.GetString("Meas_T_Int", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_T_Int_F() As String
        Get
            Return ResourceManager.GetString("Meas_T_Int_F", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_T_Int_Max() As String
        Get
            Return ResourceManager.GetString("Meas_T_Int_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_T_Int_Min() As String
        Get
            Return ResourceManager.GetString("Meas_T_Int_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_T_Int1() As String
        Get
            Return ResourceManager.GetString("Meas_T_Int1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_T_Snap() As String
        Get
            Return ResourceManager.GetString("Meas_T_Snap", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_T_Snap1() As String
        Get
            Return ResourceManager.GetString("Meas_T_Snap1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Tam1() As String
        Get
            Return ResourceManager.GetString("Meas_Tam1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Tam1_No() As String
        Get
            Return ResourceManager.GetString("Meas_Tam1_No", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Tam1_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Tam1_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Tam2() As String
        Get
            Return ResourceManager.GetString("Meas_Tam2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Tam2_No() As String
        Get
            Return ResourceManager.GetString("Meas_Tam2_No", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Tam2_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Tam2_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Tam3() As String
        Get
            Return ResourceManager.GetString("Meas_Tam3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Tam3_No() As String
        Get
            Return ResourceManager.GetString("Meas_Tam3_No", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Tam3_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Tam3_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Tam4() As String
        Get
            Return ResourceManager.GetString("Meas_Tam4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Tam4_No() As String
        Get
            Return ResourceManager.GetString("Meas_Tam4_No", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Tam4_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Tam4_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_TDD_I1() As String
        Get
            Return ResourceManager.GetString("Meas_TDD_I1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_TDD_I2() As String
        Get
            Return ResourceManager.GetString("Meas_TDD_I2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_TDD_I3() As String
        Get
            Return ResourceManager.GetString("Meas_TDD_I3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_THD_I1() As String
        Get
            Return ResourceManager.GetString("Meas_THD_I1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_THD_I2() As String
        Get
            Return ResourceManager.GetString("Meas_THD_I2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_THD_I3() As String
        Get
            Return ResourceManager.GetString("Meas_THD_I3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_THD_IG() As String
        Get
            Return ResourceManager.GetString("Meas_THD_IG", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_THD_U1() As String
        Get
            Return ResourceManager.GetString("Meas_THD_U1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_THD_U2() As String
        Get
            Return ResourceManager.GetString("Meas_THD_U2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_THD_U3() As String
        Get
            Return ResourceManager.GetString("Meas_THD_U3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_THD_UG() As String
        Get
            Return ResourceManager.GetString("Meas_THD_UG", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_THD_Upp1() As String
        Get
            Return ResourceManager.GetString("Meas_THD_Upp1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_THD_Upp2() As String
        Get
            Return ResourceManager.GetString("Meas_THD_Upp2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_THD_Upp3() As String
        Get
            Return ResourceManager.GetString("Meas_THD_Upp3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Time_NW() As String
        Get
            Return ResourceManager.GetString("Meas_Time_NW", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Time_Set() As String
        Get
            Return ResourceManager.GetString("Meas_Time_Set", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U() As String
        Get
            Return ResourceManager.GetString("Meas_U", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_1() As String
        Get
            Return ResourceManager.GetString("Meas_U_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_1_Max() As String
        Get
            Return ResourceManager.GetString("Meas_U_1_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_1_Min() As String
        Get
            Return ResourceManager.GetString("Meas_U_1_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_2() As String
        Get
            Return ResourceManager.GetString("Meas_U_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_2_Max() As String
        Get
            Return ResourceManager.GetString("Meas_U_2_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_2_Min() As String
        Get
            Return ResourceManager.GetString("Meas_U_2_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_3() As String
        Get
            Return ResourceManager.GetString("Meas_U_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_3_Max() As String
        Get
            Return ResourceManager.GetString("Meas_U_3_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_3_Min() As String
        Get
            Return ResourceManager.GetString("Meas_U_3_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_Avg() As String
        Get
            Return ResourceManager.GetString("Meas_U_Avg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_Avg_p2p() As String
        Get
            Return ResourceManager.GetString("Meas_U_Avg_p2p", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_CPU() As String
        Get
            Return ResourceManager.GetString("Meas_U_CPU", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_DC() As String
        Get
            Return ResourceManager.GetString("Meas_U_DC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_G() As String
        Get
            Return ResourceManager.GetString("Meas_U_G", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_L1() As String
        Get
            Return ResourceManager.GetString("Meas_U_L1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_L2() As String
        Get
            Return ResourceManager.GetString("Meas_U_L2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_L3() As String
        Get
            Return ResourceManager.GetString("Meas_U_L3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_LG() As String
        Get
            Return ResourceManager.GetString("Meas_U_LG", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_n() As String
        Get
            Return ResourceManager.GetString("Meas_U_n", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_Nominal() As String
        Get
            Return ResourceManager.GetString("Meas_U_Nominal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_Ns() As String
        Get
            Return ResourceManager.GetString("Meas_U_Ns", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_Nsa() As String
        Get
            Return ResourceManager.GetString("Meas_U_Nsa", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_Ps() As String
        Get
            Return ResourceManager.GetString("Meas_U_Ps", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_Psa() As String
        Get
            Return ResourceManager.GetString("Meas_U_Psa", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_Unb() As String
        Get
            Return ResourceManager.GetString("Meas_U_Unb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_Unb0() As String
        Get
            Return ResourceManager.GetString("Meas_U_Unb0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_Uo() As String
        Get
            Return ResourceManager.GetString("Meas_U_Uo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_Zs() As String
        Get
            Return ResourceManager.GetString("Meas_U_Zs", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_Zs3() As String
        Get
            Return ResourceManager.GetString("Meas_U_Zs3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_Zsa() As String
        Get
            Return ResourceManager.GetString("Meas_U_Zsa", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U_ZsRa() As String
        Get
            Return ResourceManager.GetString("Meas_U_ZsRa", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U1_Amp() As String
        Get
            Return ResourceManager.GetString("Meas_U1_Amp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U1_Phi() As String
        Get
            Return ResourceManager.GetString("Meas_U1_Phi", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U2_Amp() As String
        Get
            Return ResourceManager.GetString("Meas_U2_Amp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U2_Phi() As String
        Get
            Return ResourceManager.GetString("Meas_U2_Phi", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U3_Amp() As String
        Get
            Return ResourceManager.GetString("Meas_U3_Amp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_U3_Phi() As String
        Get
            Return ResourceManager.GetString("Meas_U3_Phi", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_UG_Amp() As String
        Get
            Return ResourceManager.GetString("Meas_UG_Amp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_UG_Phi() As String
        Get
            Return ResourceManager.GetString("Meas_UG_Phi", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Uod_1() As String
        Get
            Return ResourceManager.GetString("Meas_Uod_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Uod_2() As String
        Get
            Return ResourceManager.GetString("Meas_Uod_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Uod_3() As String
        Get
            Return ResourceManager.GetString("Meas_Uod_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Upp_1() As String
        Get
            Return ResourceManager.GetString("Meas_Upp_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Upp_1_Max() As String
        Get
            Return ResourceManager.GetString("Meas_Upp_1_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Upp_1_Min() As String
        Get
            Return ResourceManager.GetString("Meas_Upp_1_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Upp_2() As String
        Get
            Return ResourceManager.GetString("Meas_Upp_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Upp_2_Max() As String
        Get
            Return ResourceManager.GetString("Meas_Upp_2_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Upp_2_Min() As String
        Get
            Return ResourceManager.GetString("Meas_Upp_2_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Upp_3() As String
        Get
            Return ResourceManager.GetString("Meas_Upp_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Upp_3_Max() As String
        Get
            Return ResourceManager.GetString("Meas_Upp_3_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Upp_3_Min() As String
        Get
            Return ResourceManager.GetString("Meas_Upp_3_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Usig_L1() As String
        Get
            Return ResourceManager.GetString("Meas_Usig_L1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Usig_L12() As String
        Get
            Return ResourceManager.GetString("Meas_Usig_L12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Usig_L2() As String
        Get
            Return ResourceManager.GetString("Meas_Usig_L2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Usig_L23() As String
        Get
            Return ResourceManager.GetString("Meas_Usig_L23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Usig_L3() As String
        Get
            Return ResourceManager.GetString("Meas_Usig_L3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Usig_L31() As String
        Get
            Return ResourceManager.GetString("Meas_Usig_L31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Uud_1() As String
        Get
            Return ResourceManager.GetString("Meas_Uud_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Uud_2() As String
        Get
            Return ResourceManager.GetString("Meas_Uud_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Uud_3() As String
        Get
            Return ResourceManager.GetString("Meas_Uud_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_WiFi_SigLev() As String
        Get
            Return ResourceManager.GetString("Meas_WiFi_SigLev", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_WiFi_Stat() As String
        Get
            Return ResourceManager.GetString("Meas_WiFi_Stat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_AlaCond1() As String
        Get
            Return ResourceManager.GetString("Sett_A_AlaCond1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm1() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm10() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm11() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm12() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm13() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm14() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm15() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm16() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm17() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm18() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm19() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm2() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm20() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm21() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm22() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm23() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm24() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm25() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm26() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm27() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm28() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm29() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm3() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm30() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm31() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm32() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm32", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm4() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm5() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm6() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm7() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm8() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Alarm9() As String
        Get
            Return ResourceManager.GetString("Sett_A_Alarm9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Delay1() As String
        Get
            Return ResourceManager.GetString("Sett_A_Delay1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_DispNot() As String
        Get
            Return ResourceManager.GetString("Sett_A_DispNot", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Fast1() As String
        Get
            Return ResourceManager.GetString("Sett_A_Fast1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Flag() As String
        Get
            Return ResourceManager.GetString("Sett_A_Flag", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Flag1() As String
        Get
            Return ResourceManager.GetString("Sett_A_Flag1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Hyst1() As String
        Get
            Return ResourceManager.GetString("Sett_A_Hyst1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_LimEnb() As String
        Get
            Return ResourceManager.GetString("Sett_A_LimEnb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Limit1() As String
        Get
            Return ResourceManager.GetString("Sett_A_Limit1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_Limit2() As String
        Get
            Return ResourceManager.GetString("Sett_A_Limit2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_MD1() As String
        Get
            Return ResourceManager.GetString("Sett_A_MD1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_RelStat() As String
        Get
            Return ResourceManager.GetString("Sett_A_RelStat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_A_ResStatus() As String
        Get
            Return ResourceManager.GetString("Sett_A_ResStatus", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_A_Auto_R() As String
        Get
            Return ResourceManager.GetString("Sett_C_A_Auto_R", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_A_LI_1() As String
        Get
            Return ResourceManager.GetString("Sett_C_A_LI_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_A_LI_2() As String
        Get
            Return ResourceManager.GetString("Sett_C_A_LI_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_A_LI_3() As String
        Get
            Return ResourceManager.GetString("Sett_C_A_LI_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_A_LI_4() As String
        Get
            Return ResourceManager.GetString("Sett_C_A_LI_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_A_Prim() As String
        Get
            Return ResourceManager.GetString("Sett_C_A_Prim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_A_Prim_Aux() As String
        Get
            Return ResourceManager.GetString("Sett_C_A_Prim_Aux", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_A_Range() As String
        Get
            Return ResourceManager.GetString("Sett_C_A_Range", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_A_Sec() As String
        Get
            Return ResourceManager.GetString("Sett_C_A_Sec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_A_Sec_Aux() As String
        Get
            Return ResourceManager.GetString("Sett_C_A_Sec_Aux", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_Auto_R() As String
        Get
            Return ResourceManager.GetString("Sett_C_Auto_R", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_Connect() As String
        Get
            Return ResourceManager.GetString("Sett_C_Connect", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_C_ConnectR() As String
        Get
            Return ResourceManager.GetString("Sett_C_ConnectR", resourceCulture)
        End Get
    End Property


End Class
