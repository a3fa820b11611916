'''<summary>
'''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Partial Friend Class Resources_en_EN

    Private Shared resourceMan As Global.System.Resources.ResourceManager

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    Friend Sub New()
        MyBase.New()
    End Sub

    '''<summary>
    '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("elSet2.Resources.en-EN", GetType(Resources_en_EN).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    '''<summary>
    '''  Überschreibt die CurrentUICulture-Eigenschaft des aktuellen Threads für alle
    '''  Ressourcenzuordnungen, die diese stark typisierte Ressourcenklasse verwenden.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    Friend Shared ReadOnly Property Res00_Edition_3() As String
        Get
            Return ResourceManager.GetString("Res00_Edition_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Edition_Loading() As String
        Get
            Return ResourceManager.GetString("Res00_Edition_Loading", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Edition_Professional() As String
        Get
            Return ResourceManager.GetString("Res00_Edition_Professional", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Edition_Standard() As String
        Get
            Return ResourceManager.GetString("Res00_Edition_Standard", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Edition_Studio() As String
        Get
            Return ResourceManager.GetString("Res00_Edition_Studio", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Edition_StudioPro() As String
        Get
            Return ResourceManager.GetString("Res00_Edition_StudioPro", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Edition_Version() As String
        Get
            Return ResourceManager.GetString("Res00_Edition_Version", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Group_CI() As String
        Get
            Return ResourceManager.GetString("Res00_Group_CI", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Group_EM() As String
        Get
            Return ResourceManager.GetString("Res00_Group_EM", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Group_FPC() As String
        Get
            Return ResourceManager.GetString("Res00_Group_FPC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Group_MAVO() As String
        Get
            Return ResourceManager.GetString("Res00_Group_MAVO", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Group_MC() As String
        Get
            Return ResourceManager.GetString("Res00_Group_MC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Group_MIQ() As String
        Get
            Return ResourceManager.GetString("Res00_Group_MIQ", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Group_MT() As String
        Get
            Return ResourceManager.GetString("Res00_Group_MT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Group_SWITCH() As String
        Get
            Return ResourceManager.GetString("Res00_Group_SWITCH", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Language_1() As String
        Get
            Return ResourceManager.GetString("Res00_Language_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Language_2() As String
        Get
            Return ResourceManager.GetString("Res00_Language_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Language_3() As String
        Get
            Return ResourceManager.GetString("Res00_Language_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Language_4() As String
        Get
            Return ResourceManager.GetString("Res00_Language_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Language_5() As String
        Get
            Return ResourceManager.GetString("Res00_Language_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Language_6() As String
        Get
            Return ResourceManager.GetString("Res00_Language_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Language_7() As String
        Get
            Return ResourceManager.GetString("Res00_Language_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Language_8() As String
        Get
            Return ResourceManager.GetString("Res00_Language_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Language_99() As String
        Get
            Return ResourceManager.GetString("Res00_Language_99", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Man_() As String
        Get
            Return ResourceManager.GetString("Res00_Man_", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Man_Al() As String
        Get
            Return ResourceManager.GetString("Res00_Man_Al", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Man_Cr() As String
        Get
            Return ResourceManager.GetString("Res00_Man_Cr", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Man_De() As String
        Get
            Return ResourceManager.GetString("Res00_Man_De", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Man_Is() As String
        Get
            Return ResourceManager.GetString("Res00_Man_Is", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res00_Man_Mw() As String
        Get
            Return ResourceManager.GetString("Res00_Man_Mw", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res01_00_All() As String
        Get
            Return ResourceManager.GetString("Res01_00_All", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res01_00_And() As String
        Get
            Return ResourceManager.GetString("Res01_00_And", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res01_00_Char() As String
        Get
            Return ResourceManager.GetString("Res01_00_Char", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res01_00_Div() As String
        Get
            Return ResourceManager.GetString("Res01_00_Div", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res01_00_Equal() As String
        Get
            Return ResourceManager.GetString("Res01_00_Equal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res01_00_Error() As String
        Get
            Return ResourceManager.GetString("Res01_00_Error", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res01_00_IF() As String
        Get
            Return ResourceManager.GetString("Res01_00_IF", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res01_00_Max() As String
        Get
            Return ResourceManager.GetString("Res01_00_Max", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res01_00_Min() As String
        Get
            Return ResourceManager.GetString("Res01_00_Min", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res01_00_Minus() As String
        Get
            Return ResourceManager.GetString("Res01_00_Minus", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res01_00_Page() As String
        Get
            Return ResourceManager.GetString("Res01_00_Page", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res01_00_Password() As String
        Get
            Return ResourceManager.GetString("Res01_00_Password", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res01_00_Percent() As String
        Get
            Return ResourceManager.GetString("Res01_00_Percent", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res01_00_PercentNominal() As String
        Get
            Return ResourceManager.GetString("Res01_00_PercentNominal", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res01_00_Plus() As String
        Get
            Return ResourceManager.GetString("Res01_00_Plus", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res01_00_To() As String
        Get
            Return ResourceManager.GetString("Res01_00_To", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_Button_SaveAs() As String
        Get
            Return ResourceManager.GetString("Res10_Button_SaveAs", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_0() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_1() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_2() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_2_1() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_2_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_2_2() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_2_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_3() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_3_1() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_3_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_3_2() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_3_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_3_21() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_3_21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_4() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_4_1() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_4_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_4_2() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_4_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_4_3() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_4_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_5() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_5_1() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_5_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_5_2() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_5_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_5_3() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_5_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_5_4() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_5_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_5_5() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_5_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_5_6() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_5_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_5_FileSize() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_5_FileSize", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_5_TimeLeft() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_5_TimeLeft", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_6() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B1() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B10() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B11() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B12() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B13() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B2() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B20() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B3() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B3_10() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B3_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B3_11() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B3_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B3_12() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B3_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B3_13() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B3_13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B3_20() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B3_20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B3_21() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B3_21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B3_22() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B3_22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B3_30() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B3_30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B3_31() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B3_31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B3_41() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B3_41", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B4() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B5() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B6() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B7() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B8() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_B9() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_B9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_L1() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_L1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_L2() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_L2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_L2_TT() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_L2_TT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_L22() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_L22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_L23() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_L23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_L24() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_L24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_L25() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_L25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_L3() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_L3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M0() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M01() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M1() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M10() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M2() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M20() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M21() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M22() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M23() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M24() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M25() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M26() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M27() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M3() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M30() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M31() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M32() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M32", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M33() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M33", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M4() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M40() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M40", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M41() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M41", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M42() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M42", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M5() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M6() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M6a() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M6a", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M7() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M8() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_M9() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_M9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_MDI_S1() As String
        Get
            Return ResourceManager.GetString("Res10_MDI_S1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_Meas_CopySeparate() As String
        Get
            Return ResourceManager.GetString("Res10_Meas_CopySeparate", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_Meas_ExtRelOff() As String
        Get
            Return ResourceManager.GetString("Res10_Meas_ExtRelOff", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_Meas_ExtRelOn() As String
        Get
            Return ResourceManager.GetString("Res10_Meas_ExtRelOn", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_Meas_Hold() As String
        Get
            Return ResourceManager.GetString("Res10_Meas_Hold", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_Meas_ResetAlarms() As String
        Get
            Return ResourceManager.GetString("Res10_Meas_ResetAlarms", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_Meas_ResetMinMax() As String
        Get
            Return ResourceManager.GetString("Res10_Meas_ResetMinMax", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_Meass_Graphic() As String
        Get
            Return ResourceManager.GetString("Res10_Meass_Graphic", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_Meass_Options() As String
        Get
            Return ResourceManager.GetString("Res10_Meass_Options", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_Meass_Recorder() As String
        Get
            Return ResourceManager.GetString("Res10_Meass_Recorder", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_Meass_Start() As String
        Get
            Return ResourceManager.GetString("Res10_Meass_Start", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_Meass_Stop() As String
        Get
            Return ResourceManager.GetString("Res10_Meass_Stop", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_Meass_Table() As String
        Get
            Return ResourceManager.GetString("Res10_Meass_Table", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res10_Sett_DownloadGroup() As String
        Get
            Return ResourceManager.GetString("Res10_Sett_DownloadGroup", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_01() As String
        Get
            Return ResourceManager.GetString("Res11_Button_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_02() As String
        Get
            Return ResourceManager.GetString("Res11_Button_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_03() As String
        Get
            Return ResourceManager.GetString("Res11_Button_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_04() As String
        Get
            Return ResourceManager.GetString("Res11_Button_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_05() As String
        Get
            Return ResourceManager.GetString("Res11_Button_05", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_06() As String
        Get
            Return ResourceManager.GetString("Res11_Button_06", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_07() As String
        Get
            Return ResourceManager.GetString("Res11_Button_07", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_08() As String
        Get
            Return ResourceManager.GetString("Res11_Button_08", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_09() As String
        Get
            Return ResourceManager.GetString("Res11_Button_09", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_10() As String
        Get
            Return ResourceManager.GetString("Res11_Button_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_11() As String
        Get
            Return ResourceManager.GetString("Res11_Button_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_12() As String
        Get
            Return ResourceManager.GetString("Res11_Button_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_13() As String
        Get
            Return ResourceManager.GetString("Res11_Button_13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_14() As String
        Get
            Return ResourceManager.GetString("Res11_Button_14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_15() As String
        Get
            Return ResourceManager.GetString("Res11_Button_15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_16() As String
        Get
            Return ResourceManager.GetString("Res11_Button_16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_17() As String
        Get
            Return ResourceManager.GetString("Res11_Button_17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_18() As String
        Get
            Return ResourceManager.GetString("Res11_Button_18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_19() As String
        Get
            Return ResourceManager.GetString("Res11_Button_19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_20() As String
        Get
            Return ResourceManager.GetString("Res11_Button_20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_21() As String
        Get
            Return ResourceManager.GetString("Res11_Button_21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_22() As String
        Get
            Return ResourceManager.GetString("Res11_Button_22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_23() As String
        Get
            Return ResourceManager.GetString("Res11_Button_23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_24() As String
        Get
            Return ResourceManager.GetString("Res11_Button_24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_25() As String
        Get
            Return ResourceManager.GetString("Res11_Button_25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_26() As String
        Get
            Return ResourceManager.GetString("Res11_Button_26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_27() As String
        Get
            Return ResourceManager.GetString("Res11_Button_27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_28() As String
        Get
            Return ResourceManager.GetString("Res11_Button_28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_29() As String
        Get
            Return ResourceManager.GetString("Res11_Button_29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_30() As String
        Get
            Return ResourceManager.GetString("Res11_Button_30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_31() As String
        Get
            Return ResourceManager.GetString("Res11_Button_31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_35() As String
        Get
            Return ResourceManager.GetString("Res11_Button_35", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_36() As String
        Get
            Return ResourceManager.GetString("Res11_Button_36", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_37() As String
        Get
            Return ResourceManager.GetString("Res11_Button_37", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_38() As String
        Get
            Return ResourceManager.GetString("Res11_Button_38", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_ChangeFolder() As String
        Get
            Return ResourceManager.GetString("Res11_Button_ChangeFolder", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_Clear() As String
        Get
            Return ResourceManager.GetString("Res11_Button_Clear", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_ClearAll() As String
        Get
            Return ResourceManager.GetString("Res11_Button_ClearAll", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_CreateReport() As String
        Get
            Return ResourceManager.GetString("Res11_Button_CreateReport", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_DefaultFolder() As String
        Get
            Return ResourceManager.GetString("Res11_Button_DefaultFolder", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_DeleteSelected() As String
        Get
            Return ResourceManager.GetString("Res11_Button_DeleteSelected", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_Download() As String
        Get
            Return ResourceManager.GetString("Res11_Button_Download", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_DownloadChanges() As String
        Get
            Return ResourceManager.GetString("Res11_Button_DownloadChanges", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_DownloadSelected() As String
        Get
            Return ResourceManager.GetString("Res11_Button_DownloadSelected", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_Format() As String
        Get
            Return ResourceManager.GetString("Res11_Button_Format", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_Groups() As String
        Get
            Return ResourceManager.GetString("Res11_Button_Groups", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_New() As String
        Get
            Return ResourceManager.GetString("Res11_Button_New", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_NextDay() As String
        Get
            Return ResourceManager.GetString("Res11_Button_NextDay", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_PreviousDay() As String
        Get
            Return ResourceManager.GetString("Res11_Button_PreviousDay", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_Profiles() As String
        Get
            Return ResourceManager.GetString("Res11_Button_Profiles", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_Read() As String
        Get
            Return ResourceManager.GetString("Res11_Button_Read", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_TestConnection() As String
        Get
            Return ResourceManager.GetString("Res11_Button_TestConnection", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res11_Button_Update() As String
        Get
            Return ResourceManager.GetString("Res11_Button_Update", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_01() As String
        Get
            Return ResourceManager.GetString("Res12_Time_01", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_02() As String
        Get
            Return ResourceManager.GetString("Res12_Time_02", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_03() As String
        Get
            Return ResourceManager.GetString("Res12_Time_03", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_04() As String
        Get
            Return ResourceManager.GetString("Res12_Time_04", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_05() As String
        Get
            Return ResourceManager.GetString("Res12_Time_05", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_06() As String
        Get
            Return ResourceManager.GetString("Res12_Time_06", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_07() As String
        Get
            Return ResourceManager.GetString("Res12_Time_07", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_08() As String
        Get
            Return ResourceManager.GetString("Res12_Time_08", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_09() As String
        Get
            Return ResourceManager.GetString("Res12_Time_09", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_10() As String
        Get
            Return ResourceManager.GetString("Res12_Time_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_11() As String
        Get
            Return ResourceManager.GetString("Res12_Time_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_12() As String
        Get
            Return ResourceManager.GetString("Res12_Time_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_13() As String
        Get
            Return ResourceManager.GetString("Res12_Time_13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_14() As String
        Get
            Return ResourceManager.GetString("Res12_Time_14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_15() As String
        Get
            Return ResourceManager.GetString("Res12_Time_15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_16() As String
        Get
            Return ResourceManager.GetString("Res12_Time_16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_17() As String
        Get
            Return ResourceManager.GetString("Res12_Time_17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_18() As String
        Get
            Return ResourceManager.GetString("Res12_Time_18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Res12_Time_19() As String
        Get
            Return ResourceManager.GetString("Res12_Time_19", resourceCulture)
        End Get
    End Property
End Class
