Option Strict On
Option Explicit On

Imports System

Partial Friend Class Resources_deu_DE
    
    Friend Shared ReadOnly Property Res60_MeasRes_Output1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Output1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Output2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Output2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Output3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Output3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Output4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Output4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_OutVal() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OutVal", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_OV1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OV1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_OV2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OV2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_P() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_P", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_P2Pmeas() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_P2Pmeas", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Param() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Param", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_PF() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_PF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pickup() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pickup", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pmeas() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pmeas", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_ActGrp() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_ActGrp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Active() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Active", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Alarm() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Alarm", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_AsyB() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_AsyB", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Blck() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Blck", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_CntA() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_CntA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_CntV() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_CntV", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_d2f() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_d2f", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_df() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_df", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_dfb() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_dfb", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_DrT() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_DrT", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_ExCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_ExCnt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_HotS() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_HotS", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_InCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_InCnt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_InhBl() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_InhBl", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Inhib() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Inhib", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_LocT() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_LocT", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_LScnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_LScnt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_NegDer() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_NegDer", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Over() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Over", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_OvrCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_OvrCnt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PckCnt1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PckCnt1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PckCnt12() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PckCnt12", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PckCnt2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PckCnt2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PckCnt23() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PckCnt23", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PckCnt3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PckCnt3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PckCnt31() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PckCnt31", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Pick() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Pick", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PickBl() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PickBl", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PickCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PickCnt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PickL1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PickL1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PickL2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PickL2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PickL3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PickL3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PosDer() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PosDer", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Rtd() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Rtd", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_RtdCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_RtdCnt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Run() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Run", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_RunH() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_RunH", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_RunM() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_RunM", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_RunS() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_RunS", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_StaCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_StaCnt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_StaE() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_StaE", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_StaL() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_StaL", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Stall() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Stall", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Start() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Start", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_StI() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_StI", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_StIC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_StIC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_StIH() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_StIH", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_StlCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_StlCnt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_StRe() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_StRe", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_T1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_T1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_T2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_T2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_T3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_T3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Tal() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Tal", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Temp() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Temp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Thi() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Thi", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Trip() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Trip", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_TripAl() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_TripAl", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_TripCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_TripCnt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_TripL1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_TripL1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_TripL2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_TripL2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_TripL3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_TripL3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_TrpBl() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_TrpBl", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_TrT() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_TrT", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_VAB() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_VAB", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_PrePeriod() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_PrePeriod", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Probe1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Probe1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Probe2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Probe2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Probe3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Probe3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Probe4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Probe4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Probe5() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Probe5", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Probe6() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Probe6", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Probe7() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Probe7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Probe8() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Probe8", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_ARC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_ARC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_BUC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_BUC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_CB() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_CB", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_EXT() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_EXT", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_LR() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_LR", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_MC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_MC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_MTO() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_MTO", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_NSOC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_NSOC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_NVD() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_NVD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_OC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_OC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_OCE() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_OCE", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_OF() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_OF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_OV() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_OV", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_PSUV() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_PSUV", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_REF() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_REF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_ROCOF() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_ROCOF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_ROV() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_ROV", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_RUV() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_RUV", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_SPH() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_SPH", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_TCS() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_TCS", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_TM() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_TM", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_TO() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_TO", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_TSW() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_TSW", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_UC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_UC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_UF() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_UF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_UV() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_UV", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Protection() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Protection", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_PS() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_PS", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_PSA() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_PSA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_PSUV1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_PSUV1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_PSUV2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_PSUV2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Dips() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Dips", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_f1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_f1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_f2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_f2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_freQ() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_freQ", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Har() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Har", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Isig() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Isig", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Long() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Long", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Overvolt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Overvolt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Plt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Plt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Pst() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Pst", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_RVC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_RVC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Short() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Short", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_THD() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_THD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Usig() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Usig", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Volt1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Volt1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Volt2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Volt2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Volt3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Volt3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_REF1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_REF1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_REF2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_REF2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Remark() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Remark", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Report() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Report", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_ReqQ() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_ReqQ", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Reset() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Reset", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_ResetTime() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_ResetTime", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_ROCOF1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_ROCOF1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_RUV1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_RUV1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_S() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_S", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_SPH1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_SPH1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Standard() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Standard", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_StartDate() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_StartDate", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_State() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_State", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Statistics() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Statistics", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Status() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Status", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Supervision() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Supervision", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Tarif1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Tarif1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Tarif2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Tarif2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Tarif3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Tarif3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Tarif4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Tarif4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_TCS1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TCS1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Temp() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Temp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_TempDev() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TempDev", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_TempSen1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TempSen1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_TempSen2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TempSen2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_TempSen3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TempSen3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_TempSen4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TempSen4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_THD() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_THD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_THD_Bands() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_THD_Bands", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Time() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_TM1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TM1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_TO1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TO1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Today() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Today", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Total() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Total", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_Trip() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Trip", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_TripActive() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TripActive", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_TripCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TripCnt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_TSW1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TSW1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_TSW2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TSW2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_U_Amp() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_U_Amp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_U_RMS() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_U_RMS", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_U_THD() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_U_THD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_UC1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_UC1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_UF1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_UF1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_UF2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_UF2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_UF3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_UF3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_UF4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_UF4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_UV1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_UV1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res60_MeasRes_UV2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_UV2", resourceCulture)
        End Get
    End Property
End Class
