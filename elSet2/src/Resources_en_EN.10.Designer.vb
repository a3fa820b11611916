Partial Friend Class Resources_en_EN

    Friend Shared ReadOnly Property Res90_305_QavgS2h() As String
        Get
            Return ResourceManager.GetString("Res90_305_QavgS2h", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_305_QavgS30s() As String
        Get
            Return ResourceManager.GetString("Res90_305_QavgS30s", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_305_QavgS3s() As String
        Get
            Return ResourceManager.GetString("Res90_305_QavgS3s", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_310_GpsDelay0() As String
        Get
            Return ResourceManager.GetString("Res90_310_GpsDelay0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_310_GpsDelay1() As String
        Get
            Return ResourceManager.GetString("Res90_310_GpsDelay1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_E1() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_E1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_E2() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_E2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_E3() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_E3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_E4() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_E4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_f() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_f", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_I() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_I", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_I1() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_I1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_I2() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_I2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_I3() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_I3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_P() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_P", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_PA() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_PA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_PF() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_PF", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_PF1() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_PF1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_PF2() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_PF2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_PF3() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_PF3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_P1() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_P1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_P2() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_P2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_P3() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_P3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_Q() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_Q", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_Q1() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_Q1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_Q2() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_Q2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_Q3() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_Q3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_S() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_S1() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_S1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_S2() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_S2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_S3() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_S3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_U1() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_U1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_U12() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_U12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_U2() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_U2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_U23() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_U23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_U3() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_U3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_U31() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_U31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_Up() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_Up", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_320_Par_Upp() As String
        Get
            Return ResourceManager.GetString("Res90_320_Par_Upp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_E1_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_E1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_E2_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_E2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_E3_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_E3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_E4_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_E4_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_f_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_f_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_I_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_I_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_I1_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_I1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_I2_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_I2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_I3_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_I3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_P_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_P_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_PA_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_PA_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_PF_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_PF_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_PF1_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_PF1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_PF2_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_PF2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_PF3_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_PF3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_P1_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_P1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_P2_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_P2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_P3_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_P3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_Q_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_Q_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_Q1_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_Q1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_Q2_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_Q2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_Q3_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_Q3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_S_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_S_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_S1_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_S1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_S2_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_S2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_S3_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_S3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_U1_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_U1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_U12() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_U12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_U2_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_U2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_U23() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_U23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_U3_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_U3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_U31() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_U31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_Up_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_Up_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_321_Par_Upp_S() As String
        Get
            Return ResourceManager.GetString("Res90_321_Par_Upp_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_330_TimeLocal() As String
        Get
            Return ResourceManager.GetString("Res90_330_TimeLocal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_330_TimeUTC() As String
        Get
            Return ResourceManager.GetString("Res90_330_TimeUTC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_331_OverwriteAll() As String
        Get
            Return ResourceManager.GetString("Res90_331_OverwriteAll", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_331_Stop() As String
        Get
            Return ResourceManager.GetString("Res90_331_Stop", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_335_Disturbance() As String
        Get
            Return ResourceManager.GetString("Res90_335_Disturbance", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_335_Ethernet() As String
        Get
            Return ResourceManager.GetString("Res90_335_Ethernet", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_335_Transient() As String
        Get
            Return ResourceManager.GetString("Res90_335_Transient", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_335_Waveform() As String
        Get
            Return ResourceManager.GetString("Res90_335_Waveform", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_336_Disturbance_S() As String
        Get
            Return ResourceManager.GetString("Res90_336_Disturbance_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_336_Ethernet_S() As String
        Get
            Return ResourceManager.GetString("Res90_336_Ethernet_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_336_Transient_S() As String
        Get
            Return ResourceManager.GetString("Res90_336_Transient_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_336_Waveform_S() As String
        Get
            Return ResourceManager.GetString("Res90_336_Waveform_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigIn1() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigIn1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigIn2() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigIn2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigIn3() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigIn3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigIn4() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigIn4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigInA1() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigInA1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigInA2() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigInA2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigInA3() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigInA3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigInA4() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigInA4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigInA5() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigInA5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigInA6() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigInA6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigInA7() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigInA7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigInA8() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigInA8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigInB1() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigInB1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigInB2() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigInB2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigInB3() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigInB3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigInB4() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigInB4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigInB5() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigInB5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigInB6() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigInB6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigInB7() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigInB7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigInB8() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigInB8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_338_DigNone() As String
        Get
            Return ResourceManager.GetString("Res90_338_DigNone", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogFun1() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogFun1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogFun10() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogFun10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogFun11() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogFun11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogFun12() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogFun12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogFun13() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogFun13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogFun14() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogFun14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogFun15() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogFun15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogFun16() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogFun16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogFun2() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogFun2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogFun3() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogFun3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogFun4() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogFun4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogFun5() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogFun5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogFun6() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogFun6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogFun7() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogFun7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogFun8() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogFun8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogFun9() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogFun9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogIn1() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogIn1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogIn10() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogIn10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogIn11() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogIn11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogIn12() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogIn12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogIn13() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogIn13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogIn14() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogIn14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogIn15() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogIn15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogIn16() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogIn16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogIn2() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogIn2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogIn3() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogIn3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogIn4() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogIn4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogIn5() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogIn5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogIn6() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogIn6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogIn7() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogIn7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogIn8() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogIn8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogIn9() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogIn9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_339_LogNone() As String
        Get
            Return ResourceManager.GetString("Res90_339_LogNone", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_340_ChgEach() As String
        Get
            Return ResourceManager.GetString("Res90_340_ChgEach", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_340_ChgH2L() As String
        Get
            Return ResourceManager.GetString("Res90_340_ChgH2L", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_340_ChgHiL() As String
        Get
            Return ResourceManager.GetString("Res90_340_ChgHiL", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_340_ChgL2H() As String
        Get
            Return ResourceManager.GetString("Res90_340_ChgL2H", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_340_ChgLoL() As String
        Get
            Return ResourceManager.GetString("Res90_340_ChgLoL", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_341_AND() As String
        Get
            Return ResourceManager.GetString("Res90_341_AND", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_341_NAND() As String
        Get
            Return ResourceManager.GetString("Res90_341_NAND", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_341_None() As String
        Get
            Return ResourceManager.GetString("Res90_341_None", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_341_NOR() As String
        Get
            Return ResourceManager.GetString("Res90_341_NOR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_341_NOT() As String
        Get
            Return ResourceManager.GetString("Res90_341_NOT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_341_OFF() As String
        Get
            Return ResourceManager.GetString("Res90_341_OFF", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_341_ON() As String
        Get
            Return ResourceManager.GetString("Res90_341_ON", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_341_OR() As String
        Get
            Return ResourceManager.GetString("Res90_341_OR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_341_PUL() As String
        Get
            Return ResourceManager.GetString("Res90_341_PUL", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_341_RS() As String
        Get
            Return ResourceManager.GetString("Res90_341_RS", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_341_SR() As String
        Get
            Return ResourceManager.GetString("Res90_341_SR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_341_Toggle() As String
        Get
            Return ResourceManager.GetString("Res90_341_Toggle", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_341_XNOR() As String
        Get
            Return ResourceManager.GetString("Res90_341_XNOR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_341_XOR() As String
        Get
            Return ResourceManager.GetString("Res90_341_XOR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_342_Gate_AND() As String
        Get
            Return ResourceManager.GetString("Res90_342_Gate_AND", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_342_Gate_OR() As String
        Get
            Return ResourceManager.GetString("Res90_342_Gate_OR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_343_Gate_And() As String
        Get
            Return ResourceManager.GetString("Res90_343_Gate_And", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_343_Gate_Nand() As String
        Get
            Return ResourceManager.GetString("Res90_343_Gate_Nand", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_343_Gate_Nor() As String
        Get
            Return ResourceManager.GetString("Res90_343_Gate_Nor", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_343_Gate_Or() As String
        Get
            Return ResourceManager.GetString("Res90_343_Gate_Or", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_Dig1() As String
        Get
            Return ResourceManager.GetString("Res90_344_Dig1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_Dig2() As String
        Get
            Return ResourceManager.GetString("Res90_344_Dig2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_Dig3() As String
        Get
            Return ResourceManager.GetString("Res90_344_Dig3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_Dig4() As String
        Get
            Return ResourceManager.GetString("Res90_344_Dig4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_DigAll() As String
        Get
            Return ResourceManager.GetString("Res90_344_DigAll", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_DigAny() As String
        Get
            Return ResourceManager.GetString("Res90_344_DigAny", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_Dip() As String
        Get
            Return ResourceManager.GetString("Res90_344_Dip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_Event() As String
        Get
            Return ResourceManager.GetString("Res90_344_Event", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_Inrush() As String
        Get
            Return ResourceManager.GetString("Res90_344_Inrush", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_Inter() As String
        Get
            Return ResourceManager.GetString("Res90_344_Inter", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_InterEnd() As String
        Get
            Return ResourceManager.GetString("Res90_344_InterEnd", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_None() As String
        Get
            Return ResourceManager.GetString("Res90_344_None", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_Rvc() As String
        Get
            Return ResourceManager.GetString("Res90_344_Rvc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_Swell() As String
        Get
            Return ResourceManager.GetString("Res90_344_Swell", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_Trans() As String
        Get
            Return ResourceManager.GetString("Res90_344_Trans", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_TransI() As String
        Get
            Return ResourceManager.GetString("Res90_344_TransI", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_344_TransU() As String
        Get
            Return ResourceManager.GetString("Res90_344_TransU", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm1() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm10() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm11() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm12() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm13() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm14() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm15() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm16() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm17() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm18() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm19() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm2() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm20() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm21() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm22() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm23() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm24() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm25() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm26() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm27() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm28() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm29() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm3() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm30() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm31() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm32() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm32", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm4() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm5() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm6() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm7() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Alarm8() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm8", resourceCulture)
        End Get
    End Property

End Class
