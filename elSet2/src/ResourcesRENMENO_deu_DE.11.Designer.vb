Option Strict On
Option Explicit On

Imports System

Partial Friend Class ResourcesRENMENO_deu_DE

    Friend Shared ReadOnly Property Sett_Trg_ComG12() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_ComG13() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_ComG14() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_ComG15() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_ComG16() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_ComG2() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_ComG3() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_ComG4() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_ComG5() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_ComG6() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_ComG7() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_ComG8() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_ComG9() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_Dig_RetT() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_Dig_RetT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_DigCng1() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_DigCng1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_DigG1() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_DigG1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_DigG2() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_DigG2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_DigG3() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_DigG3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_DigG4() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_DigG4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_DigInp1() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_DigInp1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_Eth1() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_Eth1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_Eth2() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_Eth2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_Eth3() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_Eth3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_Eth4() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_Eth4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_Eth5() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_Eth5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_Eth6() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_Eth6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_Eth7() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_Eth7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_Eth8() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_Eth8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogFun1() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogFun1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogFun10() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogFun10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogFun11() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogFun11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogFun12() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogFun12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogFun13() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogFun13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogFun14() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogFun14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogFun15() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogFun15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogFun16() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogFun16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogFun2() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogFun2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogFun3() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogFun3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogFun4() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogFun4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogFun5() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogFun5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogFun6() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogFun6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogFun7() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogFun7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogFun8() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogFun8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogFun9() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogFun9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogInp1() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogInp1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogInp10() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogInp10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogInp11() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogInp11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogInp12() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogInp12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogInp13() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogInp13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogInp14() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogInp14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogInp15() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogInp15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogInp16() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogInp16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogInp2() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogInp2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogInp3() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogInp3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogInp4() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogInp4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogInp5() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogInp5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogInp6() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogInp6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogInp7() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogInp7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogInp8() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogInp8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_LogInp9() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_LogInp9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trig_Act() As String
        Get
            Return ResourceManager.GetString("Sett_Trig_Act", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trig_DefAct() As String
        Get
            Return ResourceManager.GetString("Sett_Trig_DefAct", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trig_Dip() As String
        Get
            Return ResourceManager.GetString("Sett_Trig_Dip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trig_EtID() As String
        Get
            Return ResourceManager.GetString("Sett_Trig_EtID", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trig_EtIDR() As String
        Get
            Return ResourceManager.GetString("Sett_Trig_EtIDR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trig_EtPort() As String
        Get
            Return ResourceManager.GetString("Sett_Trig_EtPort", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trig_Inrus() As String
        Get
            Return ResourceManager.GetString("Sett_Trig_Inrus", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trig_Int() As String
        Get
            Return ResourceManager.GetString("Sett_Trig_Int", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trig_IntEn() As String
        Get
            Return ResourceManager.GetString("Sett_Trig_IntEn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trig_RVC() As String
        Get
            Return ResourceManager.GetString("Sett_Trig_RVC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trig_Swell() As String
        Get
            Return ResourceManager.GetString("Sett_Trig_Swell", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TrigI_Chng() As String
        Get
            Return ResourceManager.GetString("Sett_TrigI_Chng", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TrigI_Grp() As String
        Get
            Return ResourceManager.GetString("Sett_TrigI_Grp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TrigU_Chng() As String
        Get
            Return ResourceManager.GetString("Sett_TrigU_Chng", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TrigU_Grp() As String
        Get
            Return ResourceManager.GetString("Sett_TrigU_Grp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TrigU_HolT() As String
        Get
            Return ResourceManager.GetString("Sett_TrigU_HolT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TrigU_Peak() As String
        Get
            Return ResourceManager.GetString("Sett_TrigU_Peak", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TrigU_Shap() As String
        Get
            Return ResourceManager.GetString("Sett_TrigU_Shap", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_X_Adr1() As String
        Get
            Return ResourceManager.GetString("Sett_X_Adr1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_X_An_Max() As String
        Get
            Return ResourceManager.GetString("Sett_X_An_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_X_An_Par() As String
        Get
            Return ResourceManager.GetString("Sett_X_An_Par", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_X_An_Type() As String
        Get
            Return ResourceManager.GetString("Sett_X_An_Type", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_X_Out1() As String
        Get
            Return ResourceManager.GetString("Sett_X_Out1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_X_Out2() As String
        Get
            Return ResourceManager.GetString("Sett_X_Out2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_X_Out3() As String
        Get
            Return ResourceManager.GetString("Sett_X_Out3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_X_Out4() As String
        Get
            Return ResourceManager.GetString("Sett_X_Out4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_X_Type_01() As String
        Get
            Return ResourceManager.GetString("Sett_X_Type_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_X_Type_02() As String
        Get
            Return ResourceManager.GetString("Sett_X_Type_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_X_Type_03() As String
        Get
            Return ResourceManager.GetString("Sett_X_Type_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_X_Type_04() As String
        Get
            Return ResourceManager.GetString("Sett_X_Type_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Alarm_1() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Alarm_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Alarm_2() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Alarm_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Alarm_3() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Alarm_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Alarm_4() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Alarm_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Alarm_5() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Alarm_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Alarm_6() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Alarm_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Alarm_7() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Alarm_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Alarm_8() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Alarm_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Alarm_Mask() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Alarm_Mask", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Alarm_Stat() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Alarm_Stat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Dev_Ident() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Dev_Ident", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_GSM_Num1() As String
        Get
            Return ResourceManager.GetString("Sett_Y_GSM_Num1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_GSM_Num2() As String
        Get
            Return ResourceManager.GetString("Sett_Y_GSM_Num2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_GSM_Num3() As String
        Get
            Return ResourceManager.GetString("Sett_Y_GSM_Num3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_GSM_Ret1() As String
        Get
            Return ResourceManager.GetString("Sett_Y_GSM_Ret1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_GSM_Ret2() As String
        Get
            Return ResourceManager.GetString("Sett_Y_GSM_Ret2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_GSM_Ret3() As String
        Get
            Return ResourceManager.GetString("Sett_Y_GSM_Ret3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Info_1() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Info_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Info_10() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Info_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Info_11() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Info_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Info_12() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Info_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Info_13() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Info_13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Info_14() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Info_14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Info_15() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Info_15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Info_16() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Info_16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Info_2() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Info_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Info_3() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Info_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Info_4() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Info_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Info_5() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Info_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Info_6() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Info_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Info_7() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Info_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Info_8() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Info_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Info_9() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Info_9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO_P1_Inp() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO_P1_Inp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO_P1_Len() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO_P1_Len", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO_P2_Inp() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO_P2_Inp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO_P2_Len() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO_P2_Len", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_A1_Act() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_A1_Act", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_A1_Lim() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_A1_Lim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_A1_Sta() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_A1_Sta", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_A1_Tim() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_A1_Tim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_A2_Act() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_A2_Act", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_A2_Lim() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_A2_Lim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_A2_Sta() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_A2_Sta", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_A2_Tim() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_A2_Tim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_Dev() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_Dev", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_Fun() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_Fun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_M_Add() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_M_Add", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_M_Ext() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_M_Ext", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_M_Mode() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_M_Mode", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_M_RDR1() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_M_RDR1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_M_RDR2() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_M_RDR2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_M_Star() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_M_Star", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_M_Time() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_M_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_Max() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_Name() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_Name", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_Note() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_Note", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_SerNo() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_SerNo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_Snap() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_Snap", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_Tamp() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_Tamp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_Type() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_Type", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_IO1_Value() As String
        Get
            Return ResourceManager.GetString("Sett_Y_IO1_Value", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Sch_Date() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Sch_Date", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Sch_Enable() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Sch_Enable", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Sch_Inter() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Sch_Inter", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Sch_Reg() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Sch_Reg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Sch_Stop() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Sch_Stop", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Sch_Time() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Sch_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_Time_Sync() As String
        Get
            Return ResourceManager.GetString("Sett_Y_Time_Sync", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_WKP_Durat() As String
        Get
            Return ResourceManager.GetString("Sett_Y_WKP_Durat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Y_WKP_Status() As String
        Get
            Return ResourceManager.GetString("Sett_Y_WKP_Status", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_A_AlaCond1() As String
        Get
            Return ResourceManager.GetString("TT_A_AlaCond1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_A_Alarm1() As String
        Get
            Return ResourceManager.GetString("TT_A_Alarm1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_A_Delay1() As String
        Get
            Return ResourceManager.GetString("TT_A_Delay1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_A_DispNot() As String
        Get
            Return ResourceManager.GetString("TT_A_DispNot", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_A_Fast1() As String
        Get
            Return ResourceManager.GetString("TT_A_Fast1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_A_Hyst1() As String
        Get
            Return ResourceManager.GetString("TT_A_Hyst1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_A_LimEnb() As String
        Get
            Return ResourceManager.GetString("TT_A_LimEnb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_A_MD1() As String
        Get
            Return ResourceManager.GetString("TT_A_MD1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_A_Output() As String
        Get
            Return ResourceManager.GetString("TT_A_Output", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_A_RelStat() As String
        Get
            Return ResourceManager.GetString("TT_A_RelStat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_A_ResStatus() As String
        Get
            Return ResourceManager.GetString("TT_A_ResStatus", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_A_Auto_R() As String
        Get
            Return ResourceManager.GetString("TT_C_A_Auto_R", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_A_Prim() As String
        Get
            Return ResourceManager.GetString("TT_C_A_Prim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_A_Prim_Aux() As String
        Get
            Return ResourceManager.GetString("TT_C_A_Prim_Aux", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_A_Range() As String
        Get
            Return ResourceManager.GetString("TT_C_A_Range", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_A_Sec() As String
        Get
            Return ResourceManager.GetString("TT_C_A_Sec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_A_Sec_Aux() As String
        Get
            Return ResourceManager.GetString("TT_C_A_Sec_Aux", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_Connect() As String
        Get
            Return ResourceManager.GetString("TT_C_Connect", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_ConnectR() As String
        Get
            Return ResourceManager.GetString("TT_C_ConnectR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_CT_Con() As String
        Get
            Return ResourceManager.GetString("TT_C_CT_Con", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_CT_Con1() As String
        Get
            Return ResourceManager.GetString("TT_C_CT_Con1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_CT_Con2() As String
        Get
            Return ResourceManager.GetString("TT_C_CT_Con2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_FreqN() As String
        Get
            Return ResourceManager.GetString("TT_C_FreqN", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_Log_Inp() As String
        Get
            Return ResourceManager.GetString("TT_C_Log_Inp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_R_Zero() As String
        Get
            Return ResourceManager.GetString("TT_C_R_Zero", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_TTD_Lim() As String
        Get
            Return ResourceManager.GetString("TT_C_TTD_Lim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_V_Auto_R() As String
        Get
            Return ResourceManager.GetString("TT_C_V_Auto_R", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_V_Prim() As String
        Get
            Return ResourceManager.GetString("TT_C_V_Prim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_V_Range() As String
        Get
            Return ResourceManager.GetString("TT_C_V_Range", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_C_V_Sec() As String
        Get
            Return ResourceManager.GetString("TT_C_V_Sec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_E_Cost_T1() As String
        Get
            Return ResourceManager.GetString("TT_E_Cost_T1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_E_Cost_T1a() As String
        Get
            Return ResourceManager.GetString("TT_E_Cost_T1a", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_E_Cost_T1b() As String
        Get
            Return ResourceManager.GetString("TT_E_Cost_T1b", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_E_Div1() As String
        Get
            Return ResourceManager.GetString("TT_E_Div1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_E_Div7() As String
        Get
            Return ResourceManager.GetString("TT_E_Div7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_E_En1() As String
        Get
            Return ResourceManager.GetString("TT_E_En1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_E_Exp() As String
        Get
            Return ResourceManager.GetString("TT_E_Exp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_E_ExpC() As String
        Get
            Return ResourceManager.GetString("TT_E_ExpC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_E_ExpP() As String
        Get
            Return ResourceManager.GetString("TT_E_ExpP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_E_LED_Cnt() As String
        Get
            Return ResourceManager.GetString("TT_E_LED_Cnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_E_LED_Len() As String
        Get
            Return ResourceManager.GetString("TT_E_LED_Len", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_E_LED_NoP() As String
        Get
            Return ResourceManager.GetString("TT_E_LED_NoP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_E_PO1() As String
        Get
            Return ResourceManager.GetString("TT_E_PO1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property TT_E_Q_Cal() As String
        Get
            Return ResourceManager.GetString("TT_E_Q_Cal", resourceCulture)
        End Get
    End Property
End Class
