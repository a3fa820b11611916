Partial Friend Class Resources_deu_DE

    Friend Shared ReadOnly Property Res90_466_DI2() As String
        Get
            Return ResourceManager.GetString("Res90_466_DI2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_466_DI3() As String
        Get
            Return ResourceManager.GetString("Res90_466_DI3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_466_DI4() As String
        Get
            Return ResourceManager.GetString("Res90_466_DI4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_466_DI5() As String
        Get
            Return ResourceManager.GetString("Res90_466_DI5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_466_DI6() As String
        Get
            Return ResourceManager.GetString("Res90_466_DI6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_466_DI7() As String
        Get
            Return ResourceManager.GetString("Res90_466_DI7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_466_DI8() As String
        Get
            Return ResourceManager.GetString("Res90_466_DI8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_466_DI9() As String
        Get
            Return ResourceManager.GetString("Res90_466_DI9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_466_None() As String
        Get
            Return ResourceManager.GetString("Res90_466_None", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com1() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com10() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com11() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com12() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com13() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com14() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com15() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com16() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com17() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com18() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com19() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com2() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com20() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com21() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com22() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com23() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com24() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com25() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com26() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com27() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com28() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com29() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com3() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com30() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com31() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com32() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com32", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com33() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com33", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com34() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com34", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com35() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com35", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com36() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com36", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com37() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com37", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com38() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com38", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com39() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com39", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com4() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com40() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com40", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com41() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com41", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com42() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com42", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com43() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com43", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com44() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com44", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com45() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com45", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com46() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com46", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com47() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com47", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com48() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com48", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com49() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com49", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com5() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com6() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com7() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com8() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_470_Com9() As String
        Get
            Return ResourceManager.GetString("Res90_470_Com9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_471_Loc() As String
        Get
            Return ResourceManager.GetString("Res90_471_Loc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_471_Rem() As String
        Get
            Return ResourceManager.GetString("Res90_471_Rem", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_472_Cr1() As String
        Get
            Return ResourceManager.GetString("Res90_472_Cr1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_472_Cr12() As String
        Get
            Return ResourceManager.GetString("Res90_472_Cr12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_472_Cr2() As String
        Get
            Return ResourceManager.GetString("Res90_472_Cr2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_472_Cr23() As String
        Get
            Return ResourceManager.GetString("Res90_472_Cr23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_472_Cr3() As String
        Get
            Return ResourceManager.GetString("Res90_472_Cr3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_472_Cr31() As String
        Get
            Return ResourceManager.GetString("Res90_472_Cr31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_472_ParAct() As String
        Get
            Return ResourceManager.GetString("Res90_472_ParAct", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_472_ParAvg() As String
        Get
            Return ResourceManager.GetString("Res90_472_ParAvg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_472_ParMax() As String
        Get
            Return ResourceManager.GetString("Res90_472_ParMax", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_472_ParMin() As String
        Get
            Return ResourceManager.GetString("Res90_472_ParMin", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_473_Cr1_S() As String
        Get
            Return ResourceManager.GetString("Res90_473_Cr1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_473_Cr12_S() As String
        Get
            Return ResourceManager.GetString("Res90_473_Cr12_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_473_Cr2_S() As String
        Get
            Return ResourceManager.GetString("Res90_473_Cr2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_473_Cr23_S() As String
        Get
            Return ResourceManager.GetString("Res90_473_Cr23_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_473_Cr3_S() As String
        Get
            Return ResourceManager.GetString("Res90_473_Cr3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_473_Cr31_S() As String
        Get
            Return ResourceManager.GetString("Res90_473_Cr31_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_473_ParAct_S() As String
        Get
            Return ResourceManager.GetString("Res90_473_ParAct_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_473_ParAvg_S() As String
        Get
            Return ResourceManager.GetString("Res90_473_ParAvg_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_473_ParMax_S() As String
        Get
            Return ResourceManager.GetString("Res90_473_ParMax_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_473_ParMin_S() As String
        Get
            Return ResourceManager.GetString("Res90_473_ParMin_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_480_ParAct() As String
        Get
            Return ResourceManager.GetString("Res90_480_ParAct", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_480_ParAvg() As String
        Get
            Return ResourceManager.GetString("Res90_480_ParAvg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_480_ParD() As String
        Get
            Return ResourceManager.GetString("Res90_480_ParD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_480_ParD1() As String
        Get
            Return ResourceManager.GetString("Res90_480_ParD1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_480_ParD2() As String
        Get
            Return ResourceManager.GetString("Res90_480_ParD2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_480_ParD3() As String
        Get
            Return ResourceManager.GetString("Res90_480_ParD3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_480_ParMax() As String
        Get
            Return ResourceManager.GetString("Res90_480_ParMax", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_480_ParMin() As String
        Get
            Return ResourceManager.GetString("Res90_480_ParMin", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_480_ParQ() As String
        Get
            Return ResourceManager.GetString("Res90_480_ParQ", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_480_ParQ1() As String
        Get
            Return ResourceManager.GetString("Res90_480_ParQ1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_480_ParQ2() As String
        Get
            Return ResourceManager.GetString("Res90_480_ParQ2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_480_ParQ3() As String
        Get
            Return ResourceManager.GetString("Res90_480_ParQ3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_480_ParQb() As String
        Get
            Return ResourceManager.GetString("Res90_480_ParQb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_480_ParQb1() As String
        Get
            Return ResourceManager.GetString("Res90_480_ParQb1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_480_ParQb2() As String
        Get
            Return ResourceManager.GetString("Res90_480_ParQb2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_480_ParQb3() As String
        Get
            Return ResourceManager.GetString("Res90_480_ParQb3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_481_ParAct_S() As String
        Get
            Return ResourceManager.GetString("Res90_481_ParAct_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_481_ParAvg_S() As String
        Get
            Return ResourceManager.GetString("Res90_481_ParAvg_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_481_ParD_S() As String
        Get
            Return ResourceManager.GetString("Res90_481_ParD_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_481_ParD1_S() As String
        Get
            Return ResourceManager.GetString("Res90_481_ParD1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_481_ParD2_S() As String
        Get
            Return ResourceManager.GetString("Res90_481_ParD2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_481_ParD3_S() As String
        Get
            Return ResourceManager.GetString("Res90_481_ParD3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_481_ParMax_S() As String
        Get
            Return ResourceManager.GetString("Res90_481_ParMax_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_481_ParMin_S() As String
        Get
            Return ResourceManager.GetString("Res90_481_ParMin_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_481_ParQ_S() As String
        Get
            Return ResourceManager.GetString("Res90_481_ParQ_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_481_ParQ1_S() As String
        Get
            Return ResourceManager.GetString("Res90_481_ParQ1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_481_ParQ2_S() As String
        Get
            Return ResourceManager.GetString("Res90_481_ParQ2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_481_ParQ3_S() As String
        Get
            Return ResourceManager.GetString("Res90_481_ParQ3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_481_ParQb_S() As String
        Get
            Return ResourceManager.GetString("Res90_481_ParQb_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_481_ParQb1_S() As String
        Get
            Return ResourceManager.GetString("Res90_481_ParQb1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_481_ParQb2_S() As String
        Get
            Return ResourceManager.GetString("Res90_481_ParQb2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_481_ParQb3_S() As String
        Get
            Return ResourceManager.GetString("Res90_481_ParQb3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_482_ParAct() As String
        Get
            Return ResourceManager.GetString("Res90_482_ParAct", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_482_ParAvg() As String
        Get
            Return ResourceManager.GetString("Res90_482_ParAvg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_482_PardPF() As String
        Get
            Return ResourceManager.GetString("Res90_482_PardPF", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_482_PardPF1() As String
        Get
            Return ResourceManager.GetString("Res90_482_PardPF1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_482_PardPF2() As String
        Get
            Return ResourceManager.GetString("Res90_482_PardPF2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_482_PardPF3() As String
        Get
            Return ResourceManager.GetString("Res90_482_PardPF3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_482_ParMax() As String
        Get
            Return ResourceManager.GetString("Res90_482_ParMax", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_482_ParMin() As String
        Get
            Return ResourceManager.GetString("Res90_482_ParMin", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_482_ParPF() As String
        Get
            Return ResourceManager.GetString("Res90_482_ParPF", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_482_ParPF1() As String
        Get
            Return ResourceManager.GetString("Res90_482_ParPF1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_482_ParPF2() As String
        Get
            Return ResourceManager.GetString("Res90_482_ParPF2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_482_ParPF3() As String
        Get
            Return ResourceManager.GetString("Res90_482_ParPF3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_483_ParAct_S() As String
        Get
            Return ResourceManager.GetString("Res90_483_ParAct_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_483_ParAvg_S() As String
        Get
            Return ResourceManager.GetString("Res90_483_ParAvg_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_483_PardPF_S() As String
        Get
            Return ResourceManager.GetString("Res90_483_PardPF_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_483_PardPF1_S() As String
        Get
            Return ResourceManager.GetString("Res90_483_PardPF1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_483_PardPF2_S() As String
        Get
            Return ResourceManager.GetString("Res90_483_PardPF2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_483_PardPF3_S() As String
        Get
            Return ResourceManager.GetString("Res90_483_PardPF3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_483_ParMax_S() As String
        Get
            Return ResourceManager.GetString("Res90_483_ParMax_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_483_ParMin_S() As String
        Get
            Return ResourceManager.GetString("Res90_483_ParMin_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_483_ParPF_S() As String
        Get
            Return ResourceManager.GetString("Res90_483_ParPF_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_483_ParPF1_S() As String
        Get
            Return ResourceManager.GetString("Res90_483_ParPF1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_483_ParPF2_S() As String
        Get
            Return ResourceManager.GetString("Res90_483_ParPF2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_483_ParPF3_S() As String
        Get
            Return ResourceManager.GetString("Res90_483_ParPF3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_485_In1() As String
        Get
            Return ResourceManager.GetString("Res90_485_In1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_485_In2() As String
        Get
            Return ResourceManager.GetString("Res90_485_In2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_485_None() As String
        Get
            Return ResourceManager.GetString("Res90_485_None", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_486_3U() As String
        Get
            Return ResourceManager.GetString("Res90_486_3U", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_486_Ue() As String
        Get
            Return ResourceManager.GetString("Res90_486_Ue", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_487_3I() As String
        Get
            Return ResourceManager.GetString("Res90_487_3I", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_487_Ie() As String
        Get
            Return ResourceManager.GetString("Res90_487_Ie", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_488_M1() As String
        Get
            Return ResourceManager.GetString("Res90_488_M1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_488_M2() As String
        Get
            Return ResourceManager.GetString("Res90_488_M2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_488_M3() As String
        Get
            Return ResourceManager.GetString("Res90_488_M3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_489_None() As String
        Get
            Return ResourceManager.GetString("Res90_489_None", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_489_P8() As String
        Get
            Return ResourceManager.GetString("Res90_489_P8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_490_M1() As String
        Get
            Return ResourceManager.GetString("Res90_490_M1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_490_M2() As String
        Get
            Return ResourceManager.GetString("Res90_490_M2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_490_M3() As String
        Get
            Return ResourceManager.GetString("Res90_490_M3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_490_M4() As String
        Get
            Return ResourceManager.GetString("Res90_490_M4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_510_None() As String
        Get
            Return ResourceManager.GetString("Res90_510_None", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_510_Var1() As String
        Get
            Return ResourceManager.GetString("Res90_510_Var1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_510_Var2() As String
        Get
            Return ResourceManager.GetString("Res90_510_Var2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_510_Var3() As String
        Get
            Return ResourceManager.GetString("Res90_510_Var3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_510_Var4() As String
        Get
            Return ResourceManager.GetString("Res90_510_Var4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_512_Mode1() As String
        Get
            Return ResourceManager.GetString("Res90_512_Mode1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_512_Mode2() As String
        Get
            Return ResourceManager.GetString("Res90_512_Mode2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_512_Mode3() As String
        Get
            Return ResourceManager.GetString("Res90_512_Mode3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_512_Mode4() As String
        Get
            Return ResourceManager.GetString("Res90_512_Mode4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_515_Cross1() As String
        Get
            Return ResourceManager.GetString("Res90_515_Cross1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_515_Cross2() As String
        Get
            Return ResourceManager.GetString("Res90_515_Cross2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_515_Cross3() As String
        Get
            Return ResourceManager.GetString("Res90_515_Cross3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_515_Cross4() As String
        Get
            Return ResourceManager.GetString("Res90_515_Cross4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_520_ABC() As String
        Get
            Return ResourceManager.GetString("Res90_520_ABC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_520_ACB() As String
        Get
            Return ResourceManager.GetString("Res90_520_ACB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_522_Prim() As String
        Get
            Return ResourceManager.GetString("Res90_522_Prim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_522_Sec() As String
        Get
            Return ResourceManager.GetString("Res90_522_Sec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_522_Unit() As String
        Get
            Return ResourceManager.GetString("Res90_522_Unit", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_523_High() As String
        Get
            Return ResourceManager.GetString("Res90_523_High", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_523_Highest() As String
        Get
            Return ResourceManager.GetString("Res90_523_Highest", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_523_Low() As String
        Get
            Return ResourceManager.GetString("Res90_523_Low", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_523_Lowest() As String
        Get
            Return ResourceManager.GetString("Res90_523_Lowest", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_523_Med() As String
        Get
            Return ResourceManager.GetString("Res90_523_Med", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_525_Rate0() As String
        Get
            Return ResourceManager.GetString("Res90_525_Rate0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_525_Rate1() As String
        Get
            Return ResourceManager.GetString("Res90_525_Rate1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_525_Rate2() As String
        Get
            Return ResourceManager.GetString("Res90_525_Rate2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_525_Rate3() As String
        Get
            Return ResourceManager.GetString("Res90_525_Rate3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_530_Mode1() As String
        Get
            Return ResourceManager.GetString("Res90_530_Mode1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_530_Mode2() As String
        Get
            Return ResourceManager.GetString("Res90_530_Mode2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun1() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun10() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun11() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun12() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun13() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun14() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun15() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun16() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun17() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun2() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun3() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun4() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun5() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun6() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun7() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun8() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_Fun9() As String
        Get
            Return ResourceManager.GetString("Res90_540_Fun9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_540_None() As String
        Get
            Return ResourceManager.GetString("Res90_540_None", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_544_100() As String
        Get
            Return ResourceManager.GetString("Res90_544_100", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_544_102() As String
        Get
            Return ResourceManager.GetString("Res90_544_102", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_544_103() As String
        Get
            Return ResourceManager.GetString("Res90_544_103", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_544_104() As String
        Get
            Return ResourceManager.GetString("Res90_544_104", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_544_105() As String
        Get
            Return ResourceManager.GetString("Res90_544_105", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_544_106() As String
        Get
            Return ResourceManager.GetString("Res90_544_106", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_545_100() As String
        Get
            Return ResourceManager.GetString("Res90_545_100", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_545_102() As String
        Get
            Return ResourceManager.GetString("Res90_545_102", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_545_103() As String
        Get
            Return ResourceManager.GetString("Res90_545_103", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_545_104() As String
        Get
            Return ResourceManager.GetString("Res90_545_104", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_545_105() As String
        Get
            Return ResourceManager.GetString("Res90_545_105", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_545_106() As String
        Get
            Return ResourceManager.GetString("Res90_545_106", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_550_Add() As String
        Get
            Return ResourceManager.GetString("Res90_550_Add", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_550_Std() As String
        Get
            Return ResourceManager.GetString("Res90_550_Std", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_550_Temp() As String
        Get
            Return ResourceManager.GetString("Res90_550_Temp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_551_Add() As String
        Get
            Return ResourceManager.GetString("Res90_551_Add", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_551_Std() As String
        Get
            Return ResourceManager.GetString("Res90_551_Std", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_551_Temp() As String
        Get
            Return ResourceManager.GetString("Res90_551_Temp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_555_Type0() As String
        Get
            Return ResourceManager.GetString("Res90_555_Type0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_556_Type0() As String
        Get
            Return ResourceManager.GetString("Res90_556_Type0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_556_Type1() As String
        Get
            Return ResourceManager.GetString("Res90_556_Type1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_556_Type2() As String
        Get
            Return ResourceManager.GetString("Res90_556_Type2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_556_Type3() As String
        Get
            Return ResourceManager.GetString("Res90_556_Type3", resourceCulture)
        End Get
    End Property
End Class
