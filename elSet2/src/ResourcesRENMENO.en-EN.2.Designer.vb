Option Strict On
Option Explicit On

'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
Partial Friend Class ResourcesRENMENO_en_EN

    Friend Shared ReadOnly Property Meas_PL_81() As String
        Get
            Return ResourceManager.GetString("Meas_PL_81", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_82() As String
        Get
            Return ResourceManager.GetString("Meas_PL_82", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_83() As String
        Get
            Return ResourceManager.GetString("Meas_PL_83", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_84() As String
        Get
            Return ResourceManager.GetString("Meas_PL_84", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_85() As String
        Get
            Return ResourceManager.GetString("Meas_PL_85", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_86() As String
        Get
            Return ResourceManager.GetString("Meas_PL_86", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_87() As String
        Get
            Return ResourceManager.GetString("Meas_PL_87", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_88() As String
        Get
            Return ResourceManager.GetString("Meas_PL_88", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_89() As String
        Get
            Return ResourceManager.GetString("Meas_PL_89", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_9() As String
        Get
            Return ResourceManager.GetString("Meas_PL_9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_90() As String
        Get
            Return ResourceManager.GetString("Meas_PL_90", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_91() As String
        Get
            Return ResourceManager.GetString("Meas_PL_91", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_92() As String
        Get
            Return ResourceManager.GetString("Meas_PL_92", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_93() As String
        Get
            Return ResourceManager.GetString("Meas_PL_93", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_94() As String
        Get
            Return ResourceManager.GetString("Meas_PL_94", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_95() As String
        Get
            Return ResourceManager.GetString("Meas_PL_95", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_96() As String
        Get
            Return ResourceManager.GetString("Meas_PL_96", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_Cnt() As String
        Get
            Return ResourceManager.GetString("Meas_PL_Cnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_Int() As String
        Get
            Return ResourceManager.GetString("Meas_PL_Int", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PL_Time() As String
        Get
            Return ResourceManager.GetString("Meas_PL_Time", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Plt_1() As String
        Get
            Return ResourceManager.GetString("Meas_Plt_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Plt_2() As String
        Get
            Return ResourceManager.GetString("Meas_Plt_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Plt_3() As String
        Get
            Return ResourceManager.GetString("Meas_Plt_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_Imb1() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_Imb1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_Imb2() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_Imb2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_OC1() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_OC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_OC2() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_OC2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_OCd1() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_OCd1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_OCd2() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_OCd2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_OCE1() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_OCE1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_OCE2() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_OCE2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_OF1() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_OF1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_OF2() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_OF2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_OR1() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_OR1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_OR2() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_OR2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_OV1() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_OV1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_OV2() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_OV2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_PhS() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_PhS", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_Roc() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_Roc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_UF1() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_UF1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_UF2() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_UF2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_Uo() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_Uo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_UR1() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_UR1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_UR2() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_UR2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_UV1() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_UV1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_PrA_UV2() As String
        Get
            Return ResourceManager.GetString("Meas_PrA_UV2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Press() As String
        Get
            Return ResourceManager.GetString("Meas_Press", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob1_Alarm() As String
        Get
            Return ResourceManager.GetString("Meas_Prob1_Alarm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob1_AlCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob1_AlCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob1_Blck() As String
        Get
            Return ResourceManager.GetString("Meas_Prob1_Blck", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob1_RTCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob1_RTCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob1_RTD() As String
        Get
            Return ResourceManager.GetString("Meas_Prob1_RTD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob1_Temp() As String
        Get
            Return ResourceManager.GetString("Meas_Prob1_Temp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob1_TrCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob1_TrCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob1_Trip() As String
        Get
            Return ResourceManager.GetString("Meas_Prob1_Trip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob2_Alarm() As String
        Get
            Return ResourceManager.GetString("Meas_Prob2_Alarm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob2_AlCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob2_AlCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob2_Blck() As String
        Get
            Return ResourceManager.GetString("Meas_Prob2_Blck", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob2_RTCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob2_RTCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob2_RTD() As String
        Get
            Return ResourceManager.GetString("Meas_Prob2_RTD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob2_Temp() As String
        Get
            Return ResourceManager.GetString("Meas_Prob2_Temp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob2_TrCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob2_TrCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob2_Trip() As String
        Get
            Return ResourceManager.GetString("Meas_Prob2_Trip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob3_Alarm() As String
        Get
            Return ResourceManager.GetString("Meas_Prob3_Alarm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob3_AlCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob3_AlCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob3_Blck() As String
        Get
            Return ResourceManager.GetString("Meas_Prob3_Blck", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob3_RTCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob3_RTCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob3_RTD() As String
        Get
            Return ResourceManager.GetString("Meas_Prob3_RTD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob3_Temp() As String
        Get
            Return ResourceManager.GetString("Meas_Prob3_Temp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob3_TrCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob3_TrCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob3_Trip() As String
        Get
            Return ResourceManager.GetString("Meas_Prob3_Trip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob4_Alarm() As String
        Get
            Return ResourceManager.GetString("Meas_Prob4_Alarm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob4_AlCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob4_AlCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob4_Blck() As String
        Get
            Return ResourceManager.GetString("Meas_Prob4_Blck", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob4_RTCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob4_RTCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob4_RTD() As String
        Get
            Return ResourceManager.GetString("Meas_Prob4_RTD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob4_Temp() As String
        Get
            Return ResourceManager.GetString("Meas_Prob4_Temp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob4_TrCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob4_TrCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob4_Trip() As String
        Get
            Return ResourceManager.GetString("Meas_Prob4_Trip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob5_Alarm() As String
        Get
            Return ResourceManager.GetString("Meas_Prob5_Alarm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob5_AlCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob5_AlCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob5_Blck() As String
        Get
            Return ResourceManager.GetString("Meas_Prob5_Blck", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob5_RTCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob5_RTCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob5_RTD() As String
        Get
            Return ResourceManager.GetString("Meas_Prob5_RTD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob5_Temp() As String
        Get
            Return ResourceManager.GetString("Meas_Prob5_Temp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob5_TrCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob5_TrCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob5_Trip() As String
        Get
            Return ResourceManager.GetString("Meas_Prob5_Trip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob6_Alarm() As String
        Get
            Return ResourceManager.GetString("Meas_Prob6_Alarm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob6_AlCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob6_AlCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob6_Blck() As String
        Get
            Return ResourceManager.GetString("Meas_Prob6_Blck", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob6_RTCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob6_RTCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob6_RTD() As String
        Get
            Return ResourceManager.GetString("Meas_Prob6_RTD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob6_Temp() As String
        Get
            Return ResourceManager.GetString("Meas_Prob6_Temp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob6_TrCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob6_TrCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob6_Trip() As String
        Get
            Return ResourceManager.GetString("Meas_Prob6_Trip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob7_Alarm() As String
        Get
            Return ResourceManager.GetString("Meas_Prob7_Alarm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob7_AlCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob7_AlCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob7_Blck() As String
        Get
            Return ResourceManager.GetString("Meas_Prob7_Blck", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob7_RTCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob7_RTCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob7_RTD() As String
        Get
            Return ResourceManager.GetString("Meas_Prob7_RTD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob7_Temp() As String
        Get
            Return ResourceManager.GetString("Meas_Prob7_Temp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob7_TrCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob7_TrCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob7_Trip() As String
        Get
            Return ResourceManager.GetString("Meas_Prob7_Trip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob8_Alarm() As String
        Get
            Return ResourceManager.GetString("Meas_Prob8_Alarm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob8_AlCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob8_AlCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob8_Blck() As String
        Get
            Return ResourceManager.GetString("Meas_Prob8_Blck", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob8_RTCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob8_RTCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob8_RTD() As String
        Get
            Return ResourceManager.GetString("Meas_Prob8_RTD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob8_Temp() As String
        Get
            Return ResourceManager.GetString("Meas_Prob8_Temp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob8_TrCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Prob8_TrCnt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Prob8_Trip() As String
        Get
            Return ResourceManager.GetString("Meas_Prob8_Trip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Pst_1() As String
        Get
            Return ResourceManager.GetString("Meas_Pst_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Pst_2() As String
        Get
            Return ResourceManager.GetString("Meas_Pst_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Pst_3() As String
        Get
            Return ResourceManager.GetString("Meas_Pst_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q() As String
        Get
            Return ResourceManager.GetString("Meas_Q", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q_1() As String
        Get
            Return ResourceManager.GetString("Meas_Q_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q_2() As String
        Get
            Return ResourceManager.GetString("Meas_Q_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q_3() As String
        Get
            Return ResourceManager.GetString("Meas_Q_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q_Quality() As String
        Get
            Return ResourceManager.GetString("Meas_Q_Quality", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q_Tot() As String
        Get
            Return ResourceManager.GetString("Meas_Q_Tot", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Compl() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Compl", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Dip0() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Dip0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Dip1() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Dip1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Dip2() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Dip2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Dip3() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Dip3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_EndDate() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_EndDate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_f1() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_f1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_f2() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_f2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Har1() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Har1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Har2() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Har2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Har3() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Har3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_iHar1() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_iHar1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_iHar2() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_iHar2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_iHar3() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_iHar3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Lng0() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Lng0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Lng1() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Lng1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Lng2() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Lng2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Lng3() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Lng3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Plt1() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Plt1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Plt2() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Plt2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Plt3() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Plt3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Pst1() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Pst1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Pst2() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Pst2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Pst3() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Pst3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_RVC0() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_RVC0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_RVC1() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_RVC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_RVC2() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_RVC2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_RVC3() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_RVC3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Sho0() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Sho0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Sho1() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Sho1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Sho2() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Sho2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Sho3() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Sho3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_SigU1() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_SigU1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_SigU2() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_SigU2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_SigU3() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_SigU3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_StartDate() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_StartDate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Stat() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Stat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Swal0() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Swal0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Swal1() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Swal1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Swal2() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Swal2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_Swal3() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_Swal3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_THD1() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_THD1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_THD2() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_THD2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_THD3() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_THD3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_U_Unb() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_U_Unb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_U_Uno() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_U_Uno", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_U11() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_U11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_U12() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_U12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_U13() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_U13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_U21() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_U21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_U22() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_U22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q1_U23() As String
        Get
            Return ResourceManager.GetString("Meas_Q1_U23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Compl() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Compl", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Dip0() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Dip0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Dip1() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Dip1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Dip2() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Dip2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Dip3() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Dip3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_EndDate() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_EndDate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_f1() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_f1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_f2() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_f2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Har1() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Har1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Har2() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Har2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Har3() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Har3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_iHar1() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_iHar1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_iHar2() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_iHar2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_iHar3() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_iHar3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Inter_1() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Inter_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Inter_10() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Inter_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Inter_2() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Inter_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Inter_3() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Inter_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Inter_4() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Inter_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Inter_5() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Inter_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Inter_6() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Inter_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Inter_7() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Inter_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Inter_8() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Inter_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Inter_9() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Inter_9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Lng0() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Lng0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Lng1() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Lng1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Lng2() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Lng2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Lng3() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Lng3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Plt1() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Plt1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Plt2() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Plt2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Plt3() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Plt3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Pst1() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Pst1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Pst2() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Pst2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_Pst3() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_Pst3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_RVC0() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_RVC0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_RVC1() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_RVC1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_RVC2() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_RVC2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Meas_Q2_RVC3() As String
        Get
            Return ResourceManager.GetString("Meas_Q2_RVC3", resourceCulture)
        End Get
    End Property
End Class
