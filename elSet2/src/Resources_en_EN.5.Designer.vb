Partial Friend Class Resources_en_EN

    '''<summary>
    '''  Looks up a localized string similar to Output 1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Output1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Output1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Output 2.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Output2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Output2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Output 3.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Output3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Output3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Output 4.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Output4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Output4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Output value.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_OutVal() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OutVal", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Output Value 1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_OV1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OV1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Output Value 2.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_OV2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_OV2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to P.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_P() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_P", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to P2P measurement.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_P2Pmeas() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_P2Pmeas", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Parameter.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Param() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Param", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to PF.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_PF() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_PF", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Pickup.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pickup() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pickup", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Pmeas.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pmeas() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pmeas", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Active group.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_ActGrp() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_ActGrp", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Active.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Active() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Active", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Alarm.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Alarm() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Alarm", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Async Blk.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_AsyB() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_AsyB", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Block.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Blck() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Blck", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Picked-up (A).
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_CntA() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_CntA", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Picked-up (V).
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_CntV() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_CntV", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to DO or DT.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_d2f() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_d2f", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to df.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_df() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_df", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to dfbar.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_dfb() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_dfb", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Dr.T.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_DrT() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_DrT", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Ext Cnt.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_ExCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_ExCnt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Hot sta.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_HotS() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_HotS", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Int Cnt.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_InCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_InCnt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Inh Blk.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_InhBl() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_InhBl", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Inhibit.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Inhib() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Inhib", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Loc.T.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_LocT() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_LocT", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to LS Cnt.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_LScnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_LScnt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to NegDer.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_NegDer() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_NegDer", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Over.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Over() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Over", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Ovr Cnt.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_OvrCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_OvrCnt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Pickedup 1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PckCnt1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PckCnt1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Pickedup 12.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PckCnt12() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PckCnt12", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Pickedup 2.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PckCnt2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PckCnt2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Pickedup 23.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PckCnt23() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PckCnt23", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Pickedup 3.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PckCnt3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PckCnt3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Pickedup 31.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PckCnt31() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PckCnt31", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Pickedup.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Pick() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Pick", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Pickup Blk.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PickBl() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PickBl", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to PickupCnt.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PickCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PickCnt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to PickupL1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PickL1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PickL1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to PickupL2.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PickL2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PickL2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to PickupL3.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PickL3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PickL3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to PosDer.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_PosDer() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_PosDer", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Rtd.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Rtd() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Rtd", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Rtd Cnt.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_RtdCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_RtdCnt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Run.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Run() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Run", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Hour.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_RunH() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_RunH", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Minute.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_RunM() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_RunM", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Second.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_RunS() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_RunS", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Starter cnt.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_StaCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_StaCnt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to StartE.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_StaE() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_StaE", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to StartL.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_StaL() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_StaL", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Stalled.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Stall() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Stall", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Start.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Start() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Start", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to StartI.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_StI() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_StI", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to StartIC.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_StIC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_StIC", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Start IH.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_StIH() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_StIH", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Stall cnt.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_StlCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_StlCnt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to StRe.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_StRe() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_StRe", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to T1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_T1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_T1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to T2.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_T2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_T2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to T3.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_T3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_T3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Tal.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Tal() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Tal", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Temp.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Temp() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Temp", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Thi.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Thi() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Thi", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Trip.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_Trip() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_Trip", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Trip Al.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_TripAl() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_TripAl", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to TripCnt.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_TripCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_TripCnt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to TripL1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_TripL1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_TripL1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to TripL2.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_TripL2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_TripL2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to TripL3.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_TripL3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_TripL3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Trip Blk.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_TrpBl() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_TrpBl", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Trip.T.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_TrT() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_TrT", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to VAB.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Pr_VAB() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Pr_VAB", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Pre-period.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_PrePeriod() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_PrePeriod", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Probe 1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Probe1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Probe1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Probe 2.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Probe2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Probe2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Probe 3.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Probe3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Probe3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Probe 4.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Probe4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Probe4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Probe 5.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Probe5() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Probe5", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Probe 6.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Probe6() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Probe6", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Probe 7.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Probe7() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Probe7", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Probe 8.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Probe8() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Probe8", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to ARC.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_ARC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_ARC", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to BUC.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_BUC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_BUC", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to CB.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_CB() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_CB", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to EXT.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_EXT() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_EXT", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to LR.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_LR() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_LR", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to MC.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_MC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_MC", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to MTO.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_MTO() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_MTO", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to NSOC.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_NSOC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_NSOC", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to NVD.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_NVD() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_NVD", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to OC.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_OC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_OC", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to OCE.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_OCE() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_OCE", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to OF.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_OF() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_OF", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to OV.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_OV() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_OV", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to PSUV.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_PSUV() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_PSUV", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to REF.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_REF() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_REF", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to ROCOF.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_ROCOF() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_ROCOF", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to ROV.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_ROV() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_ROV", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to RUV.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_RUV() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_RUV", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to SPH.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_SPH() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_SPH", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to TCS.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_TCS() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_TCS", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to TM.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_TM() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_TM", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to TO.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_TO() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_TO", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to TSW.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_TSW() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_TSW", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to UC.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_UC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_UC", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to UF.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_UF() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_UF", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to UV.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Prot_UV() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Prot_UV", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Protection.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Protection() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Protection", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to PS.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_PS() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_PS", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to PSA.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_PSA() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_PSA", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to PSUV1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_PSUV1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_PSUV1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to PSUV2.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_PSUV2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_PSUV2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Q.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Dips.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Dips() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Dips", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to F1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_f1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_f1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to F2.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_f2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_f2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Freq.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_freQ() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_freQ", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Har.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Har() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Har", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Isig.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Isig() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Isig", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Long.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Long() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Long", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to OverVolt.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Overvolt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Overvolt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Plt.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Plt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Plt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Pst.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Pst() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Pst", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to RVC.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_RVC() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_RVC", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Short.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Short() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Short", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to THD.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_THD() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_THD", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Usig.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Usig() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Usig", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Volt1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Volt1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Volt1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Volt2.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Volt2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Volt2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Volt3.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Q_Volt3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Q_Volt3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to REF1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_REF1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_REF1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to REF2.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_REF2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_REF2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Remark.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Remark() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Remark", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Report.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Report() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Report", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to ReqQ.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_ReqQ() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_ReqQ", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Reset.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Reset() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Reset", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Reset time.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_ResetTime() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_ResetTime", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to ROCOF1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_ROCOF1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_ROCOF1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to RUV1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_RUV1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_RUV1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to S.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_S() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_S", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to SPH1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_SPH1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_SPH1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Standard.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Standard() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Standard", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Start date.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_StartDate() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_StartDate", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to State.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_State() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_State", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Statistics.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Statistics() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Statistics", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Status.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Status() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Status", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Supervision.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Supervision() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Supervision", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Tarif 1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Tarif1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Tarif1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Tarif 2.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Tarif2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Tarif2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Tarif 3.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Tarif3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Tarif3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Tarif 4.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Tarif4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Tarif4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to TCS1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_TCS1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TCS1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Temp..
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Temp() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Temp", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Temp.. dev.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_TempDev() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TempDev", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Temp.. sens 1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_TempSen1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TempSen1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Temp.. sens 2.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_TempSen2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TempSen2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Temp.. sens 3.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_TempSen3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TempSen3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Temp.. sens 4.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_TempSen4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TempSen4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to THD.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_THD() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_THD", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to THD Bands.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_THD_Bands() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_THD_Bands", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Time.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Time() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Time", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to TM.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_TM1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TM1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to TO.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_TO1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TO1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Today.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Today() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Today", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Total.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Total() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Total", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Trip.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_Trip() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_Trip", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Trip active.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_TripActive() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TripActive", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Trip counter.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_TripCnt() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TripCnt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to TSW1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_TSW1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TSW1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to TSW2.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_TSW2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_TSW2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to U Amp.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_U_Amp() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_U_Amp", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to U RMS.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_U_RMS() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_U_RMS", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to U THD.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_U_THD() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_U_THD", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to UC1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_UC1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_UC1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to UF1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_UF1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_UF1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to UF2.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_UF2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_UF2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to UF3.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_UF3() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_UF3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to UF4.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_UF4() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_UF4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to UV1.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_UV1() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_UV1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to UV2.
    '''</summary>
    Friend Shared ReadOnly Property Res60_MeasRes_UV2() As String
        Get
            Return ResourceManager.GetString("Res60_MeasRes_UV2", resourceCulture)
        End Get
    End Property


End Class
