Option Strict On
Option Explicit On

Friend Partial Class Resources_deu_DE

    Friend Shared ReadOnly Property Res90_129_PhyInpU2() As String
        Get
            Return ResourceManager.GetString("Res90_129_PhyInpU2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_129_PhyInpU3() As String
        Get
            Return ResourceManager.GetString("Res90_129_PhyInpU3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_129_PhyInpU4() As String
        Get
            Return ResourceManager.GetString("Res90_129_PhyInpU4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_129_RevInp1() As String
        Get
            Return ResourceManager.GetString("Res90_129_RevInp1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_129_RevInp2() As String
        Get
            Return ResourceManager.GetString("Res90_129_RevInp2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_129_RevInp3() As String
        Get
            Return ResourceManager.GetString("Res90_129_RevInp3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_129_RevInp4() As String
        Get
            Return ResourceManager.GetString("Res90_129_RevInp4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_130_Conn_1b() As String
        Get
            Return ResourceManager.GetString("Res90_130_Conn_1b", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_130_Conn_3b() As String
        Get
            Return ResourceManager.GetString("Res90_130_Conn_3b", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_130_Conn_3u() As String
        Get
            Return ResourceManager.GetString("Res90_130_Conn_3u", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_130_Conn_4b() As String
        Get
            Return ResourceManager.GetString("Res90_130_Conn_4b", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_130_Conn_4u() As String
        Get
            Return ResourceManager.GetString("Res90_130_Conn_4u", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_130_Conn_No() As String
        Get
            Return ResourceManager.GetString("Res90_130_Conn_No", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_131_Con_FPC_01() As String
        Get
            Return ResourceManager.GetString("Res90_131_Con_FPC_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_131_Con_FPC_02() As String
        Get
            Return ResourceManager.GetString("Res90_131_Con_FPC_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_131_Con_FPC_03() As String
        Get
            Return ResourceManager.GetString("Res90_131_Con_FPC_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_131_Con_FPC_04() As String
        Get
            Return ResourceManager.GetString("Res90_131_Con_FPC_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_131_Con_FPC_05() As String
        Get
            Return ResourceManager.GetString("Res90_131_Con_FPC_05", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_131_Con_FPC_06() As String
        Get
            Return ResourceManager.GetString("Res90_131_Con_FPC_06", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_131_Con_FPC_07() As String
        Get
            Return ResourceManager.GetString("Res90_131_Con_FPC_07", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_131_Con_FPC_08() As String
        Get
            Return ResourceManager.GetString("Res90_131_Con_FPC_08", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_131_Con_FPC_09() As String
        Get
            Return ResourceManager.GetString("Res90_131_Con_FPC_09", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_131_Con_FPC_10() As String
        Get
            Return ResourceManager.GetString("Res90_131_Con_FPC_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_132_Prt_MQTT() As String
        Get
            Return ResourceManager.GetString("Res90_132_Prt_MQTT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_132_Prt_TCP() As String
        Get
            Return ResourceManager.GetString("Res90_132_Prt_TCP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_133_Push_Log() As String
        Get
            Return ResourceManager.GetString("Res90_133_Push_Log", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_133_Push_Long() As String
        Get
            Return ResourceManager.GetString("Res90_133_Push_Long", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_133_Push_Short() As String
        Get
            Return ResourceManager.GetString("Res90_133_Push_Short", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_133_Push_Smart() As String
        Get
            Return ResourceManager.GetString("Res90_133_Push_Smart", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_134_PushLnk_0() As String
        Get
            Return ResourceManager.GetString("Res90_134_PushLnk_0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_134_PushLnk_00() As String
        Get
            Return ResourceManager.GetString("Res90_134_PushLnk_00", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_134_PushLnk_1() As String
        Get
            Return ResourceManager.GetString("Res90_134_PushLnk_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_134_PushLnk_10() As String
        Get
            Return ResourceManager.GetString("Res90_134_PushLnk_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_134_PushLnk_10S() As String
        Get
            Return ResourceManager.GetString("Res90_134_PushLnk_10S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_134_PushLnk_2() As String
        Get
            Return ResourceManager.GetString("Res90_134_PushLnk_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_134_PushLnk_9() As String
        Get
            Return ResourceManager.GetString("Res90_134_PushLnk_9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_134_PushLnk_9S() As String
        Get
            Return ResourceManager.GetString("Res90_134_PushLnk_9S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_135_CntDiv_1() As String
        Get
            Return ResourceManager.GetString("Res90_135_CntDiv_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_135_CntDiv_2() As String
        Get
            Return ResourceManager.GetString("Res90_135_CntDiv_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_135_CntDiv_3() As String
        Get
            Return ResourceManager.GetString("Res90_135_CntDiv_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_135_CntDiv_4() As String
        Get
            Return ResourceManager.GetString("Res90_135_CntDiv_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_135_CntDiv_5() As String
        Get
            Return ResourceManager.GetString("Res90_135_CntDiv_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_136_CntLed_0() As String
        Get
            Return ResourceManager.GetString("Res90_136_CntLed_0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_136_CntLed_1() As String
        Get
            Return ResourceManager.GetString("Res90_136_CntLed_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_136_CntLed_2() As String
        Get
            Return ResourceManager.GetString("Res90_136_CntLed_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_136_CntLed_3() As String
        Get
            Return ResourceManager.GetString("Res90_136_CntLed_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_136_CntLed_4() As String
        Get
            Return ResourceManager.GetString("Res90_136_CntLed_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_139_Normal() As String
        Get
            Return ResourceManager.GetString("Res90_139_Normal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_139_Reverse() As String
        Get
            Return ResourceManager.GetString("Res90_139_Reverse", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_140_AlRes_Fast() As String
        Get
            Return ResourceManager.GetString("Res90_140_AlRes_Fast", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_140_AlRes_Nor() As String
        Get
            Return ResourceManager.GetString("Res90_140_AlRes_Nor", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_141_Dig_Ala() As String
        Get
            Return ResourceManager.GetString("Res90_141_Dig_Ala", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_141_Dig_Cnt1() As String
        Get
            Return ResourceManager.GetString("Res90_141_Dig_Cnt1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_141_Dig_Cnt2() As String
        Get
            Return ResourceManager.GetString("Res90_141_Dig_Cnt2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_141_Dig_Cnt3() As String
        Get
            Return ResourceManager.GetString("Res90_141_Dig_Cnt3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_141_Dig_Cnt4() As String
        Get
            Return ResourceManager.GetString("Res90_141_Dig_Cnt4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_141_Dig_Pul() As String
        Get
            Return ResourceManager.GetString("Res90_141_Dig_Pul", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_141_Dig_TaCl() As String
        Get
            Return ResourceManager.GetString("Res90_141_Dig_TaCl", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_145_Mem_Act() As String
        Get
            Return ResourceManager.GetString("Res90_145_Mem_Act", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_145_Mem_Stp() As String
        Get
            Return ResourceManager.GetString("Res90_145_Mem_Stp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_147_Extend_104() As String
        Get
            Return ResourceManager.GetString("Res90_147_Extend_104", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_147_Extend_No() As String
        Get
            Return ResourceManager.GetString("Res90_147_Extend_No", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_148_AnInType_mA() As String
        Get
            Return ResourceManager.GetString("Res90_148_AnInType_mA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_148_AnInType_No() As String
        Get
            Return ResourceManager.GetString("Res90_148_AnInType_No", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_148_AnInType_R() As String
        Get
            Return ResourceManager.GetString("Res90_148_AnInType_R", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_148_AnInType_V() As String
        Get
            Return ResourceManager.GetString("Res90_148_AnInType_V", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_149_DigV_110() As String
        Get
            Return ResourceManager.GetString("Res90_149_DigV_110", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_149_DigV_150() As String
        Get
            Return ResourceManager.GetString("Res90_149_DigV_150", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_149_DigV_230() As String
        Get
            Return ResourceManager.GetString("Res90_149_DigV_230", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_149_DigV_48() As String
        Get
            Return ResourceManager.GetString("Res90_149_DigV_48", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_150_MaxDem_Fix() As String
        Get
            Return ResourceManager.GetString("Res90_150_MaxDem_Fix", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_150_MaxDem_Sld() As String
        Get
            Return ResourceManager.GetString("Res90_150_MaxDem_Sld", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_150_MaxDem_Th() As String
        Get
            Return ResourceManager.GetString("Res90_150_MaxDem_Th", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_151_ComBaud_1() As String
        Get
            Return ResourceManager.GetString("Res90_151_ComBaud_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_151_ComBaud_2() As String
        Get
            Return ResourceManager.GetString("Res90_151_ComBaud_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_151_ComBaud_3() As String
        Get
            Return ResourceManager.GetString("Res90_151_ComBaud_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_151_ComBaud_4() As String
        Get
            Return ResourceManager.GetString("Res90_151_ComBaud_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_151_ComBaud_5() As String
        Get
            Return ResourceManager.GetString("Res90_151_ComBaud_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_151_ComBaud_6() As String
        Get
            Return ResourceManager.GetString("Res90_151_ComBaud_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_151_ComBaud_7() As String
        Get
            Return ResourceManager.GetString("Res90_151_ComBaud_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_151_ComBaud_8() As String
        Get
            Return ResourceManager.GetString("Res90_151_ComBaud_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_152_ComStopB_1() As String
        Get
            Return ResourceManager.GetString("Res90_152_ComStopB_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_152_ComStopB_2() As String
        Get
            Return ResourceManager.GetString("Res90_152_ComStopB_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_153_ComParity_1() As String
        Get
            Return ResourceManager.GetString("Res90_153_ComParity_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_153_ComParity_2() As String
        Get
            Return ResourceManager.GetString("Res90_153_ComParity_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_153_ComParity_3() As String
        Get
            Return ResourceManager.GetString("Res90_153_ComParity_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_154_ComDataB_1() As String
        Get
            Return ResourceManager.GetString("Res90_154_ComDataB_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_154_ComDataB_2() As String
        Get
            Return ResourceManager.GetString("Res90_154_ComDataB_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_154_ComDataB_3() As String
        Get
            Return ResourceManager.GetString("Res90_154_ComDataB_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_155_CAN_Baud_1() As String
        Get
            Return ResourceManager.GetString("Res90_155_CAN_Baud_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_155_CAN_Baud_2() As String
        Get
            Return ResourceManager.GetString("Res90_155_CAN_Baud_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_155_CAN_Baud_3() As String
        Get
            Return ResourceManager.GetString("Res90_155_CAN_Baud_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_155_CAN_Baud_4() As String
        Get
            Return ResourceManager.GetString("Res90_155_CAN_Baud_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_155_CAN_Baud_5() As String
        Get
            Return ResourceManager.GetString("Res90_155_CAN_Baud_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_155_CAN_Baud_6() As String
        Get
            Return ResourceManager.GetString("Res90_155_CAN_Baud_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_155_CAN_Baud_7() As String
        Get
            Return ResourceManager.GetString("Res90_155_CAN_Baud_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_155_CAN_Baud_8() As String
        Get
            Return ResourceManager.GetString("Res90_155_CAN_Baud_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_156_MBaud_1() As String
        Get
            Return ResourceManager.GetString("Res90_156_MBaud_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_156_MBaud_2() As String
        Get
            Return ResourceManager.GetString("Res90_156_MBaud_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_156_MBaud_3() As String
        Get
            Return ResourceManager.GetString("Res90_156_MBaud_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_156_MBaud_4() As String
        Get
            Return ResourceManager.GetString("Res90_156_MBaud_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_156_MBaud_5() As String
        Get
            Return ResourceManager.GetString("Res90_156_MBaud_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_156_MBaud_6() As String
        Get
            Return ResourceManager.GetString("Res90_156_MBaud_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_159_I() As String
        Get
            Return ResourceManager.GetString("Res90_159_I", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_159_U() As String
        Get
            Return ResourceManager.GetString("Res90_159_U", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_159_UI() As String
        Get
            Return ResourceManager.GetString("Res90_159_UI", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_160_Tariff_T1() As String
        Get
            Return ResourceManager.GetString("Res90_160_Tariff_T1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_160_Tariff_T2() As String
        Get
            Return ResourceManager.GetString("Res90_160_Tariff_T2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_160_Tariff_T3() As String
        Get
            Return ResourceManager.GetString("Res90_160_Tariff_T3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_160_Tariff_T4() As String
        Get
            Return ResourceManager.GetString("Res90_160_Tariff_T4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_160_Tariff_TC() As String
        Get
            Return ResourceManager.GetString("Res90_160_Tariff_TC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_160_Tariff_TI() As String
        Get
            Return ResourceManager.GetString("Res90_160_Tariff_TI", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_161_Tariff_T1() As String
        Get
            Return ResourceManager.GetString("Res90_161_Tariff_T1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_161_Tariff_T2() As String
        Get
            Return ResourceManager.GetString("Res90_161_Tariff_T2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_161_Tariff_T3() As String
        Get
            Return ResourceManager.GetString("Res90_161_Tariff_T3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_161_Tariff_T4() As String
        Get
            Return ResourceManager.GetString("Res90_161_Tariff_T4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_162_PushPer_1() As String
        Get
            Return ResourceManager.GetString("Res90_162_PushPer_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_162_PushPer_1A() As String
        Get
            Return ResourceManager.GetString("Res90_162_PushPer_1A", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_162_PushPer_1B() As String
        Get
            Return ResourceManager.GetString("Res90_162_PushPer_1B", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_162_PushPer_2() As String
        Get
            Return ResourceManager.GetString("Res90_162_PushPer_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_162_PushPer_3() As String
        Get
            Return ResourceManager.GetString("Res90_162_PushPer_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_162_PushPer_4() As String
        Get
            Return ResourceManager.GetString("Res90_162_PushPer_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_162_PushPer_4A() As String
        Get
            Return ResourceManager.GetString("Res90_162_PushPer_4A", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_163_Val_Act() As String
        Get
            Return ResourceManager.GetString("Res90_163_Val_Act", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_163_Val_Avg() As String
        Get
            Return ResourceManager.GetString("Res90_163_Val_Avg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_163_Val_Max() As String
        Get
            Return ResourceManager.GetString("Res90_163_Val_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_163_Val_MaxMD() As String
        Get
            Return ResourceManager.GetString("Res90_163_Val_MaxMD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_163_Val_MaxPe() As String
        Get
            Return ResourceManager.GetString("Res90_163_Val_MaxPe", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_163_Val_Min() As String
        Get
            Return ResourceManager.GetString("Res90_163_Val_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_163_Val_MinMD() As String
        Get
            Return ResourceManager.GetString("Res90_163_Val_MinMD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_163_Val_MinPe() As String
        Get
            Return ResourceManager.GetString("Res90_163_Val_MinPe", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_164_Val_Act_S() As String
        Get
            Return ResourceManager.GetString("Res90_164_Val_Act_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_164_Val_Avg_S() As String
        Get
            Return ResourceManager.GetString("Res90_164_Val_Avg_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_164_Val_Max_S() As String
        Get
            Return ResourceManager.GetString("Res90_164_Val_Max_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_164_Val_MaxMD_S() As String
        Get
            Return ResourceManager.GetString("Res90_164_Val_MaxMD_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_164_Val_MaxPe_S() As String
        Get
            Return ResourceManager.GetString("Res90_164_Val_MaxPe_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_164_Val_Min_S() As String
        Get
            Return ResourceManager.GetString("Res90_164_Val_Min_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_164_Val_MinMD_S() As String
        Get
            Return ResourceManager.GetString("Res90_164_Val_MinMD_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_164_Val_MinPe_S() As String
        Get
            Return ResourceManager.GetString("Res90_164_Val_MinPe_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_166_AlarmGroup1() As String
        Get
            Return ResourceManager.GetString("Res90_166_AlarmGroup1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_166_AlarmGroup2() As String
        Get
            Return ResourceManager.GetString("Res90_166_AlarmGroup2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_166_AlarmGroup3() As String
        Get
            Return ResourceManager.GetString("Res90_166_AlarmGroup3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_166_AlarmGroup4() As String
        Get
            Return ResourceManager.GetString("Res90_166_AlarmGroup4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_166_SupOut1() As String
        Get
            Return ResourceManager.GetString("Res90_166_SupOut1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_166_SupOut2() As String
        Get
            Return ResourceManager.GetString("Res90_166_SupOut2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_166_SupOut3() As String
        Get
            Return ResourceManager.GetString("Res90_166_SupOut3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_166_SupOut4() As String
        Get
            Return ResourceManager.GetString("Res90_166_SupOut4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_167_AlGroup1_S() As String
        Get
            Return ResourceManager.GetString("Res90_167_AlGroup1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_167_AlGroup2_S() As String
        Get
            Return ResourceManager.GetString("Res90_167_AlGroup2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_167_AlGroup3_S() As String
        Get
            Return ResourceManager.GetString("Res90_167_AlGroup3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_167_AlGroup4_S() As String
        Get
            Return ResourceManager.GetString("Res90_167_AlGroup4_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_167_SupOut1_S() As String
        Get
            Return ResourceManager.GetString("Res90_167_SupOut1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_167_SupOut2_S() As String
        Get
            Return ResourceManager.GetString("Res90_167_SupOut2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_167_SupOut3_S() As String
        Get
            Return ResourceManager.GetString("Res90_167_SupOut3_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_167_SupOut4_S() As String
        Get
            Return ResourceManager.GetString("Res90_167_SupOut4_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_170_Qstand_0() As String
        Get
            Return ResourceManager.GetString("Res90_170_Qstand_0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_170_Qstand_1() As String
        Get
            Return ResourceManager.GetString("Res90_170_Qstand_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_171_Qsyst_1() As String
        Get
            Return ResourceManager.GetString("Res90_171_Qsyst_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_171_Qsyst_2() As String
        Get
            Return ResourceManager.GetString("Res90_171_Qsyst_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_171_Qsyst_3() As String
        Get
            Return ResourceManager.GetString("Res90_171_Qsyst_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_171_Qsyst_4() As String
        Get
            Return ResourceManager.GetString("Res90_171_Qsyst_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_172_Qfreq_50() As String
        Get
            Return ResourceManager.GetString("Res90_172_Qfreq_50", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_172_Qfreq_60() As String
        Get
            Return ResourceManager.GetString("Res90_172_Qfreq_60", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_173_Qstat_0() As String
        Get
            Return ResourceManager.GetString("Res90_173_Qstat_0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_173_Qstat_1() As String
        Get
            Return ResourceManager.GetString("Res90_173_Qstat_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_173_Qstat_2() As String
        Get
            Return ResourceManager.GetString("Res90_173_Qstat_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_174_Qfreq_50() As String
        Get
            Return ResourceManager.GetString("Res90_174_Qfreq_50", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_174_Qfreq_60() As String
        Get
            Return ResourceManager.GetString("Res90_174_Qfreq_60", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_175_Day_Fri() As String
        Get
            Return ResourceManager.GetString("Res90_175_Day_Fri", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_175_Day_HH1() As String
        Get
            Return ResourceManager.GetString("Res90_175_Day_HH1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_175_Day_HH2() As String
        Get
            Return ResourceManager.GetString("Res90_175_Day_HH2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_175_Day_Hol() As String
        Get
            Return ResourceManager.GetString("Res90_175_Day_Hol", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_175_Day_Mon() As String
        Get
            Return ResourceManager.GetString("Res90_175_Day_Mon", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_175_Day_Sat() As String
        Get
            Return ResourceManager.GetString("Res90_175_Day_Sat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_175_Day_Sun() As String
        Get
            Return ResourceManager.GetString("Res90_175_Day_Sun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_175_Day_Thu() As String
        Get
            Return ResourceManager.GetString("Res90_175_Day_Thu", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_175_Day_Tue() As String
        Get
            Return ResourceManager.GetString("Res90_175_Day_Tue", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_175_Day_Wed() As String
        Get
            Return ResourceManager.GetString("Res90_175_Day_Wed", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_176_Day_Fri_S() As String
        Get
            Return ResourceManager.GetString("Res90_176_Day_Fri_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_176_Day_HH1_S() As String
        Get
            Return ResourceManager.GetString("Res90_176_Day_HH1_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_176_Day_HH2_S() As String
        Get
            Return ResourceManager.GetString("Res90_176_Day_HH2_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_176_Day_Hol_S() As String
        Get
            Return ResourceManager.GetString("Res90_176_Day_Hol_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_176_Day_Mon_S() As String
        Get
            Return ResourceManager.GetString("Res90_176_Day_Mon_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_176_Day_Sat_S() As String
        Get
            Return ResourceManager.GetString("Res90_176_Day_Sat_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_176_Day_Sun_S() As String
        Get
            Return ResourceManager.GetString("Res90_176_Day_Sun_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_176_Day_Thu_S() As String
        Get
            Return ResourceManager.GetString("Res90_176_Day_Thu_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_176_Day_Tue_S() As String
        Get
            Return ResourceManager.GetString("Res90_176_Day_Tue_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_176_Day_Wed_S() As String
        Get
            Return ResourceManager.GetString("Res90_176_Day_Wed_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_177_FlickCal_120() As String
        Get
            Return ResourceManager.GetString("Res90_177_FlickCal_120", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_177_FlickCal_230() As String
        Get
            Return ResourceManager.GetString("Res90_177_FlickCal_230", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_180_Qavg_10min() As String
        Get
            Return ResourceManager.GetString("Res90_180_Qavg_10min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_180_Qavg_10sec() As String
        Get
            Return ResourceManager.GetString("Res90_180_Qavg_10sec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_180_Qavg_1h() As String
        Get
            Return ResourceManager.GetString("Res90_180_Qavg_1h", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_180_Qavg_1min() As String
        Get
            Return ResourceManager.GetString("Res90_180_Qavg_1min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_180_Qavg_2h() As String
        Get
            Return ResourceManager.GetString("Res90_180_Qavg_2h", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_181_Qperiod_0() As String
        Get
            Return ResourceManager.GetString("Res90_181_Qperiod_0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_181_Qperiod_1() As String
        Get
            Return ResourceManager.GetString("Res90_181_Qperiod_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_181_Qperiod_2() As String
        Get
            Return ResourceManager.GetString("Res90_181_Qperiod_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_181_Qperiod_3() As String
        Get
            Return ResourceManager.GetString("Res90_181_Qperiod_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_181_Qperiod_4() As String
        Get
            Return ResourceManager.GetString("Res90_181_Qperiod_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_185_AnalogType_1() As String
        Get
            Return ResourceManager.GetString("Res90_185_AnalogType_1", resourceCulture)
        End Get
    End Property
End Class
