Option Strict On
Option Explicit On

Imports System

Partial Friend Class Resources_deu_DE

    Friend Shared ReadOnly Property Res21_Frm_Options_60_MiQen() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_60_MiQen", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_60_UpdateNortaVio() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_60_UpdateNortaVio", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_ConnFailed() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_ConnFailed", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_ConnOK() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_ConnOK", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_DataSource() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_DataSource", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_InitialCatalog() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_InitialCatalog", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_NortaVioConnect_MAVO_View() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_NortaVioConnect_MAVO-View", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_NortaVioConnect_MiQen() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_NortaVioConnect_MiQen", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_Password() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_Password", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_UserID() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_UserID", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_01() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_02() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_03() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_04() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_05() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_05", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_06() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_06", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_07() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_07", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_10() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_11() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_12() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_13() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_14() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_15() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_16() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_17() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_18() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_19() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_20() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_21() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_30() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_31() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_32() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_32", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_40() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_40", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_41() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_41", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_50() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_50", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_51() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_51", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res22_Frm_Comm_90() As String
        Get
            Return ResourceManager.GetString("Res22_Frm_Comm_90", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_DataType() As String
        Get
            Return ResourceManager.GetString("Res23_DataType", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_Excel() As String
        Get
            Return ResourceManager.GetString("Res23_Excel", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_FileType() As String
        Get
            Return ResourceManager.GetString("Res23_FileType", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_Filter() As String
        Get
            Return ResourceManager.GetString("Res23_Filter", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_MeasRecorder() As String
        Get
            Return ResourceManager.GetString("Res23_MeasRecorder", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_NoRecording() As String
        Get
            Return ResourceManager.GetString("Res23_NoRecording", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_Recorder() As String
        Get
            Return ResourceManager.GetString("Res23_Recorder", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_RecorderFileName() As String
        Get
            Return ResourceManager.GetString("Res23_RecorderFileName", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_RecordingTime() As String
        Get
            Return ResourceManager.GetString("Res23_RecordingTime", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_SelectAll() As String
        Get
            Return ResourceManager.GetString("Res23_SelectAll", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_SelectNone() As String
        Get
            Return ResourceManager.GetString("Res23_SelectNone", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_Start() As String
        Get
            Return ResourceManager.GetString("Res23_Start", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_Status() As String
        Get
            Return ResourceManager.GetString("Res23_Status", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_StatusError() As String
        Get
            Return ResourceManager.GetString("Res23_StatusError", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_StatusRecording() As String
        Get
            Return ResourceManager.GetString("Res23_StatusRecording", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_StatusStopped() As String
        Get
            Return ResourceManager.GetString("Res23_StatusStopped", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_Stop() As String
        Get
            Return ResourceManager.GetString("Res23_Stop", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_ValuesHEX() As String
        Get
            Return ResourceManager.GetString("Res23_ValuesHEX", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_ValuesOnly() As String
        Get
            Return ResourceManager.GetString("Res23_ValuesOnly", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res23_ValuesUnits() As String
        Get
            Return ResourceManager.GetString("Res23_ValuesUnits", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res24_Export_1_Excel() As String
        Get
            Return ResourceManager.GetString("Res24_Export_1_Excel", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res24_Export_10_NortaVio_MAVO_View() As String
        Get
            Return ResourceManager.GetString("Res24_Export_10_NortaVio_MAVO-View", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res24_Export_10_NortaVio_MiQen() As String
        Get
            Return ResourceManager.GetString("Res24_Export_10_NortaVio_MiQen", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res24_Export_2_MiQen() As String
        Get
            Return ResourceManager.GetString("Res24_Export_2_MiQen", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res24_Export_3_PqDif() As String
        Get
            Return ResourceManager.GetString("Res24_Export_3_PqDif", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res24_Export_AllData() As String
        Get
            Return ResourceManager.GetString("Res24_Export_AllData", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res24_Export_Data() As String
        Get
            Return ResourceManager.GetString("Res24_Export_Data", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res24_Export_DataExport() As String
        Get
            Return ResourceManager.GetString("Res24_Export_DataExport", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res24_Export_ExportTo() As String
        Get
            Return ResourceManager.GetString("Res24_Export_ExportTo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res24_Export_File() As String
        Get
            Return ResourceManager.GetString("Res24_Export_File", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res24_Export_FromDate() As String
        Get
            Return ResourceManager.GetString("Res24_Export_FromDate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res24_Export_OpenFile() As String
        Get
            Return ResourceManager.GetString("Res24_Export_OpenFile", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res24_Export_StorageInterval() As String
        Get
            Return ResourceManager.GetString("Res24_Export_StorageInterval", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res24_Export_TimeZone() As String
        Get
            Return ResourceManager.GetString("Res24_Export_TimeZone", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res24_Export_ToDate() As String
        Get
            Return ResourceManager.GetString("Res24_Export_ToDate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res25_Disabled() As String
        Get
            Return ResourceManager.GetString("Res25_Disabled", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res25_NA() As String
        Get
            Return ResourceManager.GetString("Res25_NA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res25_NotSet() As String
        Get
            Return ResourceManager.GetString("Res25_NotSet", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res25_Unknown() As String
        Get
            Return ResourceManager.GetString("Res25_Unknown", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Current() As String
        Get
            Return ResourceManager.GetString("Res26_Current", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit() As String
        Get
            Return ResourceManager.GetString("Res26_Unit", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_A() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_A", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_Ah() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_Ah", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_Bar() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_Bar", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_dB() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_dB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_dBm() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_dBm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_Deg() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_Deg", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_DegC() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_DegC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_DegF() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_DegF", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_hPa() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_hPa", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_Hz() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_Hz", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_Kohm() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_Kohm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_m() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_m", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_mA() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_mA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_min() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_ms() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_ms", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_N() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_N", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_Nm() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_Nm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_ohm() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_ohm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_p() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_p", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_Pa() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_Pa", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_Proc() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_Proc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_Roco() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_Roco", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_s() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_s", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_T() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_T", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_Ufun() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_Ufun", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_V() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_V", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_VA() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_VA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_var() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_var", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_W() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_W", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Unit_Wb() As String
        Get
            Return ResourceManager.GetString("Res26_Unit_Wb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res26_Voltage() As String
        Get
            Return ResourceManager.GetString("Res26_Voltage", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res30_O_PO1_Cnt_1() As String
        Get
            Return ResourceManager.GetString("Res30_O_PO1_Cnt_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res30_O_PO2_Cnt_2() As String
        Get
            Return ResourceManager.GetString("Res30_O_PO2_Cnt_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res30_O_PO3_Cnt_3() As String
        Get
            Return ResourceManager.GetString("Res30_O_PO3_Cnt_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res30_S_DateTime_1() As String
        Get
            Return ResourceManager.GetString("Res30_S_DateTime_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res31_Comm_DHCP() As String
        Get
            Return ResourceManager.GetString("Res31_Comm_DHCP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res31_Comm_EnterIP() As String
        Get
            Return ResourceManager.GetString("Res31_Comm_EnterIP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res31_Comm_XPORT() As String
        Get
            Return ResourceManager.GetString("Res31_Comm_XPORT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res32_NoRecording() As String
        Get
            Return ResourceManager.GetString("Res32_NoRecording", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res32_PushDelay_0() As String
        Get
            Return ResourceManager.GetString("Res32_PushDelay_0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res32_PushDelay_1() As String
        Get
            Return ResourceManager.GetString("Res32_PushDelay_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res32_PushDelay_2() As String
        Get
            Return ResourceManager.GetString("Res32_PushDelay_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res32_PushDelay_3() As String
        Get
            Return ResourceManager.GetString("Res32_PushDelay_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_A() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_A", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_Alarms() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_Alarms", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_Available() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_Available", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_B() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_B", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_Blocks() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_Blocks", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_Byte() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_Byte", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_C() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_C", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_Capacity() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_Capacity", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_D() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_D", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_KB() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_KB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_MB() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_MB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_Part() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_Part", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_RecA() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_RecA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_RecB() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_RecB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_RecC() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_RecC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_RecD() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_RecD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res33_Memory_Records() As String
        Get
            Return ResourceManager.GetString("Res33_Memory_Records", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res34_AnalogOut_BP() As String
        Get
            Return ResourceManager.GetString("Res34_AnalogOut_BP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res34_AnalogOut_Fixed() As String
        Get
            Return ResourceManager.GetString("Res34_AnalogOut_Fixed", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res34_AnPoint_Max() As String
        Get
            Return ResourceManager.GetString("Res34_AnPoint_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res34_AnPoint_Min() As String
        Get
            Return ResourceManager.GetString("Res34_AnPoint_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res34_AnPoint_Zero() As String
        Get
            Return ResourceManager.GetString("Res34_AnPoint_Zero", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res35_Alarms_Alarm() As String
        Get
            Return ResourceManager.GetString("Res35_Alarms_Alarm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res35_Alarms_Off() As String
        Get
            Return ResourceManager.GetString("Res35_Alarms_Off", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res35_Alarms_On() As String
        Get
            Return ResourceManager.GetString("Res35_Alarms_On", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res35_Alarms_PulseLen() As String
        Get
            Return ResourceManager.GetString("Res35_Alarms_PulseLen", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res36_Energy_DigPulse() As String
        Get
            Return ResourceManager.GetString("Res36_Energy_DigPulse", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res36_Energy_PulseShort() As String
        Get
            Return ResourceManager.GetString("Res36_Energy_PulseShort", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res36_Energy_Unit_Cap() As String
        Get
            Return ResourceManager.GetString("Res36_Energy_Unit_Cap", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res36_Energy_Unit_Exp() As String
        Get
            Return ResourceManager.GetString("Res36_Energy_Unit_Exp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res36_Energy_Unit_Imp() As String
        Get
            Return ResourceManager.GetString("Res36_Energy_Unit_Imp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res36_Energy_Unit_Ind() As String
        Get
            Return ResourceManager.GetString("Res36_Energy_Unit_Ind", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res36_Energy_Unit_VAh() As String
        Get
            Return ResourceManager.GetString("Res36_Energy_Unit_VAh", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res36_Energy_Unit_varh() As String
        Get
            Return ResourceManager.GetString("Res36_Energy_Unit_varh", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res36_Energy_Unit_Wh() As String
        Get
            Return ResourceManager.GetString("Res36_Energy_Unit_Wh", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res37_FPC_DO_Commands() As String
        Get
            Return ResourceManager.GetString("Res37_FPC_DO_Commands", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res37_FPC_DO_Instances() As String
        Get
            Return ResourceManager.GetString("Res37_FPC_DO_Instances", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res37_FPC_DO_Signals() As String
        Get
            Return ResourceManager.GetString("Res37_FPC_DO_Signals", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res37_FPC_Signal() As String
        Get
            Return ResourceManager.GetString("Res37_FPC_Signal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res40_Download_Complete() As String
        Get
            Return ResourceManager.GetString("Res40_Download_Complete", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res40_Download_Download() As String
        Get
            Return ResourceManager.GetString("Res40_Download_Download", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res40_Download_Downloading() As String
        Get
            Return ResourceManager.GetString("Res40_Download_Downloading", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res40_Download_Errors() As String
        Get
            Return ResourceManager.GetString("Res40_Download_Errors", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res40_Download_Res_0() As String
        Get
            Return ResourceManager.GetString("Res40_Download_Res_0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res40_Download_Res_1() As String
        Get
            Return ResourceManager.GetString("Res40_Download_Res_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res40_Download_Res_2() As String
        Get
            Return ResourceManager.GetString("Res40_Download_Res_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res40_Download_Warnings() As String
        Get
            Return ResourceManager.GetString("Res40_Download_Warnings", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Alarm_Action() As String
        Get
            Return ResourceManager.GetString("Res50_Alarm_Action", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Alarm_Beep() As String
        Get
            Return ResourceManager.GetString("Res50_Alarm_Beep", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Alarm_Condition() As String
        Get
            Return ResourceManager.GetString("Res50_Alarm_Condition", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Alarm_Enabled() As String
        Get
            Return ResourceManager.GetString("Res50_Alarm_Enabled", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Alarm_Off() As String
        Get
            Return ResourceManager.GetString("Res50_Alarm_Off", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Alarm_On() As String
        Get
            Return ResourceManager.GetString("Res50_Alarm_On", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Alarm_Relay() As String
        Get
            Return ResourceManager.GetString("Res50_Alarm_Relay", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_AnInput_Example() As String
        Get
            Return ResourceManager.GetString("Res50_AnInput_Example", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_AnInput_Exponent() As String
        Get
            Return ResourceManager.GetString("Res50_AnInput_Exponent", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_AnInput_Output() As String
        Get
            Return ResourceManager.GetString("Res50_AnInput_Output", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_AnInput_Prefix() As String
        Get
            Return ResourceManager.GetString("Res50_AnInput_Prefix", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_AnInput_Unit() As String
        Get
            Return ResourceManager.GetString("Res50_AnInput_Unit", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_AnOut_BP_X() As String
        Get
            Return ResourceManager.GetString("Res50_AnOut_BP_X", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_AnOut_BP_Y() As String
        Get
            Return ResourceManager.GetString("Res50_AnOut_BP_Y", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_AnOutput_Jumpers() As String
        Get
            Return ResourceManager.GetString("Res50_AnOutput_Jumpers", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_AnOutput_Range() As String
        Get
            Return ResourceManager.GetString("Res50_AnOutput_Range", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_AnOutput_Range_0() As String
        Get
            Return ResourceManager.GetString("Res50_AnOutput_Range_0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_AnOutput_Range_20() As String
        Get
            Return ResourceManager.GetString("Res50_AnOutput_Range_20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_AnOutput_SignalForm() As String
        Get
            Return ResourceManager.GetString("Res50_AnOutput_SignalForm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_AnOutput_ValueY() As String
        Get
            Return ResourceManager.GetString("Res50_AnOutput_ValueY", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Comm_Address() As String
        Get
            Return ResourceManager.GetString("Res50_Comm_Address", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Comm_BitRate() As String
        Get
            Return ResourceManager.GetString("Res50_Comm_BitRate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Comm_DataBits() As String
        Get
            Return ResourceManager.GetString("Res50_Comm_DataBits", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Comm_Parity() As String
        Get
            Return ResourceManager.GetString("Res50_Comm_Parity", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Comm_StopBits() As String
        Get
            Return ResourceManager.GetString("Res50_Comm_StopBits", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_DateTime_NotChange() As String
        Get
            Return ResourceManager.GetString("Res50_DateTime_NotChange", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_DateTime_NotSet() As String
        Get
            Return ResourceManager.GetString("Res50_DateTime_NotSet", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_DateTime_SetOn() As String
        Get
            Return ResourceManager.GetString("Res50_DateTime_SetOn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_DateTime_UsePC() As String
        Get
            Return ResourceManager.GetString("Res50_DateTime_UsePC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_DigLevel_Input() As String
        Get
            Return ResourceManager.GetString("Res50_DigLevel_Input", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_DigLevel_Level() As String
        Get
            Return ResourceManager.GetString("Res50_DigLevel_Level", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Energy_Abs() As String
        Get
            Return ResourceManager.GetString("Res50_Energy_Abs", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Energy_Cap() As String
        Get
            Return ResourceManager.GetString("Res50_Energy_Cap", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Energy_Ind() As String
        Get
            Return ResourceManager.GetString("Res50_Energy_Ind", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Energy_Inv() As String
        Get
            Return ResourceManager.GetString("Res50_Energy_Inv", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Energy_P() As String
        Get
            Return ResourceManager.GetString("Res50_Energy_P", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Energy_Q() As String
        Get
            Return ResourceManager.GetString("Res50_Energy_Q", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_Energy_S() As String
        Get
            Return ResourceManager.GetString("Res50_Energy_S", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_LCD_Line1() As String
        Get
            Return ResourceManager.GetString("Res50_LCD_Line1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_LCD_Line2() As String
        Get
            Return ResourceManager.GetString("Res50_LCD_Line2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_LCD_Line3() As String
        Get
            Return ResourceManager.GetString("Res50_LCD_Line3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res50_LCD_Line4() As String
        Get
            Return ResourceManager.GetString("Res50_LCD_Line4", resourceCulture)
        End Get
    End Property
End Class
