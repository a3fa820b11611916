Option Strict On
Option Explicit On


Partial Class Resources_en_EN

    Friend Shared ReadOnly Property Res80_Relay_02() As String
        Get
            Return ResourceManager.GetString("Res80_Relay_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Relay_IR() As String
        Get
            Return ResourceManager.GetString("Res80_Relay_IR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Reset() As String
        Get
            Return ResourceManager.GetString("Res80_Reset", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedule_01() As String
        Get
            Return ResourceManager.GetString("Res80_Schedule_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedule_02() As String
        Get
            Return ResourceManager.GetString("Res80_Schedule_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedule_03() As String
        Get
            Return ResourceManager.GetString("Res80_Schedule_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedule_04() As String
        Get
            Return ResourceManager.GetString("Res80_Schedule_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedule_05() As String
        Get
            Return ResourceManager.GetString("Res80_Schedule_05", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedule_06() As String
        Get
            Return ResourceManager.GetString("Res80_Schedule_06", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedule_07() As String
        Get
            Return ResourceManager.GetString("Res80_Schedule_07", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedule_08() As String
        Get
            Return ResourceManager.GetString("Res80_Schedule_08", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedule_09() As String
        Get
            Return ResourceManager.GetString("Res80_Schedule_09", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedule_10() As String
        Get
            Return ResourceManager.GetString("Res80_Schedule_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedule_11() As String
        Get
            Return ResourceManager.GetString("Res80_Schedule_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedule_12() As String
        Get
            Return ResourceManager.GetString("Res80_Schedule_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedule_13() As String
        Get
            Return ResourceManager.GetString("Res80_Schedule_13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedule_14() As String
        Get
            Return ResourceManager.GetString("Res80_Schedule_14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedule_15() As String
        Get
            Return ResourceManager.GetString("Res80_Schedule_15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedule_16() As String
        Get
            Return ResourceManager.GetString("Res80_Schedule_16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Schedules() As String
        Get
            Return ResourceManager.GetString("Res80_Schedules", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Scratchpad() As String
        Get
            Return ResourceManager.GetString("Res80_Scratchpad", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Security() As String
        Get
            Return ResourceManager.GetString("Res80_Security", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Sensor() As String
        Get
            Return ResourceManager.GetString("Res80_Sensor", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_SensorExt() As String
        Get
            Return ResourceManager.GetString("Res80_SensorExt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Settings() As String
        Get
            Return ResourceManager.GetString("Res80_Settings", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_SMS_Alarm() As String
        Get
            Return ResourceManager.GetString("Res80_SMS_Alarm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Supervision() As String
        Get
            Return ResourceManager.GetString("Res80_Supervision", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_System() As String
        Get
            Return ResourceManager.GetString("Res80_System", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_TariffClock() As String
        Get
            Return ResourceManager.GetString("Res80_TariffClock", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Temp() As String
        Get
            Return ResourceManager.GetString("Res80_Temp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_TranRec() As String
        Get
            Return ResourceManager.GetString("Res80_TranRec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_TransientTrig() As String
        Get
            Return ResourceManager.GetString("Res80_TransientTrig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Triggers() As String
        Get
            Return ResourceManager.GetString("Res80_Triggers", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_TxRx() As String
        Get
            Return ResourceManager.GetString("Res80_TxRx", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_UD_Signals() As String
        Get
            Return ResourceManager.GetString("Res80_UD_Signals", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_UserF() As String
        Get
            Return ResourceManager.GetString("Res80_UserF", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Var_1() As String
        Get
            Return ResourceManager.GetString("Res80_Var_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Var_2() As String
        Get
            Return ResourceManager.GetString("Res80_Var_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Var_3() As String
        Get
            Return ResourceManager.GetString("Res80_Var_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_Var_4() As String
        Get
            Return ResourceManager.GetString("Res80_Var_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_WakeUp() As String
        Get
            Return ResourceManager.GetString("Res80_WakeUp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res80_WaveformRec() As String
        Get
            Return ResourceManager.GetString("Res80_WaveformRec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_AnalogueInput() As String
        Get
            Return ResourceManager.GetString("Res81_IO_AnalogueInput", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_AnalogueOutput() As String
        Get
            Return ResourceManager.GetString("Res81_IO_AnalogueOutput", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_AnalogueOutput_2() As String
        Get
            Return ResourceManager.GetString("Res81_IO_AnalogueOutput_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_AnalogueOutput_4() As String
        Get
            Return ResourceManager.GetString("Res81_IO_AnalogueOutput_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_COM2() As String
        Get
            Return ResourceManager.GetString("Res81_IO_COM2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_Digital_I10_O2() As String
        Get
            Return ResourceManager.GetString("Res81_IO_Digital_I10_O2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_DigitalInput() As String
        Get
            Return ResourceManager.GetString("Res81_IO_DigitalInput", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_DigitalInput_8() As String
        Get
            Return ResourceManager.GetString("Res81_IO_DigitalInput_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_DigitalOutput_8() As String
        Get
            Return ResourceManager.GetString("Res81_IO_DigitalOutput_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_Extender() As String
        Get
            Return ResourceManager.GetString("Res81_IO_Extender", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_LCoutput() As String
        Get
            Return ResourceManager.GetString("Res81_IO_LCoutput", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_NoModule() As String
        Get
            Return ResourceManager.GetString("Res81_IO_NoModule", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_PulseInput() As String
        Get
            Return ResourceManager.GetString("Res81_IO_PulseInput", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_PulseOutput() As String
        Get
            Return ResourceManager.GetString("Res81_IO_PulseOutput", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_RelayOutput() As String
        Get
            Return ResourceManager.GetString("Res81_IO_RelayOutput", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_RelayOutput_6() As String
        Get
            Return ResourceManager.GetString("Res81_IO_RelayOutput_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_RelayOutput_8() As String
        Get
            Return ResourceManager.GetString("Res81_IO_RelayOutput_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_SyncInputCom2() As String
        Get
            Return ResourceManager.GetString("Res81_IO_SyncInputCom2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_TarifInput() As String
        Get
            Return ResourceManager.GetString("Res81_IO_TarifInput", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_TemperatureInput_4() As String
        Get
            Return ResourceManager.GetString("Res81_IO_TemperatureInput_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res81_IO_WatchdogOutput() As String
        Get
            Return ResourceManager.GetString("Res81_IO_WatchdogOutput", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Chart() As String
        Get
            Return ResourceManager.GetString("Res85_Chart", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_CustomLimits() As String
        Get
            Return ResourceManager.GetString("Res85_CustomLimits", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Data() As String
        Get
            Return ResourceManager.GetString("Res85_Data", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Details() As String
        Get
            Return ResourceManager.GetString("Res85_Details", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Events() As String
        Get
            Return ResourceManager.GetString("Res85_Events", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_File() As String
        Get
            Return ResourceManager.GetString("Res85_File", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_FormatInfo() As String
        Get
            Return ResourceManager.GetString("Res85_FormatInfo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Free() As String
        Get
            Return ResourceManager.GetString("Res85_Free", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_GraphicalAnalysis() As String
        Get
            Return ResourceManager.GetString("Res85_GraphicalAnalysis", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Info() As String
        Get
            Return ResourceManager.GetString("Res85_Info", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_ITIC() As String
        Get
            Return ResourceManager.GetString("Res85_ITIC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Limit() As String
        Get
            Return ResourceManager.GetString("Res85_Limit", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Memory() As String
        Get
            Return ResourceManager.GetString("Res85_Memory", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MemoryDateFrom() As String
        Get
            Return ResourceManager.GetString("Res85_MemoryDateFrom", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MemoryDevice() As String
        Get
            Return ResourceManager.GetString("Res85_MemoryDevice", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MemoryFormat() As String
        Get
            Return ResourceManager.GetString("Res85_MemoryFormat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MemoryInfo() As String
        Get
            Return ResourceManager.GetString("Res85_MemoryInfo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MemoryMonitoringPeriod() As String
        Get
            Return ResourceManager.GetString("Res85_MemoryMonitoringPeriod", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MemoryNoData() As String
        Get
            Return ResourceManager.GetString("Res85_MemoryNoData", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MemoryPart() As String
        Get
            Return ResourceManager.GetString("Res85_MemoryPart", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MemoryRead() As String
        Get
            Return ResourceManager.GetString("Res85_MemoryRead", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MemoryReadSD() As String
        Get
            Return ResourceManager.GetString("Res85_MemoryReadSD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MemoryReportNumber() As String
        Get
            Return ResourceManager.GetString("Res85_MemoryReportNumber", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MemorySize() As String
        Get
            Return ResourceManager.GetString("Res85_MemorySize", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MemorySummary() As String
        Get
            Return ResourceManager.GetString("Res85_MemorySummary", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MemoryTimeStamp() As String
        Get
            Return ResourceManager.GetString("Res85_MemoryTimeStamp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MemoryTransfer() As String
        Get
            Return ResourceManager.GetString("Res85_MemoryTransfer", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MemoryTriggerName() As String
        Get
            Return ResourceManager.GetString("Res85_MemoryTriggerName", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MonitoringParams() As String
        Get
            Return ResourceManager.GetString("Res85_MonitoringParams", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_MonitoringTime() As String
        Get
            Return ResourceManager.GetString("Res85_MonitoringTime", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_NominalPercent() As String
        Get
            Return ResourceManager.GetString("Res85_NominalPercent", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_NoOfCharts() As String
        Get
            Return ResourceManager.GetString("Res85_NoOfCharts", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_OfficialRead() As String
        Get
            Return ResourceManager.GetString("Res85_OfficialRead", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_OscilographyDownload() As String
        Get
            Return ResourceManager.GetString("Res85_OscilographyDownload", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Part1() As String
        Get
            Return ResourceManager.GetString("Res85_Part1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Part2() As String
        Get
            Return ResourceManager.GetString("Res85_Part2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Part3() As String
        Get
            Return ResourceManager.GetString("Res85_Part3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Part4() As String
        Get
            Return ResourceManager.GetString("Res85_Part4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Part5() As String
        Get
            Return ResourceManager.GetString("Res85_Part5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Part6() As String
        Get
            Return ResourceManager.GetString("Res85_Part6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Part7() As String
        Get
            Return ResourceManager.GetString("Res85_Part7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Part8() As String
        Get
            Return ResourceManager.GetString("Res85_Part8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Path() As String
        Get
            Return ResourceManager.GetString("Res85_Path", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_QualityEvents() As String
        Get
            Return ResourceManager.GetString("Res85_QualityEvents", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_ReadingDate() As String
        Get
            Return ResourceManager.GetString("Res85_ReadingDate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_ReadOptions() As String
        Get
            Return ResourceManager.GetString("Res85_ReadOptions", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Report() As String
        Get
            Return ResourceManager.GetString("Res85_Report", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_SelectGroup() As String
        Get
            Return ResourceManager.GetString("Res85_SelectGroup", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_ShowEvents() As String
        Get
            Return ResourceManager.GetString("Res85_ShowEvents", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Statistics() As String
        Get
            Return ResourceManager.GetString("Res85_Statistics", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_SupplyInterruption() As String
        Get
            Return ResourceManager.GetString("Res85_SupplyInterruption", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Template() As String
        Get
            Return ResourceManager.GetString("Res85_Template", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Template1() As String
        Get
            Return ResourceManager.GetString("Res85_Template1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Template2() As String
        Get
            Return ResourceManager.GetString("Res85_Template2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Template3() As String
        Get
            Return ResourceManager.GetString("Res85_Template3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Template4() As String
        Get
            Return ResourceManager.GetString("Res85_Template4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Template5() As String
        Get
            Return ResourceManager.GetString("Res85_Template5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_TransferDate() As String
        Get
            Return ResourceManager.GetString("Res85_TransferDate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_Used() As String
        Get
            Return ResourceManager.GetString("Res85_Used", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res85_ZooomOut() As String
        Get
            Return ResourceManager.GetString("Res85_ZooomOut", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Deviations_0() As String
        Get
            Return ResourceManager.GetString("Res86_Deviations_0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Deviations_1() As String
        Get
            Return ResourceManager.GetString("Res86_Deviations_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_DeviationsEvaluation() As String
        Get
            Return ResourceManager.GetString("Res86_DeviationsEvaluation", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_EventsAll() As String
        Get
            Return ResourceManager.GetString("Res86_EventsAll", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_EventsMultiPhase() As String
        Get
            Return ResourceManager.GetString("Res86_EventsMultiPhase", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_EventsNonFlagged() As String
        Get
            Return ResourceManager.GetString("Res86_EventsNonFlagged", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_EventsPhase() As String
        Get
            Return ResourceManager.GetString("Res86_EventsPhase", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Flagged() As String
        Get
            Return ResourceManager.GetString("Res86_Flagged", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Harmonic() As String
        Get
            Return ResourceManager.GetString("Res86_Harmonic", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_MultiPhase() As String
        Get
            Return ResourceManager.GetString("Res86_MultiPhase", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_MultiPhaseShort() As String
        Get
            Return ResourceManager.GetString("Res86_MultiPhaseShort", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Phase() As String
        Get
            Return ResourceManager.GetString("Res86_Phase", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_D1() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_D1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_D2() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_D2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_D3() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_D3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_D4() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_D4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_D5() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_D5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_D6() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_D6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_DR1() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_DR1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_DR2() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_DR2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_DR3() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_DR3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_DR4() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_DR4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_DR5() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_DR5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_S1() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_S1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_S2() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_S2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_S3() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_S3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_S4() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_S4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_SR1() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_SR1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Stat_SR2() As String
        Get
            Return ResourceManager.GetString("Res86_Stat_SR2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Statistics() As String
        Get
            Return ResourceManager.GetString("Res86_Statistics", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Val_Avg() As String
        Get
            Return ResourceManager.GetString("Res86_Val_Avg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Val_Max() As String
        Get
            Return ResourceManager.GetString("Res86_Val_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Val_Min() As String
        Get
            Return ResourceManager.GetString("Res86_Val_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Val_Percent() As String
        Get
            Return ResourceManager.GetString("Res86_Val_Percent", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Val_Umax() As String
        Get
            Return ResourceManager.GetString("Res86_Val_Umax", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Val_Uss() As String
        Get
            Return ResourceManager.GetString("Res86_Val_Uss", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res86_Val_Val() As String
        Get
            Return ResourceManager.GetString("Res86_Val_Val", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_AllEvents() As String
        Get
            Return ResourceManager.GetString("Res87_AllEvents", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_AllowedEvents() As String
        Get
            Return ResourceManager.GetString("Res87_AllowedEvents", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_ClassA() As String
        Get
            Return ResourceManager.GetString("Res87_ClassA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_CustomLimit() As String
        Get
            Return ResourceManager.GetString("Res87_CustomLimit", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_CustomSetting() As String
        Get
            Return ResourceManager.GetString("Res87_CustomSetting", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_DeviceType() As String
        Get
            Return ResourceManager.GetString("Res87_DeviceType", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_DevLimit() As String
        Get
            Return ResourceManager.GetString("Res87_DevLimit", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_Evaluation() As String
        Get
            Return ResourceManager.GetString("Res87_Evaluation", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_EventLimit() As String
        Get
            Return ResourceManager.GetString("Res87_EventLimit", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_FlickerCal() As String
        Get
            Return ResourceManager.GetString("Res87_FlickerCal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_Frequency() As String
        Get
            Return ResourceManager.GetString("Res87_Frequency", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_InLimit() As String
        Get
            Return ResourceManager.GetString("Res87_InLimit", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_MaxDevNegative() As String
        Get
            Return ResourceManager.GetString("Res87_MaxDevNegative", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_MaxDevPositive() As String
        Get
            Return ResourceManager.GetString("Res87_MaxDevPositive", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_MaxDuration() As String
        Get
            Return ResourceManager.GetString("Res87_MaxDuration", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_MeasuredValues() As String
        Get
            Return ResourceManager.GetString("Res87_MeasuredValues", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_Measurements() As String
        Get
            Return ResourceManager.GetString("Res87_Measurements", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_MeasuringPoint() As String
        Get
            Return ResourceManager.GetString("Res87_MeasuringPoint", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_MultiPhEvents() As String
        Get
            Return ResourceManager.GetString("Res87_MultiPhEvents", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_PoweredBy() As String
        Get
            Return ResourceManager.GetString("Res87_PoweredBy", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_Quality() As String
        Get
            Return ResourceManager.GetString("Res87_Quality", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_QualityReq() As String
        Get
            Return ResourceManager.GetString("Res87_QualityReq", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_ReportPQ() As String
        Get
            Return ResourceManager.GetString("Res87_ReportPQ", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_ReportPQ_1() As String
        Get
            Return ResourceManager.GetString("Res87_ReportPQ_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_System() As String
        Get
            Return ResourceManager.GetString("Res87_System", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_TimeOut() As String
        Get
            Return ResourceManager.GetString("Res87_TimeOut", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_ValueMax() As String
        Get
            Return ResourceManager.GetString("Res87_ValueMax", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_ValueMaxAvg() As String
        Get
            Return ResourceManager.GetString("Res87_ValueMaxAvg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_ValueMin() As String
        Get
            Return ResourceManager.GetString("Res87_ValueMin", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_ValueMinAvg() As String
        Get
            Return ResourceManager.GetString("Res87_ValueMinAvg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_Voltage() As String
        Get
            Return ResourceManager.GetString("Res87_Voltage", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res87_Week() As String
        Get
            Return ResourceManager.GetString("Res87_Week", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_Dip() As String
        Get
            Return ResourceManager.GetString("Res88_Group_Dip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_Dip_1() As String
        Get
            Return ResourceManager.GetString("Res88_Group_Dip_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_Flick() As String
        Get
            Return ResourceManager.GetString("Res88_Group_Flick", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_Flick_1() As String
        Get
            Return ResourceManager.GetString("Res88_Group_Flick_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_Freq() As String
        Get
            Return ResourceManager.GetString("Res88_Group_Freq", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_Freq_1() As String
        Get
            Return ResourceManager.GetString("Res88_Group_Freq_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_Har() As String
        Get
            Return ResourceManager.GetString("Res88_Group_Har", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_Har_1() As String
        Get
            Return ResourceManager.GetString("Res88_Group_Har_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_Inter() As String
        Get
            Return ResourceManager.GetString("Res88_Group_Inter", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_Inter_1() As String
        Get
            Return ResourceManager.GetString("Res88_Group_Inter_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_RVC() As String
        Get
            Return ResourceManager.GetString("Res88_Group_RVC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_RVC_1() As String
        Get
            Return ResourceManager.GetString("Res88_Group_RVC_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_SigV() As String
        Get
            Return ResourceManager.GetString("Res88_Group_SigV", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_SigV_1() As String
        Get
            Return ResourceManager.GetString("Res88_Group_SigV_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_Swell() As String
        Get
            Return ResourceManager.GetString("Res88_Group_Swell", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_Swell_1() As String
        Get
            Return ResourceManager.GetString("Res88_Group_Swell_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_THD() As String
        Get
            Return ResourceManager.GetString("Res88_Group_THD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_THD_1() As String
        Get
            Return ResourceManager.GetString("Res88_Group_THD_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_Unbal() As String
        Get
            Return ResourceManager.GetString("Res88_Group_Unbal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_Unbal_1() As String
        Get
            Return ResourceManager.GetString("Res88_Group_Unbal_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_Volt() As String
        Get
            Return ResourceManager.GetString("Res88_Group_Volt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res88_Group_Volt_1() As String
        Get
            Return ResourceManager.GetString("Res88_Group_Volt_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_010_No() As String
        Get
            Return ResourceManager.GetString("Res90_010_No", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_010_Yes() As String
        Get
            Return ResourceManager.GetString("Res90_010_Yes", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_011_Active() As String
        Get
            Return ResourceManager.GetString("Res90_011_Active", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_011_Off() As String
        Get
            Return ResourceManager.GetString("Res90_011_Off", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_011_On() As String
        Get
            Return ResourceManager.GetString("Res90_011_On", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_012_Lock() As String
        Get
            Return ResourceManager.GetString("Res90_012_Lock", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_012_Unlock() As String
        Get
            Return ResourceManager.GetString("Res90_012_Unlock", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res90_100_Lang_Da() As String
        Get
            Return ResourceManager.GetString("Res90_100_Lang_Da", resourceCulture)
        End Get
    End Property

End Class
