Option Strict On
Option Explicit On

Partial Friend Class Resources_deu_DE

    Friend Shared ReadOnly Property Res95_Progss() As String
        Get
            Return ResourceManager.GetString("Res95_Progss", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Prot() As String
        Get
            Return ResourceManager.GetString("Res95_Prot", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_ProtBl() As String
        Get
            Return ResourceManager.GetString("Res95_ProtBl", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_RTD() As String
        Get
            Return ResourceManager.GetString("Res95_RTD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Run() As String
        Get
            Return ResourceManager.GetString("Res95_Run", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_RunS() As String
        Get
            Return ResourceManager.GetString("Res95_RunS", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Stall() As String
        Get
            Return ResourceManager.GetString("Res95_Stall", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Stallg() As String
        Get
            Return ResourceManager.GetString("Res95_Stallg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Start() As String
        Get
            Return ResourceManager.GetString("Res95_Start", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_StartAR() As String
        Get
            Return ResourceManager.GetString("Res95_StartAR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC0() As String
        Get
            Return ResourceManager.GetString("Res95_SWC0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC1() As String
        Get
            Return ResourceManager.GetString("Res95_SWC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC10() As String
        Get
            Return ResourceManager.GetString("Res95_SWC10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC11() As String
        Get
            Return ResourceManager.GetString("Res95_SWC11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC15() As String
        Get
            Return ResourceManager.GetString("Res95_SWC15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC16() As String
        Get
            Return ResourceManager.GetString("Res95_SWC16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC17() As String
        Get
            Return ResourceManager.GetString("Res95_SWC17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC19() As String
        Get
            Return ResourceManager.GetString("Res95_SWC19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC20() As String
        Get
            Return ResourceManager.GetString("Res95_SWC20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC21() As String
        Get
            Return ResourceManager.GetString("Res95_SWC21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC22() As String
        Get
            Return ResourceManager.GetString("Res95_SWC22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC23() As String
        Get
            Return ResourceManager.GetString("Res95_SWC23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC24() As String
        Get
            Return ResourceManager.GetString("Res95_SWC24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC25() As String
        Get
            Return ResourceManager.GetString("Res95_SWC25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC26() As String
        Get
            Return ResourceManager.GetString("Res95_SWC26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC27() As String
        Get
            Return ResourceManager.GetString("Res95_SWC27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC28() As String
        Get
            Return ResourceManager.GetString("Res95_SWC28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC29() As String
        Get
            Return ResourceManager.GetString("Res95_SWC29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC30() As String
        Get
            Return ResourceManager.GetString("Res95_SWC30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC31() As String
        Get
            Return ResourceManager.GetString("Res95_SWC31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC5() As String
        Get
            Return ResourceManager.GetString("Res95_SWC5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SWC6() As String
        Get
            Return ResourceManager.GetString("Res95_SWC6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SynExe() As String
        Get
            Return ResourceManager.GetString("Res95_SynExe", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_SynSt() As String
        Get
            Return ResourceManager.GetString("Res95_SynSt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Trip() As String
        Get
            Return ResourceManager.GetString("Res95_Trip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_TripA() As String
        Get
            Return ResourceManager.GetString("Res95_TripA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_TripL1() As String
        Get
            Return ResourceManager.GetString("Res95_TripL1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_TripL2() As String
        Get
            Return ResourceManager.GetString("Res95_TripL2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_TripL3() As String
        Get
            Return ResourceManager.GetString("Res95_TripL3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_TripOC() As String
        Get
            Return ResourceManager.GetString("Res95_TripOC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_TrTmp() As String
        Get
            Return ResourceManager.GetString("Res95_TrTmp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_UnBus() As String
        Get
            Return ResourceManager.GetString("Res95_UnBus", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_UnFed() As String
        Get
            Return ResourceManager.GetString("Res95_UnFed", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_UnsA() As String
        Get
            Return ResourceManager.GetString("Res95_UnsA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_UnsF() As String
        Get
            Return ResourceManager.GetString("Res95_UnsF", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_UnsV() As String
        Get
            Return ResourceManager.GetString("Res95_UnsV", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var01() As String
        Get
            Return ResourceManager.GetString("Res95_Var01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var02() As String
        Get
            Return ResourceManager.GetString("Res95_Var02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var03() As String
        Get
            Return ResourceManager.GetString("Res95_Var03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var04() As String
        Get
            Return ResourceManager.GetString("Res95_Var04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var05() As String
        Get
            Return ResourceManager.GetString("Res95_Var05", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var06() As String
        Get
            Return ResourceManager.GetString("Res95_Var06", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var07() As String
        Get
            Return ResourceManager.GetString("Res95_Var07", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var08() As String
        Get
            Return ResourceManager.GetString("Res95_Var08", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var09() As String
        Get
            Return ResourceManager.GetString("Res95_Var09", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var10() As String
        Get
            Return ResourceManager.GetString("Res95_Var10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var11() As String
        Get
            Return ResourceManager.GetString("Res95_Var11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var12() As String
        Get
            Return ResourceManager.GetString("Res95_Var12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var13() As String
        Get
            Return ResourceManager.GetString("Res95_Var13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var14() As String
        Get
            Return ResourceManager.GetString("Res95_Var14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var15() As String
        Get
            Return ResourceManager.GetString("Res95_Var15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var16() As String
        Get
            Return ResourceManager.GetString("Res95_Var16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var17() As String
        Get
            Return ResourceManager.GetString("Res95_Var17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var18() As String
        Get
            Return ResourceManager.GetString("Res95_Var18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var19() As String
        Get
            Return ResourceManager.GetString("Res95_Var19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var20() As String
        Get
            Return ResourceManager.GetString("Res95_Var20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var21() As String
        Get
            Return ResourceManager.GetString("Res95_Var21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var22() As String
        Get
            Return ResourceManager.GetString("Res95_Var22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var23() As String
        Get
            Return ResourceManager.GetString("Res95_Var23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Var24() As String
        Get
            Return ResourceManager.GetString("Res95_Var24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_VolAbl() As String
        Get
            Return ResourceManager.GetString("Res95_VolAbl", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96__BRF1() As String
        Get
            Return ResourceManager.GetString("Res96_*BRF1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96__INL1() As String
        Get
            Return ResourceManager.GetString("Res96_*INL1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96__LOCR1() As String
        Get
            Return ResourceManager.GetString("Res96_*LOCR1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96__LSDI1() As String
        Get
            Return ResourceManager.GetString("Res96_*LSDI1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96__LSDU1() As String
        Get
            Return ResourceManager.GetString("Res96_*LSDU1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96__SWC1() As String
        Get
            Return ResourceManager.GetString("Res96_*SWC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_ARC1() As String
        Get
            Return ResourceManager.GetString("Res96_ARC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_BUC1() As String
        Get
            Return ResourceManager.GetString("Res96_BUC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_BUC2() As String
        Get
            Return ResourceManager.GetString("Res96_BUC2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_CB1() As String
        Get
            Return ResourceManager.GetString("Res96_CB1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_COMM1() As String
        Get
            Return ResourceManager.GetString("Res96_COMM1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_DIGI1() As String
        Get
            Return ResourceManager.GetString("Res96_DIGI1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_EXT1() As String
        Get
            Return ResourceManager.GetString("Res96_EXT1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_EXT2() As String
        Get
            Return ResourceManager.GetString("Res96_EXT2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_FUNC1() As String
        Get
            Return ResourceManager.GetString("Res96_FUNC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_IR1() As String
        Get
            Return ResourceManager.GetString("Res96_IR1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_IR2() As String
        Get
            Return ResourceManager.GetString("Res96_IR2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_LOGI1() As String
        Get
            Return ResourceManager.GetString("Res96_LOGI1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_LR1() As String
        Get
            Return ResourceManager.GetString("Res96_LR1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_MC1() As String
        Get
            Return ResourceManager.GetString("Res96_MC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_MTO1() As String
        Get
            Return ResourceManager.GetString("Res96_MTO1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_NSOC1() As String
        Get
            Return ResourceManager.GetString("Res96_NSOC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_NSOC2() As String
        Get
            Return ResourceManager.GetString("Res96_NSOC2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_NSOV1() As String
        Get
            Return ResourceManager.GetString("Res96_NSOV1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_NVD1() As String
        Get
            Return ResourceManager.GetString("Res96_NVD1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_NVD2() As String
        Get
            Return ResourceManager.GetString("Res96_NVD2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_NVD3() As String
        Get
            Return ResourceManager.GetString("Res96_NVD3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_NVD4() As String
        Get
            Return ResourceManager.GetString("Res96_NVD4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_OC1() As String
        Get
            Return ResourceManager.GetString("Res96_OC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_OC2() As String
        Get
            Return ResourceManager.GetString("Res96_OC2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_OC3() As String
        Get
            Return ResourceManager.GetString("Res96_OC3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_OC4() As String
        Get
            Return ResourceManager.GetString("Res96_OC4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_OCE1() As String
        Get
            Return ResourceManager.GetString("Res96_OCE1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_OCE2() As String
        Get
            Return ResourceManager.GetString("Res96_OCE2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_OCE3() As String
        Get
            Return ResourceManager.GetString("Res96_OCE3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_OCE4() As String
        Get
            Return ResourceManager.GetString("Res96_OCE4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_OF1() As String
        Get
            Return ResourceManager.GetString("Res96_OF1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_OF2() As String
        Get
            Return ResourceManager.GetString("Res96_OF2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_OPP1() As String
        Get
            Return ResourceManager.GetString("Res96_OPP1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_OPP2() As String
        Get
            Return ResourceManager.GetString("Res96_OPP2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_OPQ1() As String
        Get
            Return ResourceManager.GetString("Res96_OPQ1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_OV1() As String
        Get
            Return ResourceManager.GetString("Res96_OV1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_OV2() As String
        Get
            Return ResourceManager.GetString("Res96_OV2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_PSUV1() As String
        Get
            Return ResourceManager.GetString("Res96_PSUV1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_PSUV2() As String
        Get
            Return ResourceManager.GetString("Res96_PSUV2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_REF1() As String
        Get
            Return ResourceManager.GetString("Res96_REF1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_REF2() As String
        Get
            Return ResourceManager.GetString("Res96_REF2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_ROC1() As String
        Get
            Return ResourceManager.GetString("Res96_ROC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_RUV1() As String
        Get
            Return ResourceManager.GetString("Res96_RUV1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_SC1() As String
        Get
            Return ResourceManager.GetString("Res96_SC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_SPH1() As String
        Get
            Return ResourceManager.GetString("Res96_SPH1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_TCS1() As String
        Get
            Return ResourceManager.GetString("Res96_TCS1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_TM1() As String
        Get
            Return ResourceManager.GetString("Res96_TM1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_TM2() As String
        Get
            Return ResourceManager.GetString("Res96_TM2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_TM3() As String
        Get
            Return ResourceManager.GetString("Res96_TM3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_TM4() As String
        Get
            Return ResourceManager.GetString("Res96_TM4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_TM5() As String
        Get
            Return ResourceManager.GetString("Res96_TM5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_TM6() As String
        Get
            Return ResourceManager.GetString("Res96_TM6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_TM7() As String
        Get
            Return ResourceManager.GetString("Res96_TM7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_TM8() As String
        Get
            Return ResourceManager.GetString("Res96_TM8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_TO1() As String
        Get
            Return ResourceManager.GetString("Res96_TO1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_TSW1() As String
        Get
            Return ResourceManager.GetString("Res96_TSW1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_TSW2() As String
        Get
            Return ResourceManager.GetString("Res96_TSW2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_UC1() As String
        Get
            Return ResourceManager.GetString("Res96_UC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_UC2() As String
        Get
            Return ResourceManager.GetString("Res96_UC2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_UF1() As String
        Get
            Return ResourceManager.GetString("Res96_UF1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_UF2() As String
        Get
            Return ResourceManager.GetString("Res96_UF2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_UF3() As String
        Get
            Return ResourceManager.GetString("Res96_UF3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_UF4() As String
        Get
            Return ResourceManager.GetString("Res96_UF4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_UPP1() As String
        Get
            Return ResourceManager.GetString("Res96_UPP1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_UPP2() As String
        Get
            Return ResourceManager.GetString("Res96_UPP2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_UV1() As String
        Get
            Return ResourceManager.GetString("Res96_UV1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_UV2() As String
        Get
            Return ResourceManager.GetString("Res96_UV2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res96_VARI1() As String
        Get
            Return ResourceManager.GetString("Res96_VARI1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_00_Err_Addr() As String
        Get
            Return ResourceManager.GetString("Res99_00_Err_Addr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_00_Err_Addr_1() As String
        Get
            Return ResourceManager.GetString("Res99_00_Err_Addr_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_00_Err_Comm() As String
        Get
            Return ResourceManager.GetString("Res99_00_Err_Comm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_00_Err_Comm_1() As String
        Get
            Return ResourceManager.GetString("Res99_00_Err_Comm_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_00_Err_NoRes() As String
        Get
            Return ResourceManager.GetString("Res99_00_Err_NoRes", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_00_Err_NoRes_1() As String
        Get
            Return ResourceManager.GetString("Res99_00_Err_NoRes_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_00_Err_Port() As String
        Get
            Return ResourceManager.GetString("Res99_00_Err_Port", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_00_Err_Unkn() As String
        Get
            Return ResourceManager.GetString("Res99_00_Err_Unkn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_00_Err_Unkn_1() As String
        Get
            Return ResourceManager.GetString("Res99_00_Err_Unkn_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_01_Err_Main_01() As String
        Get
            Return ResourceManager.GetString("Res99_01_Err_Main_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_01_Err_Main_02() As String
        Get
            Return ResourceManager.GetString("Res99_01_Err_Main_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_01_Err_Pas_Invalid() As String
        Get
            Return ResourceManager.GetString("Res99_01_Err_Pas_Invalid", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_01_Err_Pas_InvalidChars() As String
        Get
            Return ResourceManager.GetString("Res99_01_Err_Pas_InvalidChars", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_01_Err_Pas_NewAtt() As String
        Get
            Return ResourceManager.GetString("Res99_01_Err_Pas_NewAtt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_01_Err_Pas_NotEqual() As String
        Get
            Return ResourceManager.GetString("Res99_01_Err_Pas_NotEqual", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_01() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_02() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_03() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_04() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_04a() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_04a", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_05() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_05", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_06() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_06", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_07() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_07", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_08() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_08", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_09() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_09", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_10() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_11() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_12() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_13() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_14() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_15() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_File_ReadonlyFolder() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_File_ReadonlyFolder", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_FileName() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_FileName", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Err_FileOpened() As String
        Get
            Return ResourceManager.GetString("Res99_02_Err_FileOpened", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Msg_File_Convert() As String
        Get
            Return ResourceManager.GetString("Res99_02_Msg_File_Convert", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Msg_File_Convert_SD() As String
        Get
            Return ResourceManager.GetString("Res99_02_Msg_File_Convert_SD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_02_Msg_NtpServerName() As String
        Get
            Return ResourceManager.GetString("Res99_02_Msg_NtpServerName", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_2() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_3() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_4() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_5() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_6() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_DiffType1() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_DiffType1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_DiffType2() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_DiffType2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_Explorer() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_Explorer", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_InteractiveCommSpeed() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_InteractiveCommSpeed", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_InteractiveSW() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_InteractiveSW", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_IP_Gateway() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_IP_Gateway", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_LCD_1() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_LCD_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_LCD_2() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_LCD_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_NoChanges() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_NoChanges", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_NoResponseAssign() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_NoResponseAssign", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_NotSuported() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_NotSuported", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_PortNotExist() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_PortNotExist", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Comm_Subnet() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Comm_Subnet", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Ftp_ConnectError() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Ftp_ConnectError", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Ftp_Delete() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Ftp_Delete", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Ftp_ErrorDelete() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Ftp_ErrorDelete", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Ftp_ErrorDownload() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Ftp_ErrorDownload", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Ftp_ErrorScan() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Ftp_ErrorScan", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Ftp_ErrorUpload() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Ftp_ErrorUpload", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Ftp_InvalidHost() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Ftp_InvalidHost", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Ftp_InvalidUserNameOrPwd() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Ftp_InvalidUserNameOrPwd", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_Ftp_Unknown() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_Ftp_Unknown", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_03_Err_RefreshMeasurements() As String
        Get
            Return ResourceManager.GetString("Res99_03_Err_RefreshMeasurements", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_Between() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_Between", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_Chars() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_Chars", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_CheckLCD() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_CheckLCD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_CheckLPush() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_CheckLPush", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_Conn1() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_Conn1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_Conn2() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_Conn2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_Decimal() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_Decimal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res99_04_Err_DeleteDevice() As String
        Get
            Return ResourceManager.GetString("Res99_04_Err_DeleteDevice", resourceCulture)
        End Get
    End Property
End Class
