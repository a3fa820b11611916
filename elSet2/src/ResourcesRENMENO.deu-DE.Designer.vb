
'''<summary>
'''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Partial Friend Class ResourcesRENMENO_deu_DE
    
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        MyBase.New
    End Sub
    
    '''<summary>
    '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("elSet2.ResourcesRENMENO.deu-DE", GetType(ResourcesRENMENO_deu_DE).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property
    
    '''<summary>
    '''  Überschreibt die CurrentUICulture-Eigenschaft des aktuellen Threads für alle
    '''  Ressourcenzuordnungen, die diese stark typisierte Ressourcenklasse verwenden.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property
    
    Friend Shared ReadOnly Property Group_AlGr1() As String
        Get
            Return ResourceManager.GetString("Group_AlGr1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_AlGr2() As String
        Get
            Return ResourceManager.GetString("Group_AlGr2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_AlGr3() As String
        Get
            Return ResourceManager.GetString("Group_AlGr3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_AlGr4() As String
        Get
            Return ResourceManager.GetString("Group_AlGr4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_AnIn() As String
        Get
            Return ResourceManager.GetString("Group_AnIn", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_AnIn1() As String
        Get
            Return ResourceManager.GetString("Group_AnIn1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_AnIn2() As String
        Get
            Return ResourceManager.GetString("Group_AnIn2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_AnIn3() As String
        Get
            Return ResourceManager.GetString("Group_AnIn3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_AnIn4() As String
        Get
            Return ResourceManager.GetString("Group_AnIn4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_AnOut() As String
        Get
            Return ResourceManager.GetString("Group_AnOut", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Cnt_p() As String
        Get
            Return ResourceManager.GetString("Group_Cnt_p", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Cnt_s() As String
        Get
            Return ResourceManager.GetString("Group_Cnt_s", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_DateTime() As String
        Get
            Return ResourceManager.GetString("Group_DateTime", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_DigIn() As String
        Get
            Return ResourceManager.GetString("Group_DigIn", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_DigIO() As String
        Get
            Return ResourceManager.GetString("Group_DigIO", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_DigOut() As String
        Get
            Return ResourceManager.GetString("Group_DigOut", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Dips() As String
        Get
            Return ResourceManager.GetString("Group_Dips", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_dPF() As String
        Get
            Return ResourceManager.GetString("Group_dPF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_E() As String
        Get
            Return ResourceManager.GetString("Group_E", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_E_Cost() As String
        Get
            Return ResourceManager.GetString("Group_E_Cost", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_f() As String
        Get
            Return ResourceManager.GetString("Group_f", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_f1() As String
        Get
            Return ResourceManager.GetString("Group_f1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_f2() As String
        Get
            Return ResourceManager.GetString("Group_f2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Factors_I() As String
        Get
            Return ResourceManager.GetString("Group_Factors_I", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Factors_U() As String
        Get
            Return ResourceManager.GetString("Group_Factors_U", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_fi() As String
        Get
            Return ResourceManager.GetString("Group_fi", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Func() As String
        Get
            Return ResourceManager.GetString("Group_Func", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Har() As String
        Get
            Return ResourceManager.GetString("Group_Har", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Har_I() As String
        Get
            Return ResourceManager.GetString("Group_Har_I", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Har_Up() As String
        Get
            Return ResourceManager.GetString("Group_Har_Up", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Har_Upp() As String
        Get
            Return ResourceManager.GetString("Group_Har_Upp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_HarBase() As String
        Get
            Return ResourceManager.GetString("Group_HarBase", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_I() As String
        Get
            Return ResourceManager.GetString("Group_I", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_I_Dir() As String
        Get
            Return ResourceManager.GetString("Group_I_Dir", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_I_fi() As String
        Get
            Return ResourceManager.GetString("Group_I_fi", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Idc() As String
        Get
            Return ResourceManager.GetString("Group_Idc", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_iHar_I() As String
        Get
            Return ResourceManager.GetString("Group_iHar_I", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_iHar_Up() As String
        Get
            Return ResourceManager.GetString("Group_iHar_Up", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_iHar_Upp() As String
        Get
            Return ResourceManager.GetString("Group_iHar_Upp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_iHarBase() As String
        Get
            Return ResourceManager.GetString("Group_iHarBase", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_InOut() As String
        Get
            Return ResourceManager.GetString("Group_InOut", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_InOutAB() As String
        Get
            Return ResourceManager.GetString("Group_InOutAB", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_InOutC() As String
        Get
            Return ResourceManager.GetString("Group_InOutC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Inst1() As String
        Get
            Return ResourceManager.GetString("Group_Inst1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Inst2() As String
        Get
            Return ResourceManager.GetString("Group_Inst2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Inst3() As String
        Get
            Return ResourceManager.GetString("Group_Inst3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Inst4() As String
        Get
            Return ResourceManager.GetString("Group_Inst4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Isig() As String
        Get
            Return ResourceManager.GetString("Group_Isig", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Iu() As String
        Get
            Return ResourceManager.GetString("Group_Iu", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_LogIn() As String
        Get
            Return ResourceManager.GetString("Group_LogIn", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_LongInt() As String
        Get
            Return ResourceManager.GetString("Group_LongInt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_MD_D() As String
        Get
            Return ResourceManager.GetString("Group_MD_D", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_MD_R() As String
        Get
            Return ResourceManager.GetString("Group_MD_R", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_OverV() As String
        Get
            Return ResourceManager.GetString("Group_OverV", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_P() As String
        Get
            Return ResourceManager.GetString("Group_P", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_PA() As String
        Get
            Return ResourceManager.GetString("Group_PA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_PF() As String
        Get
            Return ResourceManager.GetString("Group_PF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Pf5() As String
        Get
            Return ResourceManager.GetString("Group_Pf5", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_PFCI() As String
        Get
            Return ResourceManager.GetString("Group_PFCI", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_PhShft() As String
        Get
            Return ResourceManager.GetString("Group_PhShft", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Pload() As String
        Get
            Return ResourceManager.GetString("Group_Pload", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Plt() As String
        Get
            Return ResourceManager.GetString("Group_Plt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Plt1() As String
        Get
            Return ResourceManager.GetString("Group_Plt1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Power() As String
        Get
            Return ResourceManager.GetString("Group_Power", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Probe1() As String
        Get
            Return ResourceManager.GetString("Group_Probe1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Probe2() As String
        Get
            Return ResourceManager.GetString("Group_Probe2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Probe3() As String
        Get
            Return ResourceManager.GetString("Group_Probe3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Probe4() As String
        Get
            Return ResourceManager.GetString("Group_Probe4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Probe5() As String
        Get
            Return ResourceManager.GetString("Group_Probe5", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Probe6() As String
        Get
            Return ResourceManager.GetString("Group_Probe6", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Probe7() As String
        Get
            Return ResourceManager.GetString("Group_Probe7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Probe8() As String
        Get
            Return ResourceManager.GetString("Group_Probe8", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Protection() As String
        Get
            Return ResourceManager.GetString("Group_Protection", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Pst() As String
        Get
            Return ResourceManager.GetString("Group_Pst", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Pst1() As String
        Get
            Return ResourceManager.GetString("Group_Pst1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Q() As String
        Get
            Return ResourceManager.GetString("Group_Q", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Q1() As String
        Get
            Return ResourceManager.GetString("Group_Q1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Qb() As String
        Get
            Return ResourceManager.GetString("Group_Qb", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_QD() As String
        Get
            Return ResourceManager.GetString("Group_QD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Quality() As String
        Get
            Return ResourceManager.GetString("Group_Quality", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_R() As String
        Get
            Return ResourceManager.GetString("Group_R", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_RVC() As String
        Get
            Return ResourceManager.GetString("Group_RVC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_S() As String
        Get
            Return ResourceManager.GetString("Group_S", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_ShortInt() As String
        Get
            Return ResourceManager.GetString("Group_ShortInt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Stat() As String
        Get
            Return ResourceManager.GetString("Group_Stat", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_SymComp() As String
        Get
            Return ResourceManager.GetString("Group_SymComp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_T() As String
        Get
            Return ResourceManager.GetString("Group_T", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_T_C() As String
        Get
            Return ResourceManager.GetString("Group_T_C", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_T_F() As String
        Get
            Return ResourceManager.GetString("Group_T_F", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Tamp() As String
        Get
            Return ResourceManager.GetString("Group_Tamp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_TDD_I() As String
        Get
            Return ResourceManager.GetString("Group_TDD_I", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_THD() As String
        Get
            Return ResourceManager.GetString("Group_THD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_THD_I() As String
        Get
            Return ResourceManager.GetString("Group_THD_I", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_THD_Up() As String
        Get
            Return ResourceManager.GetString("Group_THD_Up", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_THD_Upp() As String
        Get
            Return ResourceManager.GetString("Group_THD_Upp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_U_fi() As String
        Get
            Return ResourceManager.GetString("Group_U_fi", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Udc() As String
        Get
            Return ResourceManager.GetString("Group_Udc", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Uod() As String
        Get
            Return ResourceManager.GetString("Group_Uod", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Up() As String
        Get
            Return ResourceManager.GetString("Group_Up", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Upp() As String
        Get
            Return ResourceManager.GetString("Group_Upp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Usig() As String
        Get
            Return ResourceManager.GetString("Group_Usig", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Uu() As String
        Get
            Return ResourceManager.GetString("Group_Uu", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Uud() As String
        Get
            Return ResourceManager.GetString("Group_Uud", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Volt1() As String
        Get
            Return ResourceManager.GetString("Group_Volt1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Group_Volt2() As String
        Get
            Return ResourceManager.GetString("Group_Volt2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev1() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev10() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev10", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev11() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev11", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev12() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev12", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev13() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev13", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev14() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev14", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev15() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev15", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev16() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev16", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev17() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev17", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev18() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev18", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev19() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev19", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev2() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev20() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev20", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev21() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev21", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev22() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev22", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev23() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev23", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev24() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev24", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev25() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev25", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev26() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev26", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev27() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev27", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev28() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev28", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev29() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev29", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev3() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev30() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev30", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev31() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev31", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev32() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev32", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev4() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev5() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev5", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev6() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev6", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev7() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev8() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev8", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Ev9() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Ev9", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Rec() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Rec", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Al_Reset() As String
        Get
            Return ResourceManager.GetString("Meas_Al_Reset", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_AlFlag_1() As String
        Get
            Return ResourceManager.GetString("Meas_AlFlag_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_AlFlag_2() As String
        Get
            Return ResourceManager.GetString("Meas_AlFlag_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_AnIn_1() As String
        Get
            Return ResourceManager.GetString("Meas_AnIn_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_AnIn_2() As String
        Get
            Return ResourceManager.GetString("Meas_AnIn_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_AnIn_3() As String
        Get
            Return ResourceManager.GetString("Meas_AnIn_3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_AnIn_4() As String
        Get
            Return ResourceManager.GetString("Meas_AnIn_4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_AnOut_1() As String
        Get
            Return ResourceManager.GetString("Meas_AnOut_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_AnOut_2() As String
        Get
            Return ResourceManager.GetString("Meas_AnOut_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_AnOut_3() As String
        Get
            Return ResourceManager.GetString("Meas_AnOut_3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_AnOut_4() As String
        Get
            Return ResourceManager.GetString("Meas_AnOut_4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_AT() As String
        Get
            Return ResourceManager.GetString("Meas_AT", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Bat() As String
        Get
            Return ResourceManager.GetString("Meas_Bat", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_1() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_1_Scal() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_1_Scal", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_1_Snap() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_1_Snap", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_1_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_1_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_2() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_2_Scal() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_2_Scal", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_2_Snap() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_2_Snap", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_2_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_2_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_3() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_3_Scal() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_3_Scal", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_3_Snap() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_3_Snap", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_3_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_3_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_4() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_4_Scal() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_4_Scal", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_4_Snap() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_4_Snap", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_4_Time() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_4_Time", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cnt_Stat() As String
        Get
            Return ResourceManager.GetString("Meas_Cnt_Stat", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_CntS_1_Snap() As String
        Get
            Return ResourceManager.GetString("Meas_CntS_1_Snap", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_CntS_2_Snap() As String
        Get
            Return ResourceManager.GetString("Meas_CntS_2_Snap", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_CntS_3_Snap() As String
        Get
            Return ResourceManager.GetString("Meas_CntS_3_Snap", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_CntS_4_Snap() As String
        Get
            Return ResourceManager.GetString("Meas_CntS_4_Snap", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_CRC_Stat() As String
        Get
            Return ResourceManager.GetString("Meas_CRC_Stat", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_CREST_I1() As String
        Get
            Return ResourceManager.GetString("Meas_CREST_I1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_CREST_I2() As String
        Get
            Return ResourceManager.GetString("Meas_CREST_I2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_CREST_I3() As String
        Get
            Return ResourceManager.GetString("Meas_CREST_I3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_CREST_U1() As String
        Get
            Return ResourceManager.GetString("Meas_CREST_U1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_CREST_U12() As String
        Get
            Return ResourceManager.GetString("Meas_CREST_U12", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_CREST_U2() As String
        Get
            Return ResourceManager.GetString("Meas_CREST_U2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_CREST_U23() As String
        Get
            Return ResourceManager.GetString("Meas_CREST_U23", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_CREST_U3() As String
        Get
            Return ResourceManager.GetString("Meas_CREST_U3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_CREST_U31() As String
        Get
            Return ResourceManager.GetString("Meas_CREST_U31", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Cur() As String
        Get
            Return ResourceManager.GetString("Meas_Cur", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DC_U1() As String
        Get
            Return ResourceManager.GetString("Meas_DC_U1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DC_U12() As String
        Get
            Return ResourceManager.GetString("Meas_DC_U12", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DC_U2() As String
        Get
            Return ResourceManager.GetString("Meas_DC_U2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DC_U23() As String
        Get
            Return ResourceManager.GetString("Meas_DC_U23", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DC_U3() As String
        Get
            Return ResourceManager.GetString("Meas_DC_U3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DC_U31() As String
        Get
            Return ResourceManager.GetString("Meas_DC_U31", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DC_Un() As String
        Get
            Return ResourceManager.GetString("Meas_DC_Un", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Dig_A1() As String
        Get
            Return ResourceManager.GetString("Meas_Dig_A1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Dig_A2() As String
        Get
            Return ResourceManager.GetString("Meas_Dig_A2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Dig_A3() As String
        Get
            Return ResourceManager.GetString("Meas_Dig_A3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Dig_A4() As String
        Get
            Return ResourceManager.GetString("Meas_Dig_A4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Dig_A5() As String
        Get
            Return ResourceManager.GetString("Meas_Dig_A5", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Dig_A6() As String
        Get
            Return ResourceManager.GetString("Meas_Dig_A6", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Dig_A7() As String
        Get
            Return ResourceManager.GetString("Meas_Dig_A7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Dig_A8() As String
        Get
            Return ResourceManager.GetString("Meas_Dig_A8", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Dig_B1() As String
        Get
            Return ResourceManager.GetString("Meas_Dig_B1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Dig_B2() As String
        Get
            Return ResourceManager.GetString("Meas_Dig_B2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Dig_B3() As String
        Get
            Return ResourceManager.GetString("Meas_Dig_B3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Dig_B4() As String
        Get
            Return ResourceManager.GetString("Meas_Dig_B4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Dig_B5() As String
        Get
            Return ResourceManager.GetString("Meas_Dig_B5", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Dig_B6() As String
        Get
            Return ResourceManager.GetString("Meas_Dig_B6", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Dig_B7() As String
        Get
            Return ResourceManager.GetString("Meas_Dig_B7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_Dig_B8() As String
        Get
            Return ResourceManager.GetString("Meas_Dig_B8", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_1() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_10() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_10", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_11() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_11", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_12() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_12", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_13() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_13", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_14() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_14", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_15() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_15", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_16() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_16", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_17() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_17", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_18() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_18", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_19() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_19", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_2() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_20() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_20", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_21() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_21", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_22() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_22", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_23() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_23", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Meas_DigIn_24() As String
        Get
            Return ResourceManager.GetString("Meas_DigIn_24", resourceCulture)
        End Get
    End Property
End Class
