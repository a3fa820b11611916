Option Strict On
Option Explicit On

Imports System

'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
Partial Friend Class Resources_deu_DE

    Friend Shared ReadOnly Property Res12_Time_20() As String
        Get
            Return ResourceManager.GetString("Res12_Time_20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_21() As String
        Get
            Return ResourceManager.GetString("Res12_Time_21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_22() As String
        Get
            Return ResourceManager.GetString("Res12_Time_22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_23() As String
        Get
            Return ResourceManager.GetString("Res12_Time_23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_24() As String
        Get
            Return ResourceManager.GetString("Res12_Time_24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_25() As String
        Get
            Return ResourceManager.GetString("Res12_Time_25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_26() As String
        Get
            Return ResourceManager.GetString("Res12_Time_26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_50() As String
        Get
            Return ResourceManager.GetString("Res12_Time_50", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_51() As String
        Get
            Return ResourceManager.GetString("Res12_Time_51", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_60() As String
        Get
            Return ResourceManager.GetString("Res12_Time_60", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_61() As String
        Get
            Return ResourceManager.GetString("Res12_Time_61", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_Duration() As String
        Get
            Return ResourceManager.GetString("Res12_Time_Duration", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_End() As String
        Get
            Return ResourceManager.GetString("Res12_Time_End", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_ms() As String
        Get
            Return ResourceManager.GetString("Res12_Time_ms", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_Start() As String
        Get
            Return ResourceManager.GetString("Res12_Time_Start", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_00() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_00", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_01() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_02() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_03() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_04() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_05() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_05", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_06() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_06", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_07() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_07", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_08() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_08", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_09() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_09", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_10() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_10_Short() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_10_Short", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_11() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_12() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_AddMyFav() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_AddMyFav", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_Address() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_Address", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_BitRate() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_BitRate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_Browsing() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_Browsing", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_Comm() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_Comm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_Communication() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_Communication", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_Description() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_Description", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_DHCP() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_DHCP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_General() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_General", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_Ip() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_Ip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_IpAddress() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_IpAddress", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_IpAddressPC() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_IpAddressPC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_IpPort() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_IpPort", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_Location() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_Location", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_MAC() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_MAC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_Modbus() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_Modbus", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_Parity() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_Parity", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_SerNo() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_SerNo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_SoftVer() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_SoftVer", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_SoftVerEth() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_SoftVerEth", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_SoftVerTFT() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_SoftVerTFT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_StopBit() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_StopBit", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_SubNetPC() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_SubNetPC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res13_frmDevices_Type() As String
        Get
            Return ResourceManager.GetString("Res13_frmDevices_Type", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res14_frmSettings_01() As String
        Get
            Return ResourceManager.GetString("Res14_frmSettings_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res14_frmSettings_02() As String
        Get
            Return ResourceManager.GetString("Res14_frmSettings_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res14_frmSettings_ReadMore() As String
        Get
            Return ResourceManager.GetString("Res14_frmSettings_ReadMore", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_Add() As String
        Get
            Return ResourceManager.GetString("Res15_Status_Add", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_Alarms() As String
        Get
            Return ResourceManager.GetString("Res15_Status_Alarms", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_Convert() As String
        Get
            Return ResourceManager.GetString("Res15_Status_Convert", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_DeletingFiles() As String
        Get
            Return ResourceManager.GetString("Res15_Status_DeletingFiles", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_Downloading() As String
        Get
            Return ResourceManager.GetString("Res15_Status_Downloading", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_Export() As String
        Get
            Return ResourceManager.GetString("Res15_Status_Export", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_File() As String
        Get
            Return ResourceManager.GetString("Res15_Status_File", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_Filter() As String
        Get
            Return ResourceManager.GetString("Res15_Status_Filter", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_Open() As String
        Get
            Return ResourceManager.GetString("Res15_Status_Open", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_OpenFile() As String
        Get
            Return ResourceManager.GetString("Res15_Status_OpenFile", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_Overall() As String
        Get
            Return ResourceManager.GetString("Res15_Status_Overall", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_PercentOf() As String
        Get
            Return ResourceManager.GetString("Res15_Status_PercentOf", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_Preparing() As String
        Get
            Return ResourceManager.GetString("Res15_Status_Preparing", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_Q_Data() As String
        Get
            Return ResourceManager.GetString("Res15_Status_Q_Data", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_Q_Report() As String
        Get
            Return ResourceManager.GetString("Res15_Status_Q_Report", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_Read() As String
        Get
            Return ResourceManager.GetString("Res15_Status_Read", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_ReadSett() As String
        Get
            Return ResourceManager.GetString("Res15_Status_ReadSett", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_RecordsA() As String
        Get
            Return ResourceManager.GetString("Res15_Status_RecordsA", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_RecordsB() As String
        Get
            Return ResourceManager.GetString("Res15_Status_RecordsB", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_RecordsC() As String
        Get
            Return ResourceManager.GetString("Res15_Status_RecordsC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_RecordsD() As String
        Get
            Return ResourceManager.GetString("Res15_Status_RecordsD", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_Save() As String
        Get
            Return ResourceManager.GetString("Res15_Status_Save", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_SearchingFiles() As String
        Get
            Return ResourceManager.GetString("Res15_Status_SearchingFiles", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_TimeLeft() As String
        Get
            Return ResourceManager.GetString("Res15_Status_TimeLeft", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_TimeUsed() As String
        Get
            Return ResourceManager.GetString("Res15_Status_TimeUsed", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res15_Status_Upload() As String
        Get
            Return ResourceManager.GetString("Res15_Status_Upload", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Comm() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Comm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Desc() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Desc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Device() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Device", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Ext_All() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Ext_All", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Ext_dat() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Ext_dat", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Ext_dd2() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Ext_dd2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Ext_MMC() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Ext_MMC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Ext_msf() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Ext_msf", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Ext_pdf() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Ext_pdf", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Ext_pqd() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Ext_pqd", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Ext_xls() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Ext_xls", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Ext1_Date() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Ext1_Date", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Ext1_FromDate() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Ext1_FromDate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Ext1_NewFiles() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Ext1_NewFiles", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Ext1_NotOnPc() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Ext1_NotOnPc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Ext1_Today() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Ext1_Today", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtFtp_AllGroups() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtFtp_AllGroups", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtFtp_PQLog() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtFtp_PQLog", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtFtp_TrgCmb() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtFtp_TrgCmb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtFtp_TrgExt() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtFtp_TrgExt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtFtp_TrgPq() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtFtp_TrgPq", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtFtp_TrgTr() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtFtp_TrgTr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtFtp_TrLog() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtFtp_TrLog", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtFtp_TrLog1() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtFtp_TrLog1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtFtp_TrLog2() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtFtp_TrLog2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtFtp_TrLog3() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtFtp_TrLog3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtFtp_TrLog4() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtFtp_TrLog4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtFtp_TrLogAll() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtFtp_TrLogAll", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtSub_Cmb() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtSub_Cmb", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtSub_Comm() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtSub_Comm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtSub_Curr() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtSub_Curr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtSub_Dig() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtSub_Dig", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtSub_Dip() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtSub_Dip", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtSub_Eth() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtSub_Eth", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtSub_Inrush() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtSub_Inrush", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtSub_Inter() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtSub_Inter", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtSub_InterEnd() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtSub_InterEnd", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtSub_Rec() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtSub_Rec", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtSub_Rvc() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtSub_Rvc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtSub_Swell() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtSub_Swell", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_ExtSub_Volt() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_ExtSub_Volt", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Files() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Files", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Filter() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Filter", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Folder() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Folder", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_FtpAccess() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_FtpAccess", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_FtpDownload() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_FtpDownload", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_FtpPassword() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_FtpPassword", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_FtpServer() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_FtpServer", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_FtpUsername() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_FtpUsername", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Group() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Group", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Group1() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Group1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_GroupNotSet() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_GroupNotSet", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Groups() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Groups", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Host() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Host", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_LevelUp() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_LevelUp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Loc() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Loc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Login() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Login", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Modified() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Modified", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_MyNet() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_MyNet", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Name() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Name", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Path() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Path", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_PC() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_PC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Properties() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Properties", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_RefreshComm() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_RefreshComm", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_RefreshList() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_RefreshList", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Source() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Source", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_Type() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_Type", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_UploadUpgrade() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_UploadUpgrade", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res16_MyDev_YearSubFolder() As String
        Get
            Return ResourceManager.GetString("Res16_MyDev_YearSubFolder", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res18_FpcDigOut_Assigned() As String
        Get
            Return ResourceManager.GetString("Res18_FpcDigOut_Assigned", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res18_FpcDigOut_Blinking() As String
        Get
            Return ResourceManager.GetString("Res18_FpcDigOut_Blinking", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res18_FpcDigOut_C1() As String
        Get
            Return ResourceManager.GetString("Res18_FpcDigOut_C1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res18_FpcDigOut_C2() As String
        Get
            Return ResourceManager.GetString("Res18_FpcDigOut_C2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res18_FpcDigOut_Latched() As String
        Get
            Return ResourceManager.GetString("Res18_FpcDigOut_Latched", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res18_FpcDigOut_NonLatched() As String
        Get
            Return ResourceManager.GetString("Res18_FpcDigOut_NonLatched", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res18_FpcDigOut_NotSet() As String
        Get
            Return ResourceManager.GetString("Res18_FpcDigOut_NotSet", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res18_FpcDigOut_Pulse() As String
        Get
            Return ResourceManager.GetString("Res18_FpcDigOut_Pulse", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res18_FpcDigOut_R() As String
        Get
            Return ResourceManager.GetString("Res18_FpcDigOut_R", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res18_FpcDigOut_T() As String
        Get
            Return ResourceManager.GetString("Res18_FpcDigOut_T", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res19_FrmPassword_Pass() As String
        Get
            Return ResourceManager.GetString("Res19_FrmPassword_Pass", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res19_FrmPassword_PassL1() As String
        Get
            Return ResourceManager.GetString("Res19_FrmPassword_PassL1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res19_FrmPassword_PassL2() As String
        Get
            Return ResourceManager.GetString("Res19_FrmPassword_PassL2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res20_Frm_About_01() As String
        Get
            Return ResourceManager.GetString("Res20_Frm_About_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res20_Frm_About_02() As String
        Get
            Return ResourceManager.GetString("Res20_Frm_About_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res20_Frm_About_03() As String
        Get
            Return ResourceManager.GetString("Res20_Frm_About_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res20_Frm_About_04() As String
        Get
            Return ResourceManager.GetString("Res20_Frm_About_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res20_Frm_About_05() As String
        Get
            Return ResourceManager.GetString("Res20_Frm_About_05", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_00() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_00", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_01() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_02() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_03() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_04() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_05() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_05", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_06() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_06", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_07() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_07", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_10() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_11() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_20() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_21() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_22() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_23() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_24() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_25() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_26() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_27() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_30() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_31() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_50() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_50", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_51() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_51", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_52() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_52", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_53() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_53", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_54() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_54", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_55() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_55", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_56() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_56", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_57() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_57", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_58() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_58", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res21_Frm_Options_60_MAVO_View() As String
        Get
            Return ResourceManager.GetString("Res21_Frm_Options_60_MAVO-View", resourceCulture)
        End Get
    End Property
End Class
