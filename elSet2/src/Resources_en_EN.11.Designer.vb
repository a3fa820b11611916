Partial Friend Class Resources_en_EN

    Friend Shared ReadOnly Property Res90_345_Alarm9() As String
        Get
            Return ResourceManager.GetString("Res90_345_Alarm9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_AlarmAll() As String
        Get
            Return ResourceManager.GetString("Res90_345_AlarmAll", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_AlarmAny() As String
        Get
            Return ResourceManager.GetString("Res90_345_AlarmAny", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_AllG1() As String
        Get
            Return ResourceManager.GetString("Res90_345_AllG1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_AllG2() As String
        Get
            Return ResourceManager.GetString("Res90_345_AllG2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_AllG3() As String
        Get
            Return ResourceManager.GetString("Res90_345_AllG3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_AllG4() As String
        Get
            Return ResourceManager.GetString("Res90_345_AllG4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_AnyG1() As String
        Get
            Return ResourceManager.GetString("Res90_345_AnyG1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_AnyG2() As String
        Get
            Return ResourceManager.GetString("Res90_345_AnyG2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_AnyG3() As String
        Get
            Return ResourceManager.GetString("Res90_345_AnyG3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_AnyG4() As String
        Get
            Return ResourceManager.GetString("Res90_345_AnyG4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogFun1() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogFun1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogFun10() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogFun10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogFun11() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogFun11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogFun12() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogFun12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogFun13() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogFun13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogFun14() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogFun14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogFun15() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogFun15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogFun16() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogFun16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogFun2() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogFun2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogFun3() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogFun3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogFun4() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogFun4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogFun5() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogFun5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogFun6() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogFun6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogFun7() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogFun7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogFun8() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogFun8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogFun9() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogFun9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Logic1() As String
        Get
            Return ResourceManager.GetString("Res90_345_Logic1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Logic10() As String
        Get
            Return ResourceManager.GetString("Res90_345_Logic10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Logic11() As String
        Get
            Return ResourceManager.GetString("Res90_345_Logic11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Logic12() As String
        Get
            Return ResourceManager.GetString("Res90_345_Logic12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Logic13() As String
        Get
            Return ResourceManager.GetString("Res90_345_Logic13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Logic14() As String
        Get
            Return ResourceManager.GetString("Res90_345_Logic14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Logic15() As String
        Get
            Return ResourceManager.GetString("Res90_345_Logic15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Logic16() As String
        Get
            Return ResourceManager.GetString("Res90_345_Logic16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Logic2() As String
        Get
            Return ResourceManager.GetString("Res90_345_Logic2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Logic3() As String
        Get
            Return ResourceManager.GetString("Res90_345_Logic3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Logic4() As String
        Get
            Return ResourceManager.GetString("Res90_345_Logic4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Logic5() As String
        Get
            Return ResourceManager.GetString("Res90_345_Logic5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Logic6() As String
        Get
            Return ResourceManager.GetString("Res90_345_Logic6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Logic7() As String
        Get
            Return ResourceManager.GetString("Res90_345_Logic7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Logic8() As String
        Get
            Return ResourceManager.GetString("Res90_345_Logic8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_Logic9() As String
        Get
            Return ResourceManager.GetString("Res90_345_Logic9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogicAll() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogicAll", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_LogicAny() As String
        Get
            Return ResourceManager.GetString("Res90_345_LogicAny", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_345_None() As String
        Get
            Return ResourceManager.GetString("Res90_345_None", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm1() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm10() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm11() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm12() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm13() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm14() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm15() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm16() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm17() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm18() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm19() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm2() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm20() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm21() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm22() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm23() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm24() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm25() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm26() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm27() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm28() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm29() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm3() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm30() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm31() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm32() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm32", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm4() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm5() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm6() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm7() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm8() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Alarm9() As String
        Get
            Return ResourceManager.GetString("Res90_346_Alarm9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_AlarmAll() As String
        Get
            Return ResourceManager.GetString("Res90_346_AlarmAll", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_AlarmAny() As String
        Get
            Return ResourceManager.GetString("Res90_346_AlarmAny", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_AllG1() As String
        Get
            Return ResourceManager.GetString("Res90_346_AllG1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_AllG2() As String
        Get
            Return ResourceManager.GetString("Res90_346_AllG2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_AllG3() As String
        Get
            Return ResourceManager.GetString("Res90_346_AllG3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_AllG4() As String
        Get
            Return ResourceManager.GetString("Res90_346_AllG4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_AnyG1() As String
        Get
            Return ResourceManager.GetString("Res90_346_AnyG1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_AnyG2() As String
        Get
            Return ResourceManager.GetString("Res90_346_AnyG2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_AnyG3() As String
        Get
            Return ResourceManager.GetString("Res90_346_AnyG3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_AnyG4() As String
        Get
            Return ResourceManager.GetString("Res90_346_AnyG4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_LogFun1() As String
        Get
            Return ResourceManager.GetString("Res90_346_LogFun1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_LogFun10() As String
        Get
            Return ResourceManager.GetString("Res90_346_LogFun10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_LogFun11() As String
        Get
            Return ResourceManager.GetString("Res90_346_LogFun11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_LogFun12() As String
        Get
            Return ResourceManager.GetString("Res90_346_LogFun12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_LogFun13() As String
        Get
            Return ResourceManager.GetString("Res90_346_LogFun13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_LogFun14() As String
        Get
            Return ResourceManager.GetString("Res90_346_LogFun14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_LogFun15() As String
        Get
            Return ResourceManager.GetString("Res90_346_LogFun15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_LogFun16() As String
        Get
            Return ResourceManager.GetString("Res90_346_LogFun16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_LogFun2() As String
        Get
            Return ResourceManager.GetString("Res90_346_LogFun2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_LogFun3() As String
        Get
            Return ResourceManager.GetString("Res90_346_LogFun3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_LogFun4() As String
        Get
            Return ResourceManager.GetString("Res90_346_LogFun4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_LogFun5() As String
        Get
            Return ResourceManager.GetString("Res90_346_LogFun5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_LogFun6() As String
        Get
            Return ResourceManager.GetString("Res90_346_LogFun6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_LogFun7() As String
        Get
            Return ResourceManager.GetString("Res90_346_LogFun7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_LogFun8() As String
        Get
            Return ResourceManager.GetString("Res90_346_LogFun8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_LogFun9() As String
        Get
            Return ResourceManager.GetString("Res90_346_LogFun9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Logic1() As String
        Get
            Return ResourceManager.GetString("Res90_346_Logic1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Logic10() As String
        Get
            Return ResourceManager.GetString("Res90_346_Logic10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Logic11() As String
        Get
            Return ResourceManager.GetString("Res90_346_Logic11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Logic12() As String
        Get
            Return ResourceManager.GetString("Res90_346_Logic12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Logic13() As String
        Get
            Return ResourceManager.GetString("Res90_346_Logic13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Logic14() As String
        Get
            Return ResourceManager.GetString("Res90_346_Logic14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Logic15() As String
        Get
            Return ResourceManager.GetString("Res90_346_Logic15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Logic16() As String
        Get
            Return ResourceManager.GetString("Res90_346_Logic16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Logic2() As String
        Get
            Return ResourceManager.GetString("Res90_346_Logic2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Logic3() As String
        Get
            Return ResourceManager.GetString("Res90_346_Logic3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Logic4() As String
        Get
            Return ResourceManager.GetString("Res90_346_Logic4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Logic5() As String
        Get
            Return ResourceManager.GetString("Res90_346_Logic5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Logic6() As String
        Get
            Return ResourceManager.GetString("Res90_346_Logic6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Logic7() As String
        Get
            Return ResourceManager.GetString("Res90_346_Logic7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Logic8() As String
        Get
            Return ResourceManager.GetString("Res90_346_Logic8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_Logic9() As String
        Get
            Return ResourceManager.GetString("Res90_346_Logic9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_346_None() As String
        Get
            Return ResourceManager.GetString("Res90_346_None", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_350_Comtrade() As String
        Get
            Return ResourceManager.GetString("Res90_350_Comtrade", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_350_Pqdiff() As String
        Get
            Return ResourceManager.GetString("Res90_350_Pqdiff", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_351_156sc() As String
        Get
            Return ResourceManager.GetString("Res90_351_156sc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_351_19sc() As String
        Get
            Return ResourceManager.GetString("Res90_351_19sc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_351_312sc() As String
        Get
            Return ResourceManager.GetString("Res90_351_312sc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_351_39sc() As String
        Get
            Return ResourceManager.GetString("Res90_351_39sc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_351_625sc() As String
        Get
            Return ResourceManager.GetString("Res90_351_625sc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_351_78sc() As String
        Get
            Return ResourceManager.GetString("Res90_351_78sc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_352_32us() As String
        Get
            Return ResourceManager.GetString("Res90_352_32us", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_353_FullC() As String
        Get
            Return ResourceManager.GetString("Res90_353_FullC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_353_HalfC() As String
        Get
            Return ResourceManager.GetString("Res90_353_HalfC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_355_ParI1() As String
        Get
            Return ResourceManager.GetString("Res90_355_ParI1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_355_ParI2() As String
        Get
            Return ResourceManager.GetString("Res90_355_ParI2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_355_ParI3() As String
        Get
            Return ResourceManager.GetString("Res90_355_ParI3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_355_ParIn() As String
        Get
            Return ResourceManager.GetString("Res90_355_ParIn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_355_ParLog() As String
        Get
            Return ResourceManager.GetString("Res90_355_ParLog", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_355_ParU1() As String
        Get
            Return ResourceManager.GetString("Res90_355_ParU1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_355_ParU2() As String
        Get
            Return ResourceManager.GetString("Res90_355_ParU2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_355_ParU3() As String
        Get
            Return ResourceManager.GetString("Res90_355_ParU3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_355_ParUn() As String
        Get
            Return ResourceManager.GetString("Res90_355_ParUn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_356_ParI1_S() As String
        Get
            Return ResourceManager.GetString("Res90_356_ParI1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_356_ParI2_S() As String
        Get
            Return ResourceManager.GetString("Res90_356_ParI2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_356_ParI3_S() As String
        Get
            Return ResourceManager.GetString("Res90_356_ParI3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_356_ParIn_S() As String
        Get
            Return ResourceManager.GetString("Res90_356_ParIn_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_356_ParLog_S() As String
        Get
            Return ResourceManager.GetString("Res90_356_ParLog_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_356_ParU1_S() As String
        Get
            Return ResourceManager.GetString("Res90_356_ParU1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_356_ParU2_S() As String
        Get
            Return ResourceManager.GetString("Res90_356_ParU2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_356_ParU3_S() As String
        Get
            Return ResourceManager.GetString("Res90_356_ParU3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_356_ParUn_S() As String
        Get
            Return ResourceManager.GetString("Res90_356_ParUn_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_357_ParI1() As String
        Get
            Return ResourceManager.GetString("Res90_357_ParI1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_357_ParI2() As String
        Get
            Return ResourceManager.GetString("Res90_357_ParI2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_357_ParI3() As String
        Get
            Return ResourceManager.GetString("Res90_357_ParI3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_357_ParIn() As String
        Get
            Return ResourceManager.GetString("Res90_357_ParIn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_357_ParLog() As String
        Get
            Return ResourceManager.GetString("Res90_357_ParLog", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_357_ParU1() As String
        Get
            Return ResourceManager.GetString("Res90_357_ParU1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_357_ParU12() As String
        Get
            Return ResourceManager.GetString("Res90_357_ParU12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_357_ParU2() As String
        Get
            Return ResourceManager.GetString("Res90_357_ParU2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_357_ParU23() As String
        Get
            Return ResourceManager.GetString("Res90_357_ParU23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_357_ParU3() As String
        Get
            Return ResourceManager.GetString("Res90_357_ParU3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_357_ParU31() As String
        Get
            Return ResourceManager.GetString("Res90_357_ParU31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_357_ParUn() As String
        Get
            Return ResourceManager.GetString("Res90_357_ParUn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_358_ParI1_S() As String
        Get
            Return ResourceManager.GetString("Res90_358_ParI1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_358_ParI2_S() As String
        Get
            Return ResourceManager.GetString("Res90_358_ParI2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_358_ParI3_S() As String
        Get
            Return ResourceManager.GetString("Res90_358_ParI3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_358_ParIn_S() As String
        Get
            Return ResourceManager.GetString("Res90_358_ParIn_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_358_ParLog_S() As String
        Get
            Return ResourceManager.GetString("Res90_358_ParLog_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_358_ParU1_S() As String
        Get
            Return ResourceManager.GetString("Res90_358_ParU1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_358_ParU12_S() As String
        Get
            Return ResourceManager.GetString("Res90_358_ParU12_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_358_ParU2_S() As String
        Get
            Return ResourceManager.GetString("Res90_358_ParU2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_358_ParU23_S() As String
        Get
            Return ResourceManager.GetString("Res90_358_ParU23_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_358_ParU3_S() As String
        Get
            Return ResourceManager.GetString("Res90_358_ParU3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_358_ParU31_S() As String
        Get
            Return ResourceManager.GetString("Res90_358_ParU31_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_358_ParUn_S() As String
        Get
            Return ResourceManager.GetString("Res90_358_ParUn_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_360_PerDay() As String
        Get
            Return ResourceManager.GetString("Res90_360_PerDay", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_360_PerHour() As String
        Get
            Return ResourceManager.GetString("Res90_360_PerHour", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_360_PerMonth() As String
        Get
            Return ResourceManager.GetString("Res90_360_PerMonth", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_360_PerWeek() As String
        Get
            Return ResourceManager.GetString("Res90_360_PerWeek", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_363_Val_Avg() As String
        Get
            Return ResourceManager.GetString("Res90_363_Val_Avg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_363_Val_Max() As String
        Get
            Return ResourceManager.GetString("Res90_363_Val_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_363_Val_Min() As String
        Get
            Return ResourceManager.GetString("Res90_363_Val_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_365_ParAct() As String
        Get
            Return ResourceManager.GetString("Res90_365_ParAct", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_365_ParAvg() As String
        Get
            Return ResourceManager.GetString("Res90_365_ParAvg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_365_ParL1() As String
        Get
            Return ResourceManager.GetString("Res90_365_ParL1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_365_ParL12() As String
        Get
            Return ResourceManager.GetString("Res90_365_ParL12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_365_ParL1N() As String
        Get
            Return ResourceManager.GetString("Res90_365_ParL1N", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_365_ParL2() As String
        Get
            Return ResourceManager.GetString("Res90_365_ParL2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_365_ParL23() As String
        Get
            Return ResourceManager.GetString("Res90_365_ParL23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_365_ParL3() As String
        Get
            Return ResourceManager.GetString("Res90_365_ParL3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_365_ParL31() As String
        Get
            Return ResourceManager.GetString("Res90_365_ParL31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_365_ParLN() As String
        Get
            Return ResourceManager.GetString("Res90_365_ParLN", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_365_ParMax() As String
        Get
            Return ResourceManager.GetString("Res90_365_ParMax", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_365_ParMin() As String
        Get
            Return ResourceManager.GetString("Res90_365_ParMin", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_365_ParPN() As String
        Get
            Return ResourceManager.GetString("Res90_365_ParPN", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_365_ParPP() As String
        Get
            Return ResourceManager.GetString("Res90_365_ParPP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_365_ParSys() As String
        Get
            Return ResourceManager.GetString("Res90_365_ParSys", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_365_ParTot() As String
        Get
            Return ResourceManager.GetString("Res90_365_ParTot", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_366_ParAct_S() As String
        Get
            Return ResourceManager.GetString("Res90_366_ParAct_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_366_ParAvg_S() As String
        Get
            Return ResourceManager.GetString("Res90_366_ParAvg_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_366_ParL1_S() As String
        Get
            Return ResourceManager.GetString("Res90_366_ParL1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_366_ParL12_S() As String
        Get
            Return ResourceManager.GetString("Res90_366_ParL12_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_366_ParL1N_S() As String
        Get
            Return ResourceManager.GetString("Res90_366_ParL1N_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_366_ParL2_S() As String
        Get
            Return ResourceManager.GetString("Res90_366_ParL2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_366_ParL23_S() As String
        Get
            Return ResourceManager.GetString("Res90_366_ParL23_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_366_ParL3_S() As String
        Get
            Return ResourceManager.GetString("Res90_366_ParL3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_366_ParL31_S() As String
        Get
            Return ResourceManager.GetString("Res90_366_ParL31_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_366_ParLN_S() As String
        Get
            Return ResourceManager.GetString("Res90_366_ParLN_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_366_ParMax_S() As String
        Get
            Return ResourceManager.GetString("Res90_366_ParMax_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_366_ParMin_S() As String
        Get
            Return ResourceManager.GetString("Res90_366_ParMin_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_366_ParPN_S() As String
        Get
            Return ResourceManager.GetString("Res90_366_ParPN_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_366_ParPP_S() As String
        Get
            Return ResourceManager.GetString("Res90_366_ParPP_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_366_ParSys_S() As String
        Get
            Return ResourceManager.GetString("Res90_366_ParSys_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_366_ParTot_S() As String
        Get
            Return ResourceManager.GetString("Res90_366_ParTot_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_367_Cnt1() As String
        Get
            Return ResourceManager.GetString("Res90_367_Cnt1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_367_Cnt2() As String
        Get
            Return ResourceManager.GetString("Res90_367_Cnt2", resourceCulture)
        End Get
    End Property
End Class
