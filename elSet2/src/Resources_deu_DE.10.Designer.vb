Option Strict On
Option Explicit On

Partial Class Resources_deu_DE

	Friend Shared ReadOnly Property Res90_185_AnalogType_2() As String
		Get
			Return ResourceManager.GetString("Res90_185_AnalogType_2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_185_AnalogType_3() As String
		Get
			Return ResourceManager.GetString("Res90_185_AnalogType_3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_185_AnalogType_4() As String
		Get
			Return ResourceManager.GetString("Res90_185_AnalogType_4", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_185_AnalogType_5() As String
		Get
			Return ResourceManager.GetString("Res90_185_AnalogType_5", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_185_AnalogType_6() As String
		Get
			Return ResourceManager.GetString("Res90_185_AnalogType_6", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_186_Refresh_1() As String
		Get
			Return ResourceManager.GetString("Res90_186_Refresh_1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_186_Refresh_128() As String
		Get
			Return ResourceManager.GetString("Res90_186_Refresh_128", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_186_Refresh_16() As String
		Get
			Return ResourceManager.GetString("Res90_186_Refresh_16", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_186_Refresh_2() As String
		Get
			Return ResourceManager.GetString("Res90_186_Refresh_2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_186_Refresh_256() As String
		Get
			Return ResourceManager.GetString("Res90_186_Refresh_256", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_186_Refresh_32() As String
		Get
			Return ResourceManager.GetString("Res90_186_Refresh_32", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_186_Refresh_4() As String
		Get
			Return ResourceManager.GetString("Res90_186_Refresh_4", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_186_Refresh_64() As String
		Get
			Return ResourceManager.GetString("Res90_186_Refresh_64", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_186_Refresh_8() As String
		Get
			Return ResourceManager.GetString("Res90_186_Refresh_8", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_187_Sig_Lin() As String
		Get
			Return ResourceManager.GetString("Res90_187_Sig_Lin", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_187_Sig_Qua() As String
		Get
			Return ResourceManager.GetString("Res90_187_Sig_Qua", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_3xI0() As String
		Get
			Return ResourceManager.GetString("Res90_188_3xI0", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_COM() As String
		Get
			Return ResourceManager.GetString("Res90_188_COM", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_f() As String
		Get
			Return ResourceManager.GetString("Res90_188_f", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_I0() As String
		Get
			Return ResourceManager.GetString("Res90_188_I0", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_I1() As String
		Get
			Return ResourceManager.GetString("Res90_188_I1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_I2() As String
		Get
			Return ResourceManager.GetString("Res90_188_I2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_Ie() As String
		Get
			Return ResourceManager.GetString("Res90_188_Ie", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_IL1() As String
		Get
			Return ResourceManager.GetString("Res90_188_IL1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_IL2() As String
		Get
			Return ResourceManager.GetString("Res90_188_IL2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_IL3() As String
		Get
			Return ResourceManager.GetString("Res90_188_IL3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_None() As String
		Get
			Return ResourceManager.GetString("Res90_188_None", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_P() As String
		Get
			Return ResourceManager.GetString("Res90_188_P", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_PF() As String
		Get
			Return ResourceManager.GetString("Res90_188_PF", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_Q() As String
		Get
			Return ResourceManager.GetString("Res90_188_Q", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_S() As String
		Get
			Return ResourceManager.GetString("Res90_188_S", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_U0() As String
		Get
			Return ResourceManager.GetString("Res90_188_U0", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_U12() As String
		Get
			Return ResourceManager.GetString("Res90_188_U12", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_U13() As String
		Get
			Return ResourceManager.GetString("Res90_188_U13", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_U23() As String
		Get
			Return ResourceManager.GetString("Res90_188_U23", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_UL1() As String
		Get
			Return ResourceManager.GetString("Res90_188_UL1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_UL2() As String
		Get
			Return ResourceManager.GetString("Res90_188_UL2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_188_UL3() As String
		Get
			Return ResourceManager.GetString("Res90_188_UL3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_189_0_10() As String
		Get
			Return ResourceManager.GetString("Res90_189_0_10", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_189_0_20() As String
		Get
			Return ResourceManager.GetString("Res90_189_0_20", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_189_4_10() As String
		Get
			Return ResourceManager.GetString("Res90_189_4_10", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_189_4_20() As String
		Get
			Return ResourceManager.GetString("Res90_189_4_20", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_190_AlarmGroup1() As String
		Get
			Return ResourceManager.GetString("Res90_190_AlarmGroup1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_190_AlarmGroup2() As String
		Get
			Return ResourceManager.GetString("Res90_190_AlarmGroup2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_190_AlarmGroup3() As String
		Get
			Return ResourceManager.GetString("Res90_190_AlarmGroup3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_190_AlarmGroup4() As String
		Get
			Return ResourceManager.GetString("Res90_190_AlarmGroup4", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_190_AlarmOut_1() As String
		Get
			Return ResourceManager.GetString("Res90_190_AlarmOut_1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_190_AlarmOut_2() As String
		Get
			Return ResourceManager.GetString("Res90_190_AlarmOut_2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_190_AlarmOut_3() As String
		Get
			Return ResourceManager.GetString("Res90_190_AlarmOut_3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_190_AlarmOut_4() As String
		Get
			Return ResourceManager.GetString("Res90_190_AlarmOut_4", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_190_AlarmOut_5() As String
		Get
			Return ResourceManager.GetString("Res90_190_AlarmOut_5", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_190_AlarmOut_6() As String
		Get
			Return ResourceManager.GetString("Res90_190_AlarmOut_6", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_190_AlarmOut_7() As String
		Get
			Return ResourceManager.GetString("Res90_190_AlarmOut_7", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_190_AlarmOut_8() As String
		Get
			Return ResourceManager.GetString("Res90_190_AlarmOut_8", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_191_WD_Out_1() As String
		Get
			Return ResourceManager.GetString("Res90_191_WD_Out_1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_191_WD_Out_2() As String
		Get
			Return ResourceManager.GetString("Res90_191_WD_Out_2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_192_AnInCur_1() As String
		Get
			Return ResourceManager.GetString("Res90_192_AnInCur_1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_192_AnInCur_2() As String
		Get
			Return ResourceManager.GetString("Res90_192_AnInCur_2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_193_AnInVolt_1() As String
		Get
			Return ResourceManager.GetString("Res90_193_AnInVolt_1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_193_AnInVolt_2() As String
		Get
			Return ResourceManager.GetString("Res90_193_AnInVolt_2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_194_AnInRT_1() As String
		Get
			Return ResourceManager.GetString("Res90_194_AnInRT_1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_194_AnInRT_2() As String
		Get
			Return ResourceManager.GetString("Res90_194_AnInRT_2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_194_AnInRT_3() As String
		Get
			Return ResourceManager.GetString("Res90_194_AnInRT_3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_194_AnInRT_4() As String
		Get
			Return ResourceManager.GetString("Res90_194_AnInRT_4", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_194_AnInRT_5() As String
		Get
			Return ResourceManager.GetString("Res90_194_AnInRT_5", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_194_AnInRT_6() As String
		Get
			Return ResourceManager.GetString("Res90_194_AnInRT_6", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_194_AnInRT_7() As String
		Get
			Return ResourceManager.GetString("Res90_194_AnInRT_7", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_194_AnInRT_8() As String
		Get
			Return ResourceManager.GetString("Res90_194_AnInRT_8", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_200_EnergyQ_0() As String
		Get
			Return ResourceManager.GetString("Res90_200_EnergyQ_0", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_200_EnergyQ_1() As String
		Get
			Return ResourceManager.GetString("Res90_200_EnergyQ_1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_200_EnergyQ_10() As String
		Get
			Return ResourceManager.GetString("Res90_200_EnergyQ_10", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_200_EnergyQ_11() As String
		Get
			Return ResourceManager.GetString("Res90_200_EnergyQ_11", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_200_EnergyQ_2() As String
		Get
			Return ResourceManager.GetString("Res90_200_EnergyQ_2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_200_EnergyQ_3() As String
		Get
			Return ResourceManager.GetString("Res90_200_EnergyQ_3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_200_EnergyQ_4() As String
		Get
			Return ResourceManager.GetString("Res90_200_EnergyQ_4", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_200_EnergyQ_5() As String
		Get
			Return ResourceManager.GetString("Res90_200_EnergyQ_5", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_200_EnergyQ_6() As String
		Get
			Return ResourceManager.GetString("Res90_200_EnergyQ_6", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_200_EnergyQ_7() As String
		Get
			Return ResourceManager.GetString("Res90_200_EnergyQ_7", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_200_EnergyQ_8() As String
		Get
			Return ResourceManager.GetString("Res90_200_EnergyQ_8", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_200_EnergyQ_9() As String
		Get
			Return ResourceManager.GetString("Res90_200_EnergyQ_9", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_200_EnergyQ_99() As String
		Get
			Return ResourceManager.GetString("Res90_200_EnergyQ_99", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_210_MD_Actual() As String
		Get
			Return ResourceManager.GetString("Res90_210_MD_Actual", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_210_MD_Thermal() As String
		Get
			Return ResourceManager.GetString("Res90_210_MD_Thermal", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_211_MD_Thermal_S() As String
		Get
			Return ResourceManager.GetString("Res90_211_MD_Thermal_S", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_215_Compare_1() As String
		Get
			Return ResourceManager.GetString("Res90_215_Compare_1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_215_Compare_2() As String
		Get
			Return ResourceManager.GetString("Res90_215_Compare_2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_216_Compare_1() As String
		Get
			Return ResourceManager.GetString("Res90_216_Compare_1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_216_Compare_2() As String
		Get
			Return ResourceManager.GetString("Res90_216_Compare_2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_220_Result_Failed() As String
		Get
			Return ResourceManager.GetString("Res90_220_Result_Failed", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_220_Result_OK() As String
		Get
			Return ResourceManager.GetString("Res90_220_Result_OK", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_225_Action_Beep() As String
		Get
			Return ResourceManager.GetString("Res90_225_Action_Beep", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_225_Action_Relay() As String
		Get
			Return ResourceManager.GetString("Res90_225_Action_Relay", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_226_Action_Beep() As String
		Get
			Return ResourceManager.GetString("Res90_226_Action_Beep", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_226_Action_Relay() As String
		Get
			Return ResourceManager.GetString("Res90_226_Action_Relay", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_230_MC1_MAVOView() As String
		Get
			Return ResourceManager.GetString("Res90_230_MC1_MAVOView", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_230_MC1_MiQen() As String
		Get
			Return ResourceManager.GetString("Res90_230_MC1_MiQen", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_230_MC1_MSET() As String
		Get
			Return ResourceManager.GetString("Res90_230_MC1_MSET", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_230_MC1_QDSP() As String
		Get
			Return ResourceManager.GetString("Res90_230_MC1_QDSP", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_230_MC2_MAVOView() As String
		Get
			Return ResourceManager.GetString("Res90_230_MC2_MAVOView", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_230_MC2_MiQen() As String
		Get
			Return ResourceManager.GetString("Res90_230_MC2_MiQen", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_230_MC2_MSET() As String
		Get
			Return ResourceManager.GetString("Res90_230_MC2_MSET", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_230_MC2_QDSP() As String
		Get
			Return ResourceManager.GetString("Res90_230_MC2_QDSP", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_231_MT1_MAVOView() As String
		Get
			Return ResourceManager.GetString("Res90_231_MT1_MAVOView", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_231_MT1_MiQen() As String
		Get
			Return ResourceManager.GetString("Res90_231_MT1_MiQen", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_231_MT1_MSET() As String
		Get
			Return ResourceManager.GetString("Res90_231_MT1_MSET", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_231_MT1_QDSP() As String
		Get
			Return ResourceManager.GetString("Res90_231_MT1_QDSP", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_231_MT2_MAVOView() As String
		Get
			Return ResourceManager.GetString("Res90_231_MT2_MAVOView", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_231_MT2_MiQen() As String
		Get
			Return ResourceManager.GetString("Res90_231_MT2_MiQen", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_231_MT2_MSET() As String
		Get
			Return ResourceManager.GetString("Res90_231_MT2_MSET", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_231_MT2_QDSP() As String
		Get
			Return ResourceManager.GetString("Res90_231_MT2_QDSP", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_235_SysOut_0() As String
		Get
			Return ResourceManager.GetString("Res90_235_SysOut_0", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_235_SysOut_1() As String
		Get
			Return ResourceManager.GetString("Res90_235_SysOut_1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_235_SysOut_2() As String
		Get
			Return ResourceManager.GetString("Res90_235_SysOut_2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_235_SysOut_3() As String
		Get
			Return ResourceManager.GetString("Res90_235_SysOut_3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_235_SysOut_4() As String
		Get
			Return ResourceManager.GetString("Res90_235_SysOut_4", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_240_Rconn_2w() As String
		Get
			Return ResourceManager.GetString("Res90_240_Rconn_2w", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_240_Rconn_3w() As String
		Get
			Return ResourceManager.GetString("Res90_240_Rconn_3w", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_240_Rconn_4w() As String
		Get
			Return ResourceManager.GetString("Res90_240_Rconn_4w", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_241_SenFun_1() As String
		Get
			Return ResourceManager.GetString("Res90_241_SenFun_1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_241_SenFun_2() As String
		Get
			Return ResourceManager.GetString("Res90_241_SenFun_2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_241_SenFun_3() As String
		Get
			Return ResourceManager.GetString("Res90_241_SenFun_3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_241_SenFun_4() As String
		Get
			Return ResourceManager.GetString("Res90_241_SenFun_4", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_241_SenFun_5() As String
		Get
			Return ResourceManager.GetString("Res90_241_SenFun_5", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_242_SenFun_1() As String
		Get
			Return ResourceManager.GetString("Res90_242_SenFun_1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_242_SenFun_2() As String
		Get
			Return ResourceManager.GetString("Res90_242_SenFun_2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_242_SenFun_3() As String
		Get
			Return ResourceManager.GetString("Res90_242_SenFun_3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_242_SenFun_4() As String
		Get
			Return ResourceManager.GetString("Res90_242_SenFun_4", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_242_SenFun_5() As String
		Get
			Return ResourceManager.GetString("Res90_242_SenFun_5", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_0() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_0", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_D1() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_D1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_D2() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_D2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_D3() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_D3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_D4() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_D4", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_M() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_M", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_M1() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_M1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_M2() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_M2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_M3() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_M3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_P() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_P", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_P1() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_P1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_P2() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_P2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_P3() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_P3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_Q() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_Q", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_Q1() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_Q1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_Q2() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_Q2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_Q3() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_Q3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_Qb() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_Qb", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_Qb1() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_Qb1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_Qb2() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_Qb2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_Qb3() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_Qb3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_S() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_S", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_S1() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_S1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_S2() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_S2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_250_Power_S3() As String
		Get
			Return ResourceManager.GetString("Res90_250_Power_S3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_260_EnEx_1() As String
		Get
			Return ResourceManager.GetString("Res90_260_EnEx_1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_260_EnEx_2() As String
		Get
			Return ResourceManager.GetString("Res90_260_EnEx_2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_260_EnEx_3() As String
		Get
			Return ResourceManager.GetString("Res90_260_EnEx_3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_260_EnEx0() As String
		Get
			Return ResourceManager.GetString("Res90_260_EnEx0", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_260_EnEx1() As String
		Get
			Return ResourceManager.GetString("Res90_260_EnEx1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_260_EnEx2() As String
		Get
			Return ResourceManager.GetString("Res90_260_EnEx2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_260_EnEx3() As String
		Get
			Return ResourceManager.GetString("Res90_260_EnEx3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_260_EnEx4() As String
		Get
			Return ResourceManager.GetString("Res90_260_EnEx4", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_270_SyncMode1() As String
		Get
			Return ResourceManager.GetString("Res90_270_SyncMode1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_270_SyncMode2() As String
		Get
			Return ResourceManager.GetString("Res90_270_SyncMode2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_270_SyncMode3() As String
		Get
			Return ResourceManager.GetString("Res90_270_SyncMode3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_270_SyncMode4() As String
		Get
			Return ResourceManager.GetString("Res90_270_SyncMode4", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_280_SyncMode1() As String
		Get
			Return ResourceManager.GetString("Res90_280_SyncMode1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_280_SyncMode2() As String
		Get
			Return ResourceManager.GetString("Res90_280_SyncMode2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_280_SyncMode3() As String
		Get
			Return ResourceManager.GetString("Res90_280_SyncMode3", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_285_SyncStat_GPS1() As String
		Get
			Return ResourceManager.GetString("Res90_285_SyncStat_GPS1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_285_SyncStat_GPS2() As String
		Get
			Return ResourceManager.GetString("Res90_285_SyncStat_GPS2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_285_SyncStat_IRIG() As String
		Get
			Return ResourceManager.GetString("Res90_285_SyncStat_IRIG", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_285_SyncStat_None() As String
		Get
			Return ResourceManager.GetString("Res90_285_SyncStat_None", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_285_SyncStat_NTP() As String
		Get
			Return ResourceManager.GetString("Res90_285_SyncStat_NTP", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_286_CrcStat_Fw() As String
		Get
			Return ResourceManager.GetString("Res90_286_CrcStat_Fw", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_286_CrcStat_OK() As String
		Get
			Return ResourceManager.GetString("Res90_286_CrcStat_OK", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_286_CrcStat_Par() As String
		Get
			Return ResourceManager.GetString("Res90_286_CrcStat_Par", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_287_ExRel_Conn() As String
		Get
			Return ResourceManager.GetString("Res90_287_ExRel_Conn", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_287_ExRel_Err() As String
		Get
			Return ResourceManager.GetString("Res90_287_ExRel_Err", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_287_ExRel_NC() As String
		Get
			Return ResourceManager.GetString("Res90_287_ExRel_NC", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_287_ExRel_Off() As String
		Get
			Return ResourceManager.GetString("Res90_287_ExRel_Off", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_287_ExRel_On() As String
		Get
			Return ResourceManager.GetString("Res90_287_ExRel_On", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_287_ExRel_Unk() As String
		Get
			Return ResourceManager.GetString("Res90_287_ExRel_Unk", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_288_RelSta_Err() As String
		Get
			Return ResourceManager.GetString("Res90_288_RelSta_Err", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_288_RelSta_Man() As String
		Get
			Return ResourceManager.GetString("Res90_288_RelSta_Man", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_288_RelSta_OK() As String
		Get
			Return ResourceManager.GetString("Res90_288_RelSta_OK", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_290_Typ_BI() As String
		Get
			Return ResourceManager.GetString("Res90_290_Typ_BI", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_290_Typ_EM() As String
		Get
			Return ResourceManager.GetString("Res90_290_Typ_EM", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_290_Typ_MD() As String
		Get
			Return ResourceManager.GetString("Res90_290_Typ_MD", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_290_Typ_NC() As String
		Get
			Return ResourceManager.GetString("Res90_290_Typ_NC", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_290_Typ_PQ() As String
		Get
			Return ResourceManager.GetString("Res90_290_Typ_PQ", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_291_Typ_Cnt() As String
		Get
			Return ResourceManager.GetString("Res90_291_Typ_Cnt", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_291_Typ_Dev() As String
		Get
			Return ResourceManager.GetString("Res90_291_Typ_Dev", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_291_Typ_Phs() As String
		Get
			Return ResourceManager.GetString("Res90_291_Typ_Phs", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_300_FlagEvent1() As String
		Get
			Return ResourceManager.GetString("Res90_300_FlagEvent1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_300_FlagEvent2() As String
		Get
			Return ResourceManager.GetString("Res90_300_FlagEvent2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_301_QConn1() As String
		Get
			Return ResourceManager.GetString("Res90_301_QConn1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_301_QConn2() As String
		Get
			Return ResourceManager.GetString("Res90_301_QConn2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_302_QRefV1() As String
		Get
			Return ResourceManager.GetString("Res90_302_QRefV1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_302_QRefV2() As String
		Get
			Return ResourceManager.GetString("Res90_302_QRefV2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_303_QRefH1() As String
		Get
			Return ResourceManager.GetString("Res90_303_QRefH1", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_303_QRefH2() As String
		Get
			Return ResourceManager.GetString("Res90_303_QRefH2", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_305_QavgS10m() As String
		Get
			Return ResourceManager.GetString("Res90_305_QavgS10m", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_305_QavgS10s() As String
		Get
			Return ResourceManager.GetString("Res90_305_QavgS10s", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_305_QavgS15m() As String
		Get
			Return ResourceManager.GetString("Res90_305_QavgS15m", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_305_QavgS1h() As String
		Get
			Return ResourceManager.GetString("Res90_305_QavgS1h", resourceCulture)
		End Get
	End Property

	Friend Shared ReadOnly Property Res90_305_QavgS1m() As String
		Get
			Return ResourceManager.GetString("Res90_305_QavgS1m", resourceCulture)
		End Get
	End Property
End Class
