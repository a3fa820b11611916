Option Strict On
Option Explicit On

Partial Friend Class ResourcesRENMENO_en_EN

    Friend Shared ReadOnly Property Sett_P_Limit() As String
        Get
            Return ResourceManager.GetString("Sett_P_Limit", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Limit1() As String
        Get
            Return ResourceManager.GetString("Sett_P_Limit1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Limit3() As String
        Get
            Return ResourceManager.GetString("Sett_P_Limit3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_LimitDf() As String
        Get
            Return ResourceManager.GetString("Sett_P_LimitDf", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Lock() As String
        Get
            Return ResourceManager.GetString("Sett_P_Lock", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Lock_FPC() As String
        Get
            Return ResourceManager.GetString("Sett_P_Lock_FPC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Monitor() As String
        Get
            Return ResourceManager.GetString("Sett_P_Monitor", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Output() As String
        Get
            Return ResourceManager.GetString("Sett_P_Output", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Pass() As String
        Get
            Return ResourceManager.GetString("Sett_P_Pass", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Pass1() As String
        Get
            Return ResourceManager.GetString("Sett_P_Pass1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Pass1_Enb() As String
        Get
            Return ResourceManager.GetString("Sett_P_Pass1_Enb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Pass1_FPC() As String
        Get
            Return ResourceManager.GetString("Sett_P_Pass1_FPC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Pass2() As String
        Get
            Return ResourceManager.GetString("Sett_P_Pass2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Pass2_Enb() As String
        Get
            Return ResourceManager.GetString("Sett_P_Pass2_Enb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Pass2_FPC() As String
        Get
            Return ResourceManager.GetString("Sett_P_Pass2_FPC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Sft() As String
        Get
            Return ResourceManager.GetString("Sett_P_Sft", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Sys_Conn() As String
        Get
            Return ResourceManager.GetString("Sett_P_Sys_Conn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Sys_Curr() As String
        Get
            Return ResourceManager.GetString("Sett_P_Sys_Curr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Sys_Freq() As String
        Get
            Return ResourceManager.GetString("Sett_P_Sys_Freq", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Sys_Powr() As String
        Get
            Return ResourceManager.GetString("Sett_P_Sys_Powr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Sys_RCFavg() As String
        Get
            Return ResourceManager.GetString("Sett_P_Sys_RCFavg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Sys_Rot() As String
        Get
            Return ResourceManager.GetString("Sett_P_Sys_Rot", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Sys_Shft() As String
        Get
            Return ResourceManager.GetString("Sett_P_Sys_Shft", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Sys_Volt() As String
        Get
            Return ResourceManager.GetString("Sett_P_Sys_Volt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_P_Uo() As String
        Get
            Return ResourceManager.GetString("Sett_P_Uo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ActGroup() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ActGroup", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Active() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Active", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Alarm() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Alarm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AlarmSet() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AlarmSet", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AlarmT() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AlarmT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AlarmTC() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AlarmTC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AlowStart() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AlowStart", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Ambient() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Ambient", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AmbTemp() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AmbTemp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AmCon() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AmCon", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AmSrc() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AmSrc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AmTmp() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AmTmp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AnLevel() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AnLevel", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AO_Hi() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AO_Hi", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AO_Lo() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AO_Lo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AO_Rng() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AO_Rng", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AO_Sig() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AO_Sig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AO_Src() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AO_Src", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AO1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AO1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AO2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AO2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AO3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AO3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AscMod() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AscMod", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AsLev_Hz() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AsLev_Hz", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AsyAR() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AsyAR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AsyCE() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AsyCE", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AsynF() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AsynF", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_AsynV() As String
        Get
            Return ResourceManager.GetString("Sett_PF_AsynV", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_BlDelay() As String
        Get
            Return ResourceManager.GetString("Sett_PF_BlDelay", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_BlDur() As String
        Get
            Return ResourceManager.GetString("Sett_PF_BlDur", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_BlInpT() As String
        Get
            Return ResourceManager.GetString("Sett_PF_BlInpT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Block() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Block", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Block_DF() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Block_DF", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Block_FA() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Block_FA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Block_VA() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Block_VA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_BlockSet() As String
        Get
            Return ResourceManager.GetString("Sett_PF_BlockSet", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CB_Max() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CB_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CB_Nom() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CB_Nom", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Cbclose() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Cbclose", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CbEnabled() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CbEnabled", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CBPD_Del() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CBPD_Del", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CbTime() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CbTime", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Close() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Close", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CloseAlow() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CloseAlow", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CloseBloc() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CloseBloc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CLPickup() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CLPickup", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ClPul() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ClPul", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Cnt_Aval() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Cnt_Aval", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Cnt_Res() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Cnt_Res", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Cnt_Rval() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Cnt_Rval", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Cnt_Src() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Cnt_Src", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ColdStart() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ColdStart", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_COM_Cnt() As String
        Get
            Return ResourceManager.GetString("Sett_PF_COM_Cnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_COM_Pwd() As String
        Get
            Return ResourceManager.GetString("Sett_PF_COM_Pwd", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_COM_Rst() As String
        Get
            Return ResourceManager.GetString("Sett_PF_COM_Rst", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_COM_Test() As String
        Get
            Return ResourceManager.GetString("Sett_PF_COM_Test", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_COM_Unl() As String
        Get
            Return ResourceManager.GetString("Sett_PF_COM_Unl", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CommObj() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CommObj", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Comp() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Comp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ComTout() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ComTout", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Connect() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Connect", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ConSett() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ConSett", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ConStart() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ConStart", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Control() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Control", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Counter1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Counter1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Counter2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Counter2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Counter3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Counter3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Counter4() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Counter4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Counter5() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Counter5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Counter6() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Counter6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Cross() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Cross", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CRT() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CRT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Crv_A() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Crv_A", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Crv_B() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Crv_B", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Crv_K() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Crv_K", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Crv_K1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Crv_K1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Crv_K2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Crv_K2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Crv_Q() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Crv_Q", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CTg_Prim() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CTg_Prim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CTg_Sec() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CTg_Sec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CTp_Prim() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CTp_Prim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CTp_Sec() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CTp_Sec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CurrUnbF() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CurrUnbF", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Curve1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Curve1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Curve2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Curve2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Curve3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Curve3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Curve4() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Curve4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CycNo() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CycNo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_CycSett() As String
        Get
            Return ResourceManager.GetString("Sett_PF_CycSett", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dbinp() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dbinp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dead() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dead", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dead1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dead1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dead2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dead2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dead3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dead3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dead4() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dead4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dead5() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dead5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DeadTime() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DeadTime", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Delay() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Delay", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Delay_00() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Delay_00", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Delay_11() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Delay_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dev_AIDCr() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dev_AIDCr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dev_Angr() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dev_Angr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dev_DCr() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dev_DCr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dev_fr() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dev_fr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dev_Ig() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dev_Ig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dev_Igr() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dev_Igr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dev_Ip() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dev_Ip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dev_Ipr() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dev_Ipr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dev_PFr() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dev_PFr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dev_Pr() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dev_Pr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dev_U() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dev_U", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dev_Ug() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dev_Ug", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dev_Ugr() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dev_Ugr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Dev_Ur() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Dev_Ur", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Device() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Device", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_df_Delay() As String
        Get
            Return ResourceManager.GetString("Sett_PF_df_Delay", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_df_Factor() As String
        Get
            Return ResourceManager.GetString("Sett_PF_df_Factor", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_df_Level() As String
        Get
            Return ResourceManager.GetString("Sett_PF_df_Level", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DI_Eve() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DI_Eve", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DI_Log() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DI_Log", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DI_Off() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DI_Off", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DI_On() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DI_On", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DI_Sig() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DI_Sig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DI_Src() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DI_Src", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DIF1_IRH2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DIF1_IRH2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DIF1_IRH5() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DIF1_IRH5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Direct() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Direct", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DirEnb() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DirEnb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DirMode() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DirMode", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DirSet() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DirSet", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_CB() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_CB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_CB1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_CB1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_CB2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_CB2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_CBR() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_CBR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_Delay() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_Delay", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_Logic() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_Logic", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_MapR() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_MapR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_Pulse() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_Pulse", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_SetL() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_SetL", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_SetR() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_SetR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_SL() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_SL", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_SLC() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_SLC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_SLP() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_SLP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_SLT() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_SLT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_SP() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_SP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_SRC() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_SRC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_SRP() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_SRP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_SRT() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_SRT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_SS() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_SS", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_ST() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_ST", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DO_SV() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DO_SV", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DoClose() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DoClose", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI10() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI11() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI12() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI13() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI14() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI15() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI16() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI17() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI18() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI19() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI20() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI21() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI22() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI23() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI24() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI25() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI26() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI27() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI28() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI29() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI30() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI4() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI5() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI6() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI7() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_DRC_DI8() As String
        Get
            Return ResourceManager.GetString("Sett_PF_DRC_DI8", resourceCulture)
        End Get
    End Property
End Class
