Partial Friend Class Resources_deu_DE

    Friend Shared ReadOnly Property Res90_560_Type0() As String
        Get
            Return ResourceManager.GetString("Res90_560_Type0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_560_Type1() As String
        Get
            Return ResourceManager.GetString("Res90_560_Type1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_560_Type2() As String
        Get
            Return ResourceManager.GetString("Res90_560_Type2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_560_Type3() As String
        Get
            Return ResourceManager.GetString("Res90_560_Type3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_560_Type4() As String
        Get
            Return ResourceManager.GetString("Res90_560_Type4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_570_Gen() As String
        Get
            Return ResourceManager.GetString("Res90_570_Gen", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_570_Motor() As String
        Get
            Return ResourceManager.GetString("Res90_570_Motor", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_570_Transf() As String
        Get
            Return ResourceManager.GetString("Res90_570_Transf", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_571_D() As String
        Get
            Return ResourceManager.GetString("Res90_571_D", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_571_Y() As String
        Get
            Return ResourceManager.GetString("Res90_571_Y", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_571_YN() As String
        Get
            Return ResourceManager.GetString("Res90_571_YN", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_61000_4_30() As String
        Get
            Return ResourceManager.GetString("Res92_Page_61000_4_30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_61000_4_30_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_61000_4_30_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_Alarms() As String
        Get
            Return ResourceManager.GetString("Res92_Page_Alarms", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_Alarms_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_Alarms_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_ARC_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_ARC_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_ARC_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_ARC_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_BUC_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_BUC_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_BUC_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_BUC_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_CB_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_CB_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_CB_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_CB_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_DNP3() As String
        Get
            Return ResourceManager.GetString("Res92_Page_DNP3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_EN50160() As String
        Get
            Return ResourceManager.GetString("Res92_Page_EN50160", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_EN50160_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_EN50160_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_Events() As String
        Get
            Return ResourceManager.GetString("Res92_Page_Events", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_Events_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_Events_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_EXT_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_EXT_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_EXT_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_EXT_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_General() As String
        Get
            Return ResourceManager.GetString("Res92_Page_General", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_General_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_General_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_HarI() As String
        Get
            Return ResourceManager.GetString("Res92_Page_HarI", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_HarI_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_HarI_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_Harmonics() As String
        Get
            Return ResourceManager.GetString("Res92_Page_Harmonics", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_Harmonics_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_Harmonics_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_HarU() As String
        Get
            Return ResourceManager.GetString("Res92_Page_HarU", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_HarUp() As String
        Get
            Return ResourceManager.GetString("Res92_Page_HarUp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_HarUp_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_HarUp_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_HarUpp() As String
        Get
            Return ResourceManager.GetString("Res92_Page_HarUpp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_HarUpp_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_HarUpp_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_iHar() As String
        Get
            Return ResourceManager.GetString("Res92_Page_iHar", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_iHar_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_iHar_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_iHarI() As String
        Get
            Return ResourceManager.GetString("Res92_Page_iHarI", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_iHarI_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_iHarI_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_iHarU() As String
        Get
            Return ResourceManager.GetString("Res92_Page_iHarU", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_iHarU_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_iHarU_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_LR_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_LR_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_LR_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_LR_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_MC_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_MC_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_MC_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_MC_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_MinMax() As String
        Get
            Return ResourceManager.GetString("Res92_Page_MinMax", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_MinMax_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_MinMax_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_MTO_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_MTO_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_MTO_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_MTO_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_NSOC_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_NSOC_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_NSOC_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_NSOC_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_NVD_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_NVD_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_NVD_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_NVD_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_OC_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_OC_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_OC_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_OC_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_OCE_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_OCE_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_OCE_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_OCE_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_OF_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_OF_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_OF_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_OF_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_OV_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_OV_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_OV_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_OV_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_Protection() As String
        Get
            Return ResourceManager.GetString("Res92_Page_Protection", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_Protection_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_Protection_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_PSUV_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_PSUV_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_PSUV_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_PSUV_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_REF_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_REF_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_REF_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_REF_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_ROC_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_ROC_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_ROC_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_ROC_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_ROV_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_ROV_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_ROV_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_ROV_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_RUV_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_RUV_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_RUV_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_RUV_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_SPH_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_SPH_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_SPH_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_SPH_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_Supervision() As String
        Get
            Return ResourceManager.GetString("Res92_Page_Supervision", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_Supervision_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_Supervision_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_TB_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_TB_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_TB_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_TB_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_TCS_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_TCS_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_TCS_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_TCS_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_TM_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_TM_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_TM_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_TM_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_TO_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_TO_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_TO_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_TO_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_TSW_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_TSW_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_TSW_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_TSW_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_UC_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_UC_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_UC_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_UC_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_UF_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_UF_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_UF_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_UF_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_UV_Ins() As String
        Get
            Return ResourceManager.GetString("Res92_Page_UV_Ins", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res92_Page_UV_Ins_1() As String
        Get
            Return ResourceManager.GetString("Res92_Page_UV_Ins_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_ActCom() As String
        Get
            Return ResourceManager.GetString("Res95_ActCom", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_ActGrp() As String
        Get
            Return ResourceManager.GetString("Res95_ActGrp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_After5() As String
        Get
            Return ResourceManager.GetString("Res95_After5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Alarm() As String
        Get
            Return ResourceManager.GetString("Res95_Alarm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_AlTemp() As String
        Get
            Return ResourceManager.GetString("Res95_AlTemp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_AmpSS() As String
        Get
            Return ResourceManager.GetString("Res95_AmpSS", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_AngSS() As String
        Get
            Return ResourceManager.GetString("Res95_AngSS", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_AsyBlc() As String
        Get
            Return ResourceManager.GetString("Res95_AsyBlc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_AsyExe() As String
        Get
            Return ResourceManager.GetString("Res95_AsyExe", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Bcyc1() As String
        Get
            Return ResourceManager.GetString("Res95_Bcyc1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Bcyc2() As String
        Get
            Return ResourceManager.GetString("Res95_Bcyc2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Bcyc3() As String
        Get
            Return ResourceManager.GetString("Res95_Bcyc3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Bcyc4() As String
        Get
            Return ResourceManager.GetString("Res95_Bcyc4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Bcyc5() As String
        Get
            Return ResourceManager.GetString("Res95_Bcyc5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_CBStBl() As String
        Get
            Return ResourceManager.GetString("Res95_CBStBl", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Clact() As String
        Get
            Return ResourceManager.GetString("Res95_Clact", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_CloseC() As String
        Get
            Return ResourceManager.GetString("Res95_CloseC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_CloseO() As String
        Get
            Return ResourceManager.GetString("Res95_CloseO", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Clpic() As String
        Get
            Return ResourceManager.GetString("Res95_Clpic", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Cmdprg() As String
        Get
            Return ResourceManager.GetString("Res95_Cmdprg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Control() As String
        Get
            Return ResourceManager.GetString("Res95_Control", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Deftb() As String
        Get
            Return ResourceManager.GetString("Res95_Deftb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_df_dt() As String
        Get
            Return ResourceManager.GetString("Res95_df_dt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI01() As String
        Get
            Return ResourceManager.GetString("Res95_DI01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI02() As String
        Get
            Return ResourceManager.GetString("Res95_DI02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI03() As String
        Get
            Return ResourceManager.GetString("Res95_DI03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI04() As String
        Get
            Return ResourceManager.GetString("Res95_DI04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI05() As String
        Get
            Return ResourceManager.GetString("Res95_DI05", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI06() As String
        Get
            Return ResourceManager.GetString("Res95_DI06", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI07() As String
        Get
            Return ResourceManager.GetString("Res95_DI07", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI08() As String
        Get
            Return ResourceManager.GetString("Res95_DI08", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI09() As String
        Get
            Return ResourceManager.GetString("Res95_DI09", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI10() As String
        Get
            Return ResourceManager.GetString("Res95_DI10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI11() As String
        Get
            Return ResourceManager.GetString("Res95_DI11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI12() As String
        Get
            Return ResourceManager.GetString("Res95_DI12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI13() As String
        Get
            Return ResourceManager.GetString("Res95_DI13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI14() As String
        Get
            Return ResourceManager.GetString("Res95_DI14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI15() As String
        Get
            Return ResourceManager.GetString("Res95_DI15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI16() As String
        Get
            Return ResourceManager.GetString("Res95_DI16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI17() As String
        Get
            Return ResourceManager.GetString("Res95_DI17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI18() As String
        Get
            Return ResourceManager.GetString("Res95_DI18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI19() As String
        Get
            Return ResourceManager.GetString("Res95_DI19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI20() As String
        Get
            Return ResourceManager.GetString("Res95_DI20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI21() As String
        Get
            Return ResourceManager.GetString("Res95_DI21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI22() As String
        Get
            Return ResourceManager.GetString("Res95_DI22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI23() As String
        Get
            Return ResourceManager.GetString("Res95_DI23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI24() As String
        Get
            Return ResourceManager.GetString("Res95_DI24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI25() As String
        Get
            Return ResourceManager.GetString("Res95_DI25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI26() As String
        Get
            Return ResourceManager.GetString("Res95_DI26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI27() As String
        Get
            Return ResourceManager.GetString("Res95_DI27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI28() As String
        Get
            Return ResourceManager.GetString("Res95_DI28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI29() As String
        Get
            Return ResourceManager.GetString("Res95_DI29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DI30() As String
        Get
            Return ResourceManager.GetString("Res95_DI30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_DigInp() As String
        Get
            Return ResourceManager.GetString("Res95_DigInp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_ExcStrt() As String
        Get
            Return ResourceManager.GetString("Res95_ExcStrt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_FedHH() As String
        Get
            Return ResourceManager.GetString("Res95_FedHH", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_FedLH() As String
        Get
            Return ResourceManager.GetString("Res95_FedLH", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_FedLL() As String
        Get
            Return ResourceManager.GetString("Res95_FedLL", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_FqSySt() As String
        Get
            Return ResourceManager.GetString("Res95_FqSySt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_FuKey1() As String
        Get
            Return ResourceManager.GetString("Res95_FuKey1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_FuKey2() As String
        Get
            Return ResourceManager.GetString("Res95_FuKey2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_FuKey3() As String
        Get
            Return ResourceManager.GetString("Res95_FuKey3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_FuKey4() As String
        Get
            Return ResourceManager.GetString("Res95_FuKey4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_FuKey5() As String
        Get
            Return ResourceManager.GetString("Res95_FuKey5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_FuKey6() As String
        Get
            Return ResourceManager.GetString("Res95_FuKey6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_HltyV() As String
        Get
            Return ResourceManager.GetString("Res95_HltyV", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Hot() As String
        Get
            Return ResourceManager.GetString("Res95_Hot", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Htemp() As String
        Get
            Return ResourceManager.GetString("Res95_Htemp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Inhib() As String
        Get
            Return ResourceManager.GetString("Res95_Inhib", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_InhibB() As String
        Get
            Return ResourceManager.GetString("Res95_InhibB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL0() As String
        Get
            Return ResourceManager.GetString("Res95_INL0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL1() As String
        Get
            Return ResourceManager.GetString("Res95_INL1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL10() As String
        Get
            Return ResourceManager.GetString("Res95_INL10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL11() As String
        Get
            Return ResourceManager.GetString("Res95_INL11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL12() As String
        Get
            Return ResourceManager.GetString("Res95_INL12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL13() As String
        Get
            Return ResourceManager.GetString("Res95_INL13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL14() As String
        Get
            Return ResourceManager.GetString("Res95_INL14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL15() As String
        Get
            Return ResourceManager.GetString("Res95_INL15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL16() As String
        Get
            Return ResourceManager.GetString("Res95_INL16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL17() As String
        Get
            Return ResourceManager.GetString("Res95_INL17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL18() As String
        Get
            Return ResourceManager.GetString("Res95_INL18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL19() As String
        Get
            Return ResourceManager.GetString("Res95_INL19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL2() As String
        Get
            Return ResourceManager.GetString("Res95_INL2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL20() As String
        Get
            Return ResourceManager.GetString("Res95_INL20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL21() As String
        Get
            Return ResourceManager.GetString("Res95_INL21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL22() As String
        Get
            Return ResourceManager.GetString("Res95_INL22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL23() As String
        Get
            Return ResourceManager.GetString("Res95_INL23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL3() As String
        Get
            Return ResourceManager.GetString("Res95_INL3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL4() As String
        Get
            Return ResourceManager.GetString("Res95_INL4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL5() As String
        Get
            Return ResourceManager.GetString("Res95_INL5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL6() As String
        Get
            Return ResourceManager.GetString("Res95_INL6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL7() As String
        Get
            Return ResourceManager.GetString("Res95_INL7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL8() As String
        Get
            Return ResourceManager.GetString("Res95_INL8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_INL9() As String
        Get
            Return ResourceManager.GetString("Res95_INL9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_IrAct() As String
        Get
            Return ResourceManager.GetString("Res95_IrAct", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_LcdStr() As String
        Get
            Return ResourceManager.GetString("Res95_LcdStr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_LiveB1() As String
        Get
            Return ResourceManager.GetString("Res95_LiveB1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_LiveB2() As String
        Get
            Return ResourceManager.GetString("Res95_LiveB2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_LiveFed() As String
        Get
            Return ResourceManager.GetString("Res95_LiveFed", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_LocAct() As String
        Get
            Return ResourceManager.GetString("Res95_LocAct", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Logic() As String
        Get
            Return ResourceManager.GetString("Res95_Logic", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_ManCB() As String
        Get
            Return ResourceManager.GetString("Res95_ManCB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_ManS() As String
        Get
            Return ResourceManager.GetString("Res95_ManS", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_NotAll() As String
        Get
            Return ResourceManager.GetString("Res95_NotAll", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_OCL1() As String
        Get
            Return ResourceManager.GetString("Res95_OCL1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_OCL2() As String
        Get
            Return ResourceManager.GetString("Res95_OCL2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_OCL3() As String
        Get
            Return ResourceManager.GetString("Res95_OCL3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_OpenC() As String
        Get
            Return ResourceManager.GetString("Res95_OpenC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Operat() As String
        Get
            Return ResourceManager.GetString("Res95_Operat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_OpnLn() As String
        Get
            Return ResourceManager.GetString("Res95_OpnLn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_OverLd() As String
        Get
            Return ResourceManager.GetString("Res95_OverLd", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Pcyc1() As String
        Get
            Return ResourceManager.GetString("Res95_Pcyc1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Pcyc2() As String
        Get
            Return ResourceManager.GetString("Res95_Pcyc2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Pcyc3() As String
        Get
            Return ResourceManager.GetString("Res95_Pcyc3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Pcyc4() As String
        Get
            Return ResourceManager.GetString("Res95_Pcyc4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Pcyc5() As String
        Get
            Return ResourceManager.GetString("Res95_Pcyc5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Pcyc6() As String
        Get
            Return ResourceManager.GetString("Res95_Pcyc6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Pcyc7() As String
        Get
            Return ResourceManager.GetString("Res95_Pcyc7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_PickBl() As String
        Get
            Return ResourceManager.GetString("Res95_PickBl", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_PickL1() As String
        Get
            Return ResourceManager.GetString("Res95_PickL1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_PickL2() As String
        Get
            Return ResourceManager.GetString("Res95_PickL2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_PickL3() As String
        Get
            Return ResourceManager.GetString("Res95_PickL3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res95_Pickup() As String
        Get
            Return ResourceManager.GetString("Res95_Pickup", resourceCulture)
        End Get
    End Property


End Class
