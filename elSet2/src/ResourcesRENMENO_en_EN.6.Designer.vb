Partial Class ResourcesRENMENO_en_EN

    Friend Shared ReadOnly Property Sett_R_Ecost1() As String
        Get
            Return ResourceManager.GetString("Sett_R_Ecost1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_Ecost2() As String
        Get
            Return ResourceManager.GetString("Sett_R_Ecost2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_Ecost3() As String
        Get
            Return ResourceManager.GetString("Sett_R_Ecost3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_Ecost4() As String
        Get
            Return ResourceManager.GetString("Sett_R_Ecost4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_LocMod() As String
        Get
            Return ResourceManager.GetString("Sett_R_LocMod", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_LocOut() As String
        Get
            Return ResourceManager.GetString("Sett_R_LocOut", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_MaxVal() As String
        Get
            Return ResourceManager.GetString("Sett_R_MaxVal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_MD() As String
        Get
            Return ResourceManager.GetString("Sett_R_MD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_MD_LP() As String
        Get
            Return ResourceManager.GetString("Sett_R_MD_LP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_MinMax() As String
        Get
            Return ResourceManager.GetString("Sett_R_MinMax", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_ProCnt() As String
        Get
            Return ResourceManager.GetString("Sett_R_ProCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_RecTrg() As String
        Get
            Return ResourceManager.GetString("Sett_R_RecTrg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_RemMod() As String
        Get
            Return ResourceManager.GetString("Sett_R_RemMod", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_Reset() As String
        Get
            Return ResourceManager.GetString("Sett_R_Reset", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_Reset1() As String
        Get
            Return ResourceManager.GetString("Sett_R_Reset1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_SetGr1() As String
        Get
            Return ResourceManager.GetString("Sett_R_SetGr1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_SetGr2() As String
        Get
            Return ResourceManager.GetString("Sett_R_SetGr2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_Sin_MD() As String
        Get
            Return ResourceManager.GetString("Sett_R_Sin_MD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_D_Post() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_D_Post", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_D_Pre() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_D_Pre", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_D_Size() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_D_Size", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_FT_Day() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT_Day", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_FT_File() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT_File", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_FT_Int() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT_Int", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_FT_Size() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT_Size", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_FT1_Siz() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT1_Siz", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_FT2_Siz() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT2_Siz", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_FT3_Siz() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT3_Siz", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_FT4_Siz() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT4_Siz", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_FT5_Siz() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT5_Siz", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_FT6_Siz() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT6_Siz", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_FT7_Siz() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT7_Siz", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_FT8_Siz() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT8_Siz", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_Q_Freq() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Freq", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_Q_Har() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Har", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_Q_Plt() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Plt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_Q_Pst() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Pst", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_Q_Sig() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Sig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_Q_Size() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Size", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_Q_Thd() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Thd", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_Q_Unb() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Unb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_Q_Val() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Val", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_Q_Volt() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Volt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_SD_MB() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_MB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_SD_StD() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_StD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_SD_StFT1() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_StFT1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_SD_StFT2() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_StFT2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_SD_StFT3() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_StFT3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_SD_StFT4() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_StFT4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_SD_Stop1() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_Stop1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_SD_Stop2() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_Stop2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_SD_StQ() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_StQ", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_SD_StT() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_StT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_SD_StW1() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_StW1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_T_Size() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_T_Size", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_W_Fmt() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_W_Fmt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_W_Param() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_W_Param", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_W_Post() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_W_Post", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_W_Pre() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_W_Pre", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_W_Resol() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_W_Resol", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_W_Size() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_W_Size", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Rec_X_Size() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_X_Size", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_Ain() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Ain", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_Cfac() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Cfac", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_Din() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Din", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_DinA() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_DinA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_DinB() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_DinB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_En() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_En", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_f() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_f", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_fi() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_fi", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_HaI() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaI", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_HaI1() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaI1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_HaI2() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaI2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_HaI3() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaI3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_HaI4() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaI4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_HaU() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaU", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_HaU1() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaU1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_HaU2() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaU2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_HaU3() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaU3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_HaU4() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaU4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_I() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_I", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_iH() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_iH", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_iH1() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_iH1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_iHb() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_iHb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_iHI() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_iHI", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_iHI1() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_iHI1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_iHIb() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_iHIb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_MD() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_MD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_Ove() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Ove", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_P() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_P", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_PA() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_PA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_PF() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_PF", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_Pf5() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Pf5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_Plt() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Plt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_Pst() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Pst", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_Q() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Q", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_S() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_Sig() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Sig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_SigI() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_SigI", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_TDD() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_TDD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_ThI() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_ThI", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_ThU() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_ThU", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_U() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_U", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_Udc() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Udc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_Unb() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Unb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_Und() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Und", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_Upp() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Upp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_Uu() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Uu", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_ReP_FT_Vfac() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Vfac", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_61400() As String
        Get
            Return ResourceManager.GetString("Sett_S_61400", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_AlarmSound() As String
        Get
            Return ResourceManager.GetString("Sett_S_AlarmSound", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Altitude() As String
        Get
            Return ResourceManager.GetString("Sett_S_Altitude", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_AutoSWT() As String
        Get
            Return ResourceManager.GetString("Sett_S_AutoSWT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Average() As String
        Get
            Return ResourceManager.GetString("Sett_S_Average", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_AvgCyc() As String
        Get
            Return ResourceManager.GetString("Sett_S_AvgCyc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_BicOnOff() As String
        Get
            Return ResourceManager.GetString("Sett_S_BicOnOff", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Comm() As String
        Get
            Return ResourceManager.GetString("Sett_S_Comm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Comm_IR() As String
        Get
            Return ResourceManager.GetString("Sett_S_Comm_IR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Comm1() As String
        Get
            Return ResourceManager.GetString("Sett_S_Comm1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Comm2() As String
        Get
            Return ResourceManager.GetString("Sett_S_Comm2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Comm3() As String
        Get
            Return ResourceManager.GetString("Sett_S_Comm3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Comm4() As String
        Get
            Return ResourceManager.GetString("Sett_S_Comm4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_ComPort1() As String
        Get
            Return ResourceManager.GetString("Sett_S_ComPort1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_ComPort2() As String
        Get
            Return ResourceManager.GetString("Sett_S_ComPort2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_ComPort3() As String
        Get
            Return ResourceManager.GetString("Sett_S_ComPort3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_ComPort4() As String
        Get
            Return ResourceManager.GetString("Sett_S_ComPort4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Currency() As String
        Get
            Return ResourceManager.GetString("Sett_S_Currency", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Current1() As String
        Get
            Return ResourceManager.GetString("Sett_S_Current1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Current2() As String
        Get
            Return ResourceManager.GetString("Sett_S_Current2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Current3() As String
        Get
            Return ResourceManager.GetString("Sett_S_Current3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_DateFmt() As String
        Get
            Return ResourceManager.GetString("Sett_S_DateFmt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_DateTime() As String
        Get
            Return ResourceManager.GetString("Sett_S_DateTime", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Demand1() As String
        Get
            Return ResourceManager.GetString("Sett_S_Demand1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Demand2() As String
        Get
            Return ResourceManager.GetString("Sett_S_Demand2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Desc1() As String
        Get
            Return ResourceManager.GetString("Sett_S_Desc1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Desc2() As String
        Get
            Return ResourceManager.GetString("Sett_S_Desc2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Desc3() As String
        Get
            Return ResourceManager.GetString("Sett_S_Desc3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Desc4() As String
        Get
            Return ResourceManager.GetString("Sett_S_Desc4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Desc5() As String
        Get
            Return ResourceManager.GetString("Sett_S_Desc5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_DispCont() As String
        Get
            Return ResourceManager.GetString("Sett_S_DispCont", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Enabled() As String
        Get
            Return ResourceManager.GetString("Sett_S_Enabled", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_ExtRMode() As String
        Get
            Return ResourceManager.GetString("Sett_S_ExtRMode", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_FunKey1() As String
        Get
            Return ResourceManager.GetString("Sett_S_FunKey1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_FunKey2() As String
        Get
            Return ResourceManager.GetString("Sett_S_FunKey2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_FunKey3() As String
        Get
            Return ResourceManager.GetString("Sett_S_FunKey3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_FunKey4() As String
        Get
            Return ResourceManager.GetString("Sett_S_FunKey4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_FunKey5() As String
        Get
            Return ResourceManager.GetString("Sett_S_FunKey5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_FunKey6() As String
        Get
            Return ResourceManager.GetString("Sett_S_FunKey6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_FunKeys() As String
        Get
            Return ResourceManager.GetString("Sett_S_FunKeys", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Harmonics() As String
        Get
            Return ResourceManager.GetString("Sett_S_Harmonics", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_IR_Mode() As String
        Get
            Return ResourceManager.GetString("Sett_S_IR_Mode", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_KeyBeep() As String
        Get
            Return ResourceManager.GetString("Sett_S_KeyBeep", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Language() As String
        Get
            Return ResourceManager.GetString("Sett_S_Language", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_OperMode() As String
        Get
            Return ResourceManager.GetString("Sett_S_OperMode", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Refresh() As String
        Get
            Return ResourceManager.GetString("Sett_S_Refresh", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Refresh1() As String
        Get
            Return ResourceManager.GetString("Sett_S_Refresh1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Refresh8() As String
        Get
            Return ResourceManager.GetString("Sett_S_Refresh8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_ResetMD() As String
        Get
            Return ResourceManager.GetString("Sett_S_ResetMD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_ResetMM() As String
        Get
            Return ResourceManager.GetString("Sett_S_ResetMM", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_ShowMeas() As String
        Get
            Return ResourceManager.GetString("Sett_S_ShowMeas", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_SlideWind() As String
        Get
            Return ResourceManager.GetString("Sett_S_SlideWind", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Sync_A1() As String
        Get
            Return ResourceManager.GetString("Sett_S_Sync_A1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Sync_V() As String
        Get
            Return ResourceManager.GetString("Sett_S_Sync_V", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_TempUnit() As String
        Get
            Return ResourceManager.GetString("Sett_S_TempUnit", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_TimeSync() As String
        Get
            Return ResourceManager.GetString("Sett_S_TimeSync", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_TimeZone() As String
        Get
            Return ResourceManager.GetString("Sett_S_TimeZone", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_S_Voltage1() As String
        Get
            Return ResourceManager.GetString("Sett_S_Voltage1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Days() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Days", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Days1() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Days1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Days2() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Days2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Days3() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Days3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Days4() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Days4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi1() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi10() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi11() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi12() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi13() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi14() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi15() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi16() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi17() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi18() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi19() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi2() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi20() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi3() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi4() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi5() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi6() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi7() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi8() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Holi9() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_S1_D1() As String
        Get
            Return ResourceManager.GetString("Sett_TC_S1_D1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_S1_D2() As String
        Get
            Return ResourceManager.GetString("Sett_TC_S1_D2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_S1_D3() As String
        Get
            Return ResourceManager.GetString("Sett_TC_S1_D3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_S1_D4() As String
        Get
            Return ResourceManager.GetString("Sett_TC_S1_D4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_SeaG1() As String
        Get
            Return ResourceManager.GetString("Sett_TC_SeaG1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_SeaG2() As String
        Get
            Return ResourceManager.GetString("Sett_TC_SeaG2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_SeaG3() As String
        Get
            Return ResourceManager.GetString("Sett_TC_SeaG3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_SeaG4() As String
        Get
            Return ResourceManager.GetString("Sett_TC_SeaG4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_TC_Seas1() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Seas1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_C1_Name() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_C1_Name", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_C1_Oper() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_C1_Oper", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_ComG1() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_ComG10() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Trg_ComG11() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG11", resourceCulture)
        End Get
    End Property

End Class
