Partial Friend Class ResourcesRENMENO_deu_DE

    Friend Shared ReadOnly Property Sett_PF_StBlock() As String
        Get
            Return ResourceManager.GetString("Sett_PF_StBlock", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_StBlock1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_StBlock1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_StBlock2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_StBlock2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_StBlock3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_StBlock3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_StoTimeC() As String
        Get
            Return ResourceManager.GetString("Sett_PF_StoTimeC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_StUpCurr() As String
        Get
            Return ResourceManager.GetString("Sett_PF_StUpCurr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_StUpTime() As String
        Get
            Return ResourceManager.GetString("Sett_PF_StUpTime", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Success() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Success", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_SV_Curr() As String
        Get
            Return ResourceManager.GetString("Sett_PF_SV_Curr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_SV_Enbl() As String
        Get
            Return ResourceManager.GetString("Sett_PF_SV_Enbl", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_SV_ZCL() As String
        Get
            Return ResourceManager.GetString("Sett_PF_SV_ZCL", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_SyAE() As String
        Get
            Return ResourceManager.GetString("Sett_PF_SyAE", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_SyCE() As String
        Get
            Return ResourceManager.GetString("Sett_PF_SyCE", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_SynCheck() As String
        Get
            Return ResourceManager.GetString("Sett_PF_SynCheck", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_SynF() As String
        Get
            Return ResourceManager.GetString("Sett_PF_SynF", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_SynV() As String
        Get
            Return ResourceManager.GetString("Sett_PF_SynV", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Sys() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Sys", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_ThClass() As String
        Get
            Return ResourceManager.GetString("Sett_PF_ThClass", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Timeout() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Timeout", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Title() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Title", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trig1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trig1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trig2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trig2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trig3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trig3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trig4() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trig4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trig5() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trig5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trig6() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trig6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trig7() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trig7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trig8() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trig8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trigg() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trigg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Triggers() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Triggers", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trip_1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trip_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trip_10() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trip_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trip_2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trip_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trip_3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trip_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trip_4() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trip_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trip_5() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trip_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trip_6() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trip_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trip_7() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trip_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trip_8() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trip_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trip_9() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trip_9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trip1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trip1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trip2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trip2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Trip3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Trip3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_TripDel() As String
        Get
            Return ResourceManager.GetString("Sett_PF_TripDel", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_TripDelm() As String
        Get
            Return ResourceManager.GetString("Sett_PF_TripDelm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_TripT() As String
        Get
            Return ResourceManager.GetString("Sett_PF_TripT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_TripTC() As String
        Get
            Return ResourceManager.GetString("Sett_PF_TripTC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Typ_I() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Typ_I", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Typ_U() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Typ_U", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_TypeCB() As String
        Get
            Return ResourceManager.GetString("Sett_PF_TypeCB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_U_Prim() As String
        Get
            Return ResourceManager.GetString("Sett_PF_U_Prim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Ug_Prim() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Ug_Prim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_UnBlock() As String
        Get
            Return ResourceManager.GetString("Sett_PF_UnBlock", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_UnBlock1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_UnBlock1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_UnBlock2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_UnBlock2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_UnBlock3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_UnBlock3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_UnsTrp() As String
        Get
            Return ResourceManager.GetString("Sett_PF_UnsTrp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Unsuccess() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Unsuccess", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var1() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var10() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var11() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var12() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var13() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var14() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var15() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var16() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var17() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var18() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var19() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var2() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var20() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var21() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var22() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var23() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var24() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var3() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var4() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var5() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var6() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var7() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var8() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_Var9() As String
        Get
            Return ResourceManager.GetString("Sett_PF_Var9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_VBFP() As String
        Get
            Return ResourceManager.GetString("Sett_PF_VBFP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_VT_Prim() As String
        Get
            Return ResourceManager.GetString("Sett_PF_VT_Prim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_VT_Sec() As String
        Get
            Return ResourceManager.GetString("Sett_PF_VT_Sec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_VTg_Prim() As String
        Get
            Return ResourceManager.GetString("Sett_PF_VTg_Prim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PF_VTg_Sec() As String
        Get
            Return ResourceManager.GetString("Sett_PF_VTg_Sec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PO_NomS() As String
        Get
            Return ResourceManager.GetString("Sett_PO_NomS", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PO_ObjPrimA() As String
        Get
            Return ResourceManager.GetString("Sett_PO_ObjPrimA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PO_ObjPrimS() As String
        Get
            Return ResourceManager.GetString("Sett_PO_ObjPrimS", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PO_ObjPrimV() As String
        Get
            Return ResourceManager.GetString("Sett_PO_ObjPrimV", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PO_ObjType() As String
        Get
            Return ResourceManager.GetString("Sett_PO_ObjType", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PO_PriNoA() As String
        Get
            Return ResourceManager.GetString("Sett_PO_PriNoA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PO_PriNoV() As String
        Get
            Return ResourceManager.GetString("Sett_PO_PriNoV", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PO_SecNoA() As String
        Get
            Return ResourceManager.GetString("Sett_PO_SecNoA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PO_SecNoV() As String
        Get
            Return ResourceManager.GetString("Sett_PO_SecNoV", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PO_VecFac() As String
        Get
            Return ResourceManager.GetString("Sett_PO_VecFac", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PO_Win1() As String
        Get
            Return ResourceManager.GetString("Sett_PO_Win1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PO_Win2() As String
        Get
            Return ResourceManager.GetString("Sett_PO_Win2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_PO_Winding() As String
        Get
            Return ResourceManager.GetString("Sett_PO_Winding", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Connect() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Connect", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Day() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Day", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Dip_Kak2() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Dip_Kak2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Dip_Kak3() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Dip_Kak3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Dip_Time2() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Dip_Time2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Even_Var1() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Even_Var1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Even_Var2() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Even_Var2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Even_Var3() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Even_Var3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_FlagEvents() As String
        Get
            Return ResourceManager.GetString("Sett_Q_FlagEvents", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_FlickerCal() As String
        Get
            Return ResourceManager.GetString("Sett_Q_FlickerCal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Flik_Avg0() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Flik_Avg0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Flik_Kak0() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Flik_Kak0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Flik_Odk0() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Flik_Odk0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Flik_Odk1() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Flik_Odk1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Flik_Var1() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Flik_Var1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Flik_Var2() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Flik_Var2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Frek_Avg() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Frek_Avg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Frek_Kak1() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Frek_Kak1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Frek_Odk1() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Frek_Odk1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Frek_Var1() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Frek_Var1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Frek_Var2() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Frek_Var2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Frequency() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Frequency", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Avg() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Avg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Odk11() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Odk11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Odk13() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Odk13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Odk15() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Odk15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Odk17() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Odk17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Odk19() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Odk19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Odk2() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Odk2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Odk21() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Odk21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Odk23() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Odk23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Odk25() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Odk25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Odk3() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Odk3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Odk4() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Odk4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Odk5() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Odk5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Odk6() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Odk6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Odk7() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Odk7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Odk9() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Odk9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Var1() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Var1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Har_Var2() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Har_Var2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Hys() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Hys", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Inr_Lim() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Inr_Lim", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Inrush() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Inrush", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Frq1() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Frq1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Frq10() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Frq10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Frq2() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Frq2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Frq3() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Frq3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Frq4() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Frq4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Frq5() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Frq5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Frq6() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Frq6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Frq7() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Frq7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Frq8() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Frq8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Frq9() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Frq9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Odk1() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Odk1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Odk10() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Odk10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Odk2() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Odk2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Odk3() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Odk3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Odk4() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Odk4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Odk5() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Odk5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Odk6() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Odk6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Odk7() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Odk7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Odk8() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Odk8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_IntH_Odk9() As String
        Get
            Return ResourceManager.GetString("Sett_Q_IntH_Odk9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Period() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Period", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_RefEvent() As String
        Get
            Return ResourceManager.GetString("Sett_Q_RefEvent", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_SigV_Freq() As String
        Get
            Return ResourceManager.GetString("Sett_Q_SigV_Freq", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_SiV_Var() As String
        Get
            Return ResourceManager.GetString("Sett_Q_SiV_Var", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Standard() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Standard", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_System() As String
        Get
            Return ResourceManager.GetString("Sett_Q_System", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_TimeWin() As String
        Get
            Return ResourceManager.GetString("Sett_Q_TimeWin", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Tran_Dt() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Tran_Dt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Tran_Hys() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Tran_Hys", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Tran_Kak1() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Tran_Kak1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Tran_MinT() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Tran_MinT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Tran_Var() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Tran_Var", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Volt_Odk3() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Volt_Odk3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Volt_Var1() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Volt_Var1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Volt_Var2() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Volt_Var2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Volt_Var3() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Volt_Var3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_Q_Voltage() As String
        Get
            Return ResourceManager.GetString("Sett_Q_Voltage", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_Alarm() As String
        Get
            Return ResourceManager.GetString("Sett_R_Alarm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_Alarm_Stat() As String
        Get
            Return ResourceManager.GetString("Sett_R_Alarm_Stat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_Alarm1() As String
        Get
            Return ResourceManager.GetString("Sett_R_Alarm1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_Alarm2() As String
        Get
            Return ResourceManager.GetString("Sett_R_Alarm2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_Alarm3() As String
        Get
            Return ResourceManager.GetString("Sett_R_Alarm3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_Alarm4() As String
        Get
            Return ResourceManager.GetString("Sett_R_Alarm4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_AllCnt() As String
        Get
            Return ResourceManager.GetString("Sett_R_AllCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_Cbc() As String
        Get
            Return ResourceManager.GetString("Sett_R_Cbc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_CbCnt() As String
        Get
            Return ResourceManager.GetString("Sett_R_CbCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_Cbo() As String
        Get
            Return ResourceManager.GetString("Sett_R_Cbo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_CfrLed() As String
        Get
            Return ResourceManager.GetString("Sett_R_CfrLed", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_CfrRel() As String
        Get
            Return ResourceManager.GetString("Sett_R_CfrRel", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_Clr49() As String
        Get
            Return ResourceManager.GetString("Sett_R_Clr49", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_Clr66() As String
        Get
            Return ResourceManager.GetString("Sett_R_Clr66", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_ClrEve() As String
        Get
            Return ResourceManager.GetString("Sett_R_ClrEve", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_ClrRec() As String
        Get
            Return ResourceManager.GetString("Sett_R_ClrRec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_ConfAla() As String
        Get
            Return ResourceManager.GetString("Sett_R_ConfAla", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_E() As String
        Get
            Return ResourceManager.GetString("Sett_R_E", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_E1() As String
        Get
            Return ResourceManager.GetString("Sett_R_E1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_E2() As String
        Get
            Return ResourceManager.GetString("Sett_R_E2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_E3() As String
        Get
            Return ResourceManager.GetString("Sett_R_E3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_E4() As String
        Get
            Return ResourceManager.GetString("Sett_R_E4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_E5() As String
        Get
            Return ResourceManager.GetString("Sett_R_E5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_E6() As String
        Get
            Return ResourceManager.GetString("Sett_R_E6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_E7() As String
        Get
            Return ResourceManager.GetString("Sett_R_E7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Sett_R_E8() As String
        Get
            Return ResourceManager.GetString("Sett_R_E8", resourceCulture)
        End Get
    End Property
End Class
