Partial Friend Class Resources_deu_DE

    Friend Shared ReadOnly Property Res90_367_Cnt3() As String
        Get
            Return ResourceManager.GetString("Res90_367_Cnt3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_367_Cnt4() As String
        Get
            Return ResourceManager.GetString("Res90_367_Cnt4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_367_Cnt5() As String
        Get
            Return ResourceManager.GetString("Res90_367_Cnt5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_367_Cnt6() As String
        Get
            Return ResourceManager.GetString("Res90_367_Cnt6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_367_Cnt7() As String
        Get
            Return ResourceManager.GetString("Res90_367_Cnt7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_367_Cnt8() As String
        Get
            Return ResourceManager.GetString("Res90_367_Cnt8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_367_ParAct() As String
        Get
            Return ResourceManager.GetString("Res90_367_ParAct", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_368_Cnt1() As String
        Get
            Return ResourceManager.GetString("Res90_368_Cnt1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_368_Cnt2() As String
        Get
            Return ResourceManager.GetString("Res90_368_Cnt2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_368_Cnt3() As String
        Get
            Return ResourceManager.GetString("Res90_368_Cnt3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_368_Cnt4() As String
        Get
            Return ResourceManager.GetString("Res90_368_Cnt4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_368_Cnt5() As String
        Get
            Return ResourceManager.GetString("Res90_368_Cnt5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_368_Cnt6() As String
        Get
            Return ResourceManager.GetString("Res90_368_Cnt6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_368_Cnt7() As String
        Get
            Return ResourceManager.GetString("Res90_368_Cnt7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_368_Cnt8() As String
        Get
            Return ResourceManager.GetString("Res90_368_Cnt8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_368_ParAct_S() As String
        Get
            Return ResourceManager.GetString("Res90_368_ParAct_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_369_In1() As String
        Get
            Return ResourceManager.GetString("Res90_369_In1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_369_In2() As String
        Get
            Return ResourceManager.GetString("Res90_369_In2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_369_In3() As String
        Get
            Return ResourceManager.GetString("Res90_369_In3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_369_In4() As String
        Get
            Return ResourceManager.GetString("Res90_369_In4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_369_In5() As String
        Get
            Return ResourceManager.GetString("Res90_369_In5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_369_In6() As String
        Get
            Return ResourceManager.GetString("Res90_369_In6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_369_In7() As String
        Get
            Return ResourceManager.GetString("Res90_369_In7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_369_In8() As String
        Get
            Return ResourceManager.GetString("Res90_369_In8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_369_ParAct() As String
        Get
            Return ResourceManager.GetString("Res90_369_ParAct", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_369_ParAvg() As String
        Get
            Return ResourceManager.GetString("Res90_369_ParAvg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_369_ParMax() As String
        Get
            Return ResourceManager.GetString("Res90_369_ParMax", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_369_ParMin() As String
        Get
            Return ResourceManager.GetString("Res90_369_ParMin", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_369_Temp() As String
        Get
            Return ResourceManager.GetString("Res90_369_Temp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_370_In1_S() As String
        Get
            Return ResourceManager.GetString("Res90_370_In1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_370_In2_S() As String
        Get
            Return ResourceManager.GetString("Res90_370_In2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_370_In3_S() As String
        Get
            Return ResourceManager.GetString("Res90_370_In3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_370_In4_S() As String
        Get
            Return ResourceManager.GetString("Res90_370_In4_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_370_In5_S() As String
        Get
            Return ResourceManager.GetString("Res90_370_In5_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_370_In6_S() As String
        Get
            Return ResourceManager.GetString("Res90_370_In6_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_370_In7_S() As String
        Get
            Return ResourceManager.GetString("Res90_370_In7_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_370_In8_S() As String
        Get
            Return ResourceManager.GetString("Res90_370_In8_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_370_ParAct_S() As String
        Get
            Return ResourceManager.GetString("Res90_370_ParAct_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_370_ParAvg_S() As String
        Get
            Return ResourceManager.GetString("Res90_370_ParAvg_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_370_ParMax_S() As String
        Get
            Return ResourceManager.GetString("Res90_370_ParMax_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_370_ParMin_S() As String
        Get
            Return ResourceManager.GetString("Res90_370_ParMin_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_370_Temp_S() As String
        Get
            Return ResourceManager.GetString("Res90_370_Temp_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_371_ParAct() As String
        Get
            Return ResourceManager.GetString("Res90_371_ParAct", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_371_ParI1() As String
        Get
            Return ResourceManager.GetString("Res90_371_ParI1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_371_ParI2() As String
        Get
            Return ResourceManager.GetString("Res90_371_ParI2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_371_ParI3() As String
        Get
            Return ResourceManager.GetString("Res90_371_ParI3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_371_ParPn() As String
        Get
            Return ResourceManager.GetString("Res90_371_ParPn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_371_ParPp() As String
        Get
            Return ResourceManager.GetString("Res90_371_ParPp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_371_ParQC() As String
        Get
            Return ResourceManager.GetString("Res90_371_ParQC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_371_ParQL() As String
        Get
            Return ResourceManager.GetString("Res90_371_ParQL", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_371_ParS() As String
        Get
            Return ResourceManager.GetString("Res90_371_ParS", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_372_ParAct_S() As String
        Get
            Return ResourceManager.GetString("Res90_372_ParAct_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_372_ParI1_S() As String
        Get
            Return ResourceManager.GetString("Res90_372_ParI1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_372_ParI2_S() As String
        Get
            Return ResourceManager.GetString("Res90_372_ParI2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_372_ParI3_S() As String
        Get
            Return ResourceManager.GetString("Res90_372_ParI3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_372_ParPn_S() As String
        Get
            Return ResourceManager.GetString("Res90_372_ParPn_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_372_ParPp_S() As String
        Get
            Return ResourceManager.GetString("Res90_372_ParPp_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_372_ParQC_S() As String
        Get
            Return ResourceManager.GetString("Res90_372_ParQC_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_372_ParQL_S() As String
        Get
            Return ResourceManager.GetString("Res90_372_ParQL_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_372_ParS_S() As String
        Get
            Return ResourceManager.GetString("Res90_372_ParS_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_373_ParAct() As String
        Get
            Return ResourceManager.GetString("Res90_373_ParAct", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_373_ParAvg() As String
        Get
            Return ResourceManager.GetString("Res90_373_ParAvg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_373_ParIo() As String
        Get
            Return ResourceManager.GetString("Res90_373_ParIo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_373_ParIu() As String
        Get
            Return ResourceManager.GetString("Res90_373_ParIu", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_373_ParMax() As String
        Get
            Return ResourceManager.GetString("Res90_373_ParMax", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_373_ParMin() As String
        Get
            Return ResourceManager.GetString("Res90_373_ParMin", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_373_ParUo() As String
        Get
            Return ResourceManager.GetString("Res90_373_ParUo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_373_ParUu() As String
        Get
            Return ResourceManager.GetString("Res90_373_ParUu", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_374_ParAct_S() As String
        Get
            Return ResourceManager.GetString("Res90_374_ParAct_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_374_ParAvg_S() As String
        Get
            Return ResourceManager.GetString("Res90_374_ParAvg_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_374_ParI1_S() As String
        Get
            Return ResourceManager.GetString("Res90_374_ParI1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_374_ParI2_S() As String
        Get
            Return ResourceManager.GetString("Res90_374_ParI2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_374_ParI5_S() As String
        Get
            Return ResourceManager.GetString("Res90_374_ParI5_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_374_ParI6_S() As String
        Get
            Return ResourceManager.GetString("Res90_374_ParI6_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_374_ParMax_S() As String
        Get
            Return ResourceManager.GetString("Res90_374_ParMax_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_374_ParMin_S() As String
        Get
            Return ResourceManager.GetString("Res90_374_ParMin_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_375_Har1() As String
        Get
            Return ResourceManager.GetString("Res90_375_Har1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_375_Har10() As String
        Get
            Return ResourceManager.GetString("Res90_375_Har10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_375_Har11() As String
        Get
            Return ResourceManager.GetString("Res90_375_Har11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_375_Har12() As String
        Get
            Return ResourceManager.GetString("Res90_375_Har12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_375_Har13() As String
        Get
            Return ResourceManager.GetString("Res90_375_Har13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_375_Har14() As String
        Get
            Return ResourceManager.GetString("Res90_375_Har14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_375_Har15() As String
        Get
            Return ResourceManager.GetString("Res90_375_Har15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_375_Har16() As String
        Get
            Return ResourceManager.GetString("Res90_375_Har16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_375_Har2() As String
        Get
            Return ResourceManager.GetString("Res90_375_Har2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_375_Har3() As String
        Get
            Return ResourceManager.GetString("Res90_375_Har3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_375_Har4() As String
        Get
            Return ResourceManager.GetString("Res90_375_Har4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_375_Har5() As String
        Get
            Return ResourceManager.GetString("Res90_375_Har5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_375_Har6() As String
        Get
            Return ResourceManager.GetString("Res90_375_Har6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_375_Har7() As String
        Get
            Return ResourceManager.GetString("Res90_375_Har7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_375_Har8() As String
        Get
            Return ResourceManager.GetString("Res90_375_Har8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_375_Har9() As String
        Get
            Return ResourceManager.GetString("Res90_375_Har9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_376_Har1() As String
        Get
            Return ResourceManager.GetString("Res90_376_Har1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_376_Har10() As String
        Get
            Return ResourceManager.GetString("Res90_376_Har10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_376_Har11() As String
        Get
            Return ResourceManager.GetString("Res90_376_Har11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_376_Har12() As String
        Get
            Return ResourceManager.GetString("Res90_376_Har12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_376_Har13() As String
        Get
            Return ResourceManager.GetString("Res90_376_Har13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_376_Har14() As String
        Get
            Return ResourceManager.GetString("Res90_376_Har14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_376_Har15() As String
        Get
            Return ResourceManager.GetString("Res90_376_Har15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_376_Har16() As String
        Get
            Return ResourceManager.GetString("Res90_376_Har16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_376_Har2() As String
        Get
            Return ResourceManager.GetString("Res90_376_Har2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_376_Har3() As String
        Get
            Return ResourceManager.GetString("Res90_376_Har3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_376_Har4() As String
        Get
            Return ResourceManager.GetString("Res90_376_Har4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_376_Har5() As String
        Get
            Return ResourceManager.GetString("Res90_376_Har5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_376_Har6() As String
        Get
            Return ResourceManager.GetString("Res90_376_Har6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_376_Har7() As String
        Get
            Return ResourceManager.GetString("Res90_376_Har7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_376_Har8() As String
        Get
            Return ResourceManager.GetString("Res90_376_Har8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_376_Har9() As String
        Get
            Return ResourceManager.GetString("Res90_376_Har9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_377_Har17() As String
        Get
            Return ResourceManager.GetString("Res90_377_Har17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_377_Har18() As String
        Get
            Return ResourceManager.GetString("Res90_377_Har18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_377_Har19() As String
        Get
            Return ResourceManager.GetString("Res90_377_Har19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_377_Har20() As String
        Get
            Return ResourceManager.GetString("Res90_377_Har20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_377_Har21() As String
        Get
            Return ResourceManager.GetString("Res90_377_Har21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_377_Har22() As String
        Get
            Return ResourceManager.GetString("Res90_377_Har22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_377_Har23() As String
        Get
            Return ResourceManager.GetString("Res90_377_Har23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_377_Har24() As String
        Get
            Return ResourceManager.GetString("Res90_377_Har24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_377_Har25() As String
        Get
            Return ResourceManager.GetString("Res90_377_Har25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_377_Har26() As String
        Get
            Return ResourceManager.GetString("Res90_377_Har26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_377_Har27() As String
        Get
            Return ResourceManager.GetString("Res90_377_Har27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_377_Har28() As String
        Get
            Return ResourceManager.GetString("Res90_377_Har28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_377_Har29() As String
        Get
            Return ResourceManager.GetString("Res90_377_Har29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_377_Har30() As String
        Get
            Return ResourceManager.GetString("Res90_377_Har30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_377_Har31() As String
        Get
            Return ResourceManager.GetString("Res90_377_Har31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_377_Har32() As String
        Get
            Return ResourceManager.GetString("Res90_377_Har32", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_378_Har17() As String
        Get
            Return ResourceManager.GetString("Res90_378_Har17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_378_Har18() As String
        Get
            Return ResourceManager.GetString("Res90_378_Har18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_378_Har19() As String
        Get
            Return ResourceManager.GetString("Res90_378_Har19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_378_Har20() As String
        Get
            Return ResourceManager.GetString("Res90_378_Har20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_378_Har21() As String
        Get
            Return ResourceManager.GetString("Res90_378_Har21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_378_Har22() As String
        Get
            Return ResourceManager.GetString("Res90_378_Har22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_378_Har23() As String
        Get
            Return ResourceManager.GetString("Res90_378_Har23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_378_Har24() As String
        Get
            Return ResourceManager.GetString("Res90_378_Har24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_378_Har25() As String
        Get
            Return ResourceManager.GetString("Res90_378_Har25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_378_Har26() As String
        Get
            Return ResourceManager.GetString("Res90_378_Har26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_378_Har27() As String
        Get
            Return ResourceManager.GetString("Res90_378_Har27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_378_Har28() As String
        Get
            Return ResourceManager.GetString("Res90_378_Har28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_378_Har29() As String
        Get
            Return ResourceManager.GetString("Res90_378_Har29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_378_Har30() As String
        Get
            Return ResourceManager.GetString("Res90_378_Har30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_378_Har31() As String
        Get
            Return ResourceManager.GetString("Res90_378_Har31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_378_Har32() As String
        Get
            Return ResourceManager.GetString("Res90_378_Har32", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_379_Har33() As String
        Get
            Return ResourceManager.GetString("Res90_379_Har33", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_379_Har34() As String
        Get
            Return ResourceManager.GetString("Res90_379_Har34", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_379_Har35() As String
        Get
            Return ResourceManager.GetString("Res90_379_Har35", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_379_Har36() As String
        Get
            Return ResourceManager.GetString("Res90_379_Har36", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_379_Har37() As String
        Get
            Return ResourceManager.GetString("Res90_379_Har37", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_379_Har38() As String
        Get
            Return ResourceManager.GetString("Res90_379_Har38", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_379_Har39() As String
        Get
            Return ResourceManager.GetString("Res90_379_Har39", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_379_Har40() As String
        Get
            Return ResourceManager.GetString("Res90_379_Har40", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_379_Har41() As String
        Get
            Return ResourceManager.GetString("Res90_379_Har41", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_379_Har42() As String
        Get
            Return ResourceManager.GetString("Res90_379_Har42", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_379_Har43() As String
        Get
            Return ResourceManager.GetString("Res90_379_Har43", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_379_Har44() As String
        Get
            Return ResourceManager.GetString("Res90_379_Har44", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_379_Har45() As String
        Get
            Return ResourceManager.GetString("Res90_379_Har45", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_379_Har46() As String
        Get
            Return ResourceManager.GetString("Res90_379_Har46", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_379_Har47() As String
        Get
            Return ResourceManager.GetString("Res90_379_Har47", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_379_Har48() As String
        Get
            Return ResourceManager.GetString("Res90_379_Har48", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_380_Har33() As String
        Get
            Return ResourceManager.GetString("Res90_380_Har33", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_380_Har34() As String
        Get
            Return ResourceManager.GetString("Res90_380_Har34", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_380_Har35() As String
        Get
            Return ResourceManager.GetString("Res90_380_Har35", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_380_Har36() As String
        Get
            Return ResourceManager.GetString("Res90_380_Har36", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_380_Har37() As String
        Get
            Return ResourceManager.GetString("Res90_380_Har37", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_380_Har38() As String
        Get
            Return ResourceManager.GetString("Res90_380_Har38", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_380_Har39() As String
        Get
            Return ResourceManager.GetString("Res90_380_Har39", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_380_Har40() As String
        Get
            Return ResourceManager.GetString("Res90_380_Har40", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_380_Har41() As String
        Get
            Return ResourceManager.GetString("Res90_380_Har41", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_380_Har42() As String
        Get
            Return ResourceManager.GetString("Res90_380_Har42", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_380_Har43() As String
        Get
            Return ResourceManager.GetString("Res90_380_Har43", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_380_Har44() As String
        Get
            Return ResourceManager.GetString("Res90_380_Har44", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_380_Har45() As String
        Get
            Return ResourceManager.GetString("Res90_380_Har45", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_380_Har46() As String
        Get
            Return ResourceManager.GetString("Res90_380_Har46", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_380_Har47() As String
        Get
            Return ResourceManager.GetString("Res90_380_Har47", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_380_Har48() As String
        Get
            Return ResourceManager.GetString("Res90_380_Har48", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_381_Har49() As String
        Get
            Return ResourceManager.GetString("Res90_381_Har49", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_381_Har50() As String
        Get
            Return ResourceManager.GetString("Res90_381_Har50", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_381_Har51() As String
        Get
            Return ResourceManager.GetString("Res90_381_Har51", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_381_Har52() As String
        Get
            Return ResourceManager.GetString("Res90_381_Har52", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_381_Har53() As String
        Get
            Return ResourceManager.GetString("Res90_381_Har53", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_381_Har54() As String
        Get
            Return ResourceManager.GetString("Res90_381_Har54", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_381_Har55() As String
        Get
            Return ResourceManager.GetString("Res90_381_Har55", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_381_Har56() As String
        Get
            Return ResourceManager.GetString("Res90_381_Har56", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_381_Har57() As String
        Get
            Return ResourceManager.GetString("Res90_381_Har57", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_381_Har58() As String
        Get
            Return ResourceManager.GetString("Res90_381_Har58", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_381_Har59() As String
        Get
            Return ResourceManager.GetString("Res90_381_Har59", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_381_Har60() As String
        Get
            Return ResourceManager.GetString("Res90_381_Har60", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_381_Har61() As String
        Get
            Return ResourceManager.GetString("Res90_381_Har61", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_381_Har62() As String
        Get
            Return ResourceManager.GetString("Res90_381_Har62", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_381_Har63() As String
        Get
            Return ResourceManager.GetString("Res90_381_Har63", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_381_Har64() As String
        Get
            Return ResourceManager.GetString("Res90_381_Har64", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_382_Har49() As String
        Get
            Return ResourceManager.GetString("Res90_382_Har49", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_382_Har50() As String
        Get
            Return ResourceManager.GetString("Res90_382_Har50", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_382_Har51() As String
        Get
            Return ResourceManager.GetString("Res90_382_Har51", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_382_Har52() As String
        Get
            Return ResourceManager.GetString("Res90_382_Har52", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_382_Har53() As String
        Get
            Return ResourceManager.GetString("Res90_382_Har53", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_382_Har54() As String
        Get
            Return ResourceManager.GetString("Res90_382_Har54", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_382_Har55() As String
        Get
            Return ResourceManager.GetString("Res90_382_Har55", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_382_Har56() As String
        Get
            Return ResourceManager.GetString("Res90_382_Har56", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_382_Har57() As String
        Get
            Return ResourceManager.GetString("Res90_382_Har57", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_382_Har58() As String
        Get
            Return ResourceManager.GetString("Res90_382_Har58", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_382_Har59() As String
        Get
            Return ResourceManager.GetString("Res90_382_Har59", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_382_Har60() As String
        Get
            Return ResourceManager.GetString("Res90_382_Har60", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_382_Har61() As String
        Get
            Return ResourceManager.GetString("Res90_382_Har61", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_382_Har62() As String
        Get
            Return ResourceManager.GetString("Res90_382_Har62", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_382_Har63() As String
        Get
            Return ResourceManager.GetString("Res90_382_Har63", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_382_Har64() As String
        Get
            Return ResourceManager.GetString("Res90_382_Har64", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_390_Har1() As String
        Get
            Return ResourceManager.GetString("Res90_390_Har1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_390_Har10() As String
        Get
            Return ResourceManager.GetString("Res90_390_Har10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_390_Har2() As String
        Get
            Return ResourceManager.GetString("Res90_390_Har2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_390_Har3() As String
        Get
            Return ResourceManager.GetString("Res90_390_Har3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_390_Har4() As String
        Get
            Return ResourceManager.GetString("Res90_390_Har4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_390_Har5() As String
        Get
            Return ResourceManager.GetString("Res90_390_Har5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_390_Har6() As String
        Get
            Return ResourceManager.GetString("Res90_390_Har6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_390_Har7() As String
        Get
            Return ResourceManager.GetString("Res90_390_Har7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_390_Har8() As String
        Get
            Return ResourceManager.GetString("Res90_390_Har8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_390_Har9() As String
        Get
            Return ResourceManager.GetString("Res90_390_Har9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_391_Har1() As String
        Get
            Return ResourceManager.GetString("Res90_391_Har1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_391_Har10() As String
        Get
            Return ResourceManager.GetString("Res90_391_Har10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_391_Har2() As String
        Get
            Return ResourceManager.GetString("Res90_391_Har2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_391_Har3() As String
        Get
            Return ResourceManager.GetString("Res90_391_Har3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_391_Har4() As String
        Get
            Return ResourceManager.GetString("Res90_391_Har4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_391_Har5() As String
        Get
            Return ResourceManager.GetString("Res90_391_Har5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_391_Har6() As String
        Get
            Return ResourceManager.GetString("Res90_391_Har6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_391_Har7() As String
        Get
            Return ResourceManager.GetString("Res90_391_Har7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_391_Har8() As String
        Get
            Return ResourceManager.GetString("Res90_391_Har8", resourceCulture)
        End Get
    End Property

End Class
