Option Strict On
Option Explicit On

Imports System

Partial Friend Class Resources_deu_DE

    Friend Shared ReadOnly Property Res90_391_Har9() As String
        Get
            Return ResourceManager.GetString("Res90_391_Har9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_392_Cr1() As String
        Get
            Return ResourceManager.GetString("Res90_392_Cr1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_392_Cr2() As String
        Get
            Return ResourceManager.GetString("Res90_392_Cr2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_392_Cr3() As String
        Get
            Return ResourceManager.GetString("Res90_392_Cr3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_392_K1() As String
        Get
            Return ResourceManager.GetString("Res90_392_K1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_392_K2() As String
        Get
            Return ResourceManager.GetString("Res90_392_K2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_392_K3() As String
        Get
            Return ResourceManager.GetString("Res90_392_K3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_392_ParAct() As String
        Get
            Return ResourceManager.GetString("Res90_392_ParAct", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_392_ParAvg() As String
        Get
            Return ResourceManager.GetString("Res90_392_ParAvg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_392_ParMax() As String
        Get
            Return ResourceManager.GetString("Res90_392_ParMax", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_392_ParMin() As String
        Get
            Return ResourceManager.GetString("Res90_392_ParMin", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_393_Cr1_S() As String
        Get
            Return ResourceManager.GetString("Res90_393_Cr1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_393_Cr2_S() As String
        Get
            Return ResourceManager.GetString("Res90_393_Cr2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_393_Cr3_S() As String
        Get
            Return ResourceManager.GetString("Res90_393_Cr3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_393_K1_S() As String
        Get
            Return ResourceManager.GetString("Res90_393_K1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_393_K2_S() As String
        Get
            Return ResourceManager.GetString("Res90_393_K2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_393_K3_S() As String
        Get
            Return ResourceManager.GetString("Res90_393_K3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_393_ParAct_S() As String
        Get
            Return ResourceManager.GetString("Res90_393_ParAct_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_393_ParAvg_S() As String
        Get
            Return ResourceManager.GetString("Res90_393_ParAvg_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_393_ParMax_S() As String
        Get
            Return ResourceManager.GetString("Res90_393_ParMax_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_393_ParMin_S() As String
        Get
            Return ResourceManager.GetString("Res90_393_ParMin_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_400_HarRec() As String
        Get
            Return ResourceManager.GetString("Res90_400_HarRec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_400_Rec32() As String
        Get
            Return ResourceManager.GetString("Res90_400_Rec32", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_400_StdRec() As String
        Get
            Return ResourceManager.GetString("Res90_400_StdRec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_401_HarI() As String
        Get
            Return ResourceManager.GetString("Res90_401_HarI", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_401_HarUp() As String
        Get
            Return ResourceManager.GetString("Res90_401_HarUp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_401_HarUpp() As String
        Get
            Return ResourceManager.GetString("Res90_401_HarUpp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_410_Anti() As String
        Get
            Return ResourceManager.GetString("Res90_410_Anti", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_410_Clock() As String
        Get
            Return ResourceManager.GetString("Res90_410_Clock", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_411_13Ph() As String
        Get
            Return ResourceManager.GetString("Res90_411_13Ph", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_411_3Ph() As String
        Get
            Return ResourceManager.GetString("Res90_411_3Ph", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_415_None() As String
        Get
            Return ResourceManager.GetString("Res90_415_None", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_415_Relay1() As String
        Get
            Return ResourceManager.GetString("Res90_415_Relay1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_415_Relay2() As String
        Get
            Return ResourceManager.GetString("Res90_415_Relay2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_415_Relay3() As String
        Get
            Return ResourceManager.GetString("Res90_415_Relay3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_415_Relay4() As String
        Get
            Return ResourceManager.GetString("Res90_415_Relay4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_416_None() As String
        Get
            Return ResourceManager.GetString("Res90_416_None", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_416_Sup1() As String
        Get
            Return ResourceManager.GetString("Res90_416_Sup1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_416_Sup2() As String
        Get
            Return ResourceManager.GetString("Res90_416_Sup2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_416_Sup3() As String
        Get
            Return ResourceManager.GetString("Res90_416_Sup3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_416_Sup4() As String
        Get
            Return ResourceManager.GetString("Res90_416_Sup4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M01() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M02() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M03() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M04() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M05() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M05", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M06() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M06", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M07() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M07", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M08() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M08", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M09() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M09", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M10() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M11() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M12() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M13() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M14() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M15() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M16() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M17() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M18() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M19() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M20() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M21() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M22() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_420_Opr_M23() As String
        Get
            Return ResourceManager.GetString("Res90_420_Opr_M23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_422_Dir_FR() As String
        Get
            Return ResourceManager.GetString("Res90_422_Dir_FR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_422_Dir_Fwd() As String
        Get
            Return ResourceManager.GetString("Res90_422_Dir_Fwd", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_422_Dir_Off() As String
        Get
            Return ResourceManager.GetString("Res90_422_Dir_Off", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_422_Dir_Rev() As String
        Get
            Return ResourceManager.GetString("Res90_422_Dir_Rev", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_423_Dir_Off() As String
        Get
            Return ResourceManager.GetString("Res90_423_Dir_Off", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_423_Dir_RCA() As String
        Get
            Return ResourceManager.GetString("Res90_423_Dir_RCA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_423_Dir_Var() As String
        Get
            Return ResourceManager.GetString("Res90_423_Dir_Var", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_423_Dir_Watt() As String
        Get
            Return ResourceManager.GetString("Res90_423_Dir_Watt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_424_Grp_A() As String
        Get
            Return ResourceManager.GetString("Res90_424_Grp_A", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_424_Grp_B() As String
        Get
            Return ResourceManager.GetString("Res90_424_Grp_B", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_424_Grp_Inp() As String
        Get
            Return ResourceManager.GetString("Res90_424_Grp_Inp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_430_Def() As String
        Get
            Return ResourceManager.GetString("Res90_430_Def", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_430_DigIn1() As String
        Get
            Return ResourceManager.GetString("Res90_430_DigIn1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_430_DigIn10() As String
        Get
            Return ResourceManager.GetString("Res90_430_DigIn10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_430_DigIn2() As String
        Get
            Return ResourceManager.GetString("Res90_430_DigIn2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_430_DigIn3() As String
        Get
            Return ResourceManager.GetString("Res90_430_DigIn3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_430_DigIn4() As String
        Get
            Return ResourceManager.GetString("Res90_430_DigIn4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_430_DigIn5() As String
        Get
            Return ResourceManager.GetString("Res90_430_DigIn5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_430_DigIn6() As String
        Get
            Return ResourceManager.GetString("Res90_430_DigIn6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_430_DigIn7() As String
        Get
            Return ResourceManager.GetString("Res90_430_DigIn7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_430_DigIn8() As String
        Get
            Return ResourceManager.GetString("Res90_430_DigIn8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_430_DigIn9() As String
        Get
            Return ResourceManager.GetString("Res90_430_DigIn9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_430_DigNone() As String
        Get
            Return ResourceManager.GetString("Res90_430_DigNone", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_ARC1() As String
        Get
            Return ResourceManager.GetString("Res90_435_ARC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_Dig1() As String
        Get
            Return ResourceManager.GetString("Res90_435_Dig1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_Dig10() As String
        Get
            Return ResourceManager.GetString("Res90_435_Dig10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_Dig2() As String
        Get
            Return ResourceManager.GetString("Res90_435_Dig2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_Dig3() As String
        Get
            Return ResourceManager.GetString("Res90_435_Dig3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_Dig4() As String
        Get
            Return ResourceManager.GetString("Res90_435_Dig4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_Dig5() As String
        Get
            Return ResourceManager.GetString("Res90_435_Dig5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_Dig6() As String
        Get
            Return ResourceManager.GetString("Res90_435_Dig6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_Dig7() As String
        Get
            Return ResourceManager.GetString("Res90_435_Dig7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_Dig8() As String
        Get
            Return ResourceManager.GetString("Res90_435_Dig8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_Dig9() As String
        Get
            Return ResourceManager.GetString("Res90_435_Dig9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_EXT1() As String
        Get
            Return ResourceManager.GetString("Res90_435_EXT1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_EXT2() As String
        Get
            Return ResourceManager.GetString("Res90_435_EXT2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_I_LRP1() As String
        Get
            Return ResourceManager.GetString("Res90_435_I_LRP1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_MTO1() As String
        Get
            Return ResourceManager.GetString("Res90_435_MTO1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_None() As String
        Get
            Return ResourceManager.GetString("Res90_435_None", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_NSOC1() As String
        Get
            Return ResourceManager.GetString("Res90_435_NSOC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_NSOC2() As String
        Get
            Return ResourceManager.GetString("Res90_435_NSOC2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_NVD1() As String
        Get
            Return ResourceManager.GetString("Res90_435_NVD1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_NVD2() As String
        Get
            Return ResourceManager.GetString("Res90_435_NVD2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_NVD3() As String
        Get
            Return ResourceManager.GetString("Res90_435_NVD3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_NVD4() As String
        Get
            Return ResourceManager.GetString("Res90_435_NVD4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_OC1() As String
        Get
            Return ResourceManager.GetString("Res90_435_OC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_OC2() As String
        Get
            Return ResourceManager.GetString("Res90_435_OC2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_OC3() As String
        Get
            Return ResourceManager.GetString("Res90_435_OC3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_OC4() As String
        Get
            Return ResourceManager.GetString("Res90_435_OC4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_OCEG1() As String
        Get
            Return ResourceManager.GetString("Res90_435_OCEG1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_OCEG2() As String
        Get
            Return ResourceManager.GetString("Res90_435_OCEG2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_OCEN1() As String
        Get
            Return ResourceManager.GetString("Res90_435_OCEN1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_OCEN2() As String
        Get
            Return ResourceManager.GetString("Res90_435_OCEN2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_OF1() As String
        Get
            Return ResourceManager.GetString("Res90_435_OF1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_OF2() As String
        Get
            Return ResourceManager.GetString("Res90_435_OF2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_OV1() As String
        Get
            Return ResourceManager.GetString("Res90_435_OV1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_OV2() As String
        Get
            Return ResourceManager.GetString("Res90_435_OV2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_PSUV1() As String
        Get
            Return ResourceManager.GetString("Res90_435_PSUV1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_PSUV2() As String
        Get
            Return ResourceManager.GetString("Res90_435_PSUV2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_REF1() As String
        Get
            Return ResourceManager.GetString("Res90_435_REF1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_REF2() As String
        Get
            Return ResourceManager.GetString("Res90_435_REF2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_RUV1() As String
        Get
            Return ResourceManager.GetString("Res90_435_RUV1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_S_LRP1() As String
        Get
            Return ResourceManager.GetString("Res90_435_S_LRP1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_TCS1() As String
        Get
            Return ResourceManager.GetString("Res90_435_TCS1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_TO1() As String
        Get
            Return ResourceManager.GetString("Res90_435_TO1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_UC1() As String
        Get
            Return ResourceManager.GetString("Res90_435_UC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_UF1() As String
        Get
            Return ResourceManager.GetString("Res90_435_UF1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_UF2() As String
        Get
            Return ResourceManager.GetString("Res90_435_UF2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_UF3() As String
        Get
            Return ResourceManager.GetString("Res90_435_UF3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_UF4() As String
        Get
            Return ResourceManager.GetString("Res90_435_UF4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_UV1() As String
        Get
            Return ResourceManager.GetString("Res90_435_UV1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_435_UV2() As String
        Get
            Return ResourceManager.GetString("Res90_435_UV2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_None() As String
        Get
            Return ResourceManager.GetString("Res90_436_None", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_V1() As String
        Get
            Return ResourceManager.GetString("Res90_436_V1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_V10() As String
        Get
            Return ResourceManager.GetString("Res90_436_V10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_V11() As String
        Get
            Return ResourceManager.GetString("Res90_436_V11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_V12() As String
        Get
            Return ResourceManager.GetString("Res90_436_V12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_V13() As String
        Get
            Return ResourceManager.GetString("Res90_436_V13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_V14() As String
        Get
            Return ResourceManager.GetString("Res90_436_V14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_V15() As String
        Get
            Return ResourceManager.GetString("Res90_436_V15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_V16() As String
        Get
            Return ResourceManager.GetString("Res90_436_V16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_V2() As String
        Get
            Return ResourceManager.GetString("Res90_436_V2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_V3() As String
        Get
            Return ResourceManager.GetString("Res90_436_V3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_V4() As String
        Get
            Return ResourceManager.GetString("Res90_436_V4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_V5() As String
        Get
            Return ResourceManager.GetString("Res90_436_V5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_V6() As String
        Get
            Return ResourceManager.GetString("Res90_436_V6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_V7() As String
        Get
            Return ResourceManager.GetString("Res90_436_V7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_V8() As String
        Get
            Return ResourceManager.GetString("Res90_436_V8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_436_V9() As String
        Get
            Return ResourceManager.GetString("Res90_436_V9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_L1() As String
        Get
            Return ResourceManager.GetString("Res90_437_L1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_L10() As String
        Get
            Return ResourceManager.GetString("Res90_437_L10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_L11() As String
        Get
            Return ResourceManager.GetString("Res90_437_L11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_L12() As String
        Get
            Return ResourceManager.GetString("Res90_437_L12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_L13() As String
        Get
            Return ResourceManager.GetString("Res90_437_L13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_L14() As String
        Get
            Return ResourceManager.GetString("Res90_437_L14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_L15() As String
        Get
            Return ResourceManager.GetString("Res90_437_L15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_L16() As String
        Get
            Return ResourceManager.GetString("Res90_437_L16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_L2() As String
        Get
            Return ResourceManager.GetString("Res90_437_L2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_L3() As String
        Get
            Return ResourceManager.GetString("Res90_437_L3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_L4() As String
        Get
            Return ResourceManager.GetString("Res90_437_L4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_L5() As String
        Get
            Return ResourceManager.GetString("Res90_437_L5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_L6() As String
        Get
            Return ResourceManager.GetString("Res90_437_L6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_L7() As String
        Get
            Return ResourceManager.GetString("Res90_437_L7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_L8() As String
        Get
            Return ResourceManager.GetString("Res90_437_L8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_L9() As String
        Get
            Return ResourceManager.GetString("Res90_437_L9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_437_None() As String
        Get
            Return ResourceManager.GetString("Res90_437_None", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_440_HT_M01() As String
        Get
            Return ResourceManager.GetString("Res90_440_HT_M01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_440_HT_M02() As String
        Get
            Return ResourceManager.GetString("Res90_440_HT_M02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_450_EXTpush() As String
        Get
            Return ResourceManager.GetString("Res90_450_EXTpush", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_450_EXTsw() As String
        Get
            Return ResourceManager.GetString("Res90_450_EXTsw", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_450_IRpush() As String
        Get
            Return ResourceManager.GetString("Res90_450_IRpush", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_450_IRsw() As String
        Get
            Return ResourceManager.GetString("Res90_450_IRsw", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_450_None() As String
        Get
            Return ResourceManager.GetString("Res90_450_None", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_450_Tariff() As String
        Get
            Return ResourceManager.GetString("Res90_450_Tariff", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input0() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input1() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input10() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input11() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input12() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input13() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input14() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input15() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input16() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input17() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input18() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input19() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input2() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input20() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input21() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input22() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input23() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input24() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input25() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input26() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input27() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input28() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input29() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input3() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input30() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input31() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input32() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input32", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input33() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input33", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input34() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input34", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input4() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input5() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input6() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input7() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input8() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_460_Input9() As String
        Get
            Return ResourceManager.GetString("Res90_460_Input9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_462_LogHi() As String
        Get
            Return ResourceManager.GetString("Res90_462_LogHi", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_462_LogLo() As String
        Get
            Return ResourceManager.GetString("Res90_462_LogLo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_464_LogDe() As String
        Get
            Return ResourceManager.GetString("Res90_464_LogDe", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_464_LogEne() As String
        Get
            Return ResourceManager.GetString("Res90_464_LogEne", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_466_DI1() As String
        Get
            Return ResourceManager.GetString("Res90_466_DI1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_466_DI10() As String
        Get
            Return ResourceManager.GetString("Res90_466_DI10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_466_DI11() As String
        Get
            Return ResourceManager.GetString("Res90_466_DI11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_466_DI12() As String
        Get
            Return ResourceManager.GetString("Res90_466_DI12", resourceCulture)
        End Get
    End Property

End Class
