'''<summary>
'''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
'''</summary>
Partial Friend Class ResourcesRENMENO_deu_DE

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;E-Kosten 1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_Ecost1() As String
        Get
            Return ResourceManager.GetString("Sett_R_Ecost1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;E-Kosten 2 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_Ecost2() As String
        Get
            Return ResourceManager.GetString("Sett_R_Ecost2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;E-Kosten 3 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_Ecost3() As String
        Get
            Return ResourceManager.GetString("Sett_R_Ecost3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;E-Kosten 4 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_Ecost4() As String
        Get
            Return ResourceManager.GetString("Sett_R_Ecost4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Loc Mod: &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_LocMod() As String
        Get
            Return ResourceManager.GetString("Sett_R_LocMod", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Loc Ausg.: &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_LocOut() As String
        Get
            Return ResourceManager.GetString("Sett_R_LocOut", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Max Val &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_MaxVal() As String
        Get
            Return ResourceManager.GetString("Sett_R_MaxVal", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Max Duration &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_MD() As String
        Get
            Return ResourceManager.GetString("Sett_R_MD", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Min Durr &lt; Lat Per &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_MD_LP() As String
        Get
            Return ResourceManager.GetString("Sett_R_MD_LP", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Min Max &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_MinMax() As String
        Get
            Return ResourceManager.GetString("Sett_R_MinMax", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Prozentzahl &gt; &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_ProCnt() As String
        Get
            Return ResourceManager.GetString("Sett_R_ProCnt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Rekorder löst aus &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_RecTrg() As String
        Get
            Return ResourceManager.GetString("Sett_R_RecTrg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Fern Modus: &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_RemMod() As String
        Get
            Return ResourceManager.GetString("Sett_R_RemMod", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Verstecken &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_Reset() As String
        Get
            Return ResourceManager.GetString("Sett_R_Reset", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Verstecken fonction eingestellt &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_Reset1() As String
        Get
            Return ResourceManager.GetString("Sett_R_Reset1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Einstellgruppe 1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_SetGr1() As String
        Get
            Return ResourceManager.GetString("Sett_R_SetGr1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Einstellgruppe 2 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_SetGr2() As String
        Get
            Return ResourceManager.GetString("Sett_R_SetGr2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Sin-MD Modus: &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_R_Sin_MD() As String
        Get
            Return ResourceManager.GetString("Sett_R_Sin_MD", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Dauer des Aufnahme nach Ereignis &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_D_Post() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_D_Post", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Dauer des Aufnahmevor Ereignis  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_D_Pre() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_D_Pre", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Dauer der Kapsel &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_D_Size() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_D_Size", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Tag der Aufnahme &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_FT_Day() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT_Day", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Datei Größe &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_FT_File() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT_File", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Intervall der Aufnahme  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_FT_Int() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT_Int", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Kasten Größe &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_FT_Size() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT_Size", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;FT1 Größe  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_FT1_Siz() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT1_Siz", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;FT2 Größe  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_FT2_Siz() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT2_Siz", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;FT3 Größe  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_FT3_Siz() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT3_Siz", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;FT4 Größe  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_FT4_Siz() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT4_Siz", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;FT5 Größe  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_FT5_Siz() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT5_Siz", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;FT6 Größe  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_FT6_Siz() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT6_Siz", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;FT7 Größe  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_FT7_Siz() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT7_Siz", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;FT8 Größe  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_FT8_Siz() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_FT8_Siz", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Frequenz &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_Q_Freq() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Freq", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Oberwelle &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_Q_Har() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Har", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Plt &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_Q_Plt() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Plt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Pst &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_Q_Pst() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Pst", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Signal &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_Q_Sig() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Sig", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Grösse  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_Q_Size() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Size", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Thd &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_Q_Thd() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Thd", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Unb &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_Q_Unb() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Unb", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Wert des täglichen Grösse &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_Q_Val() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Val", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Spannung &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_Q_Volt() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_Q_Volt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Speicherkapazität &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_SD_MB() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_MB", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Grösse &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_SD_StD() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_StD", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;FT1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_SD_StFT1() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_StFT1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;FT2 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_SD_StFT2() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_StFT2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;FT3 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_SD_StFT3() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_StFT3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;FT4 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_SD_StFT4() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_StFT4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Stopp wenn voll 1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_SD_Stop1() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_Stop1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Stopp wenn voll 2 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_SD_Stop2() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_Stop2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Q &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_SD_StQ() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_StQ", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;T &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_SD_StT() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_StT", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Dienstlich Geldbetrag &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_SD_StW1() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_SD_StW1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Größe der Schablone &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_T_Size() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_T_Size", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Format &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_W_Fmt() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_W_Fmt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Parameter &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_W_Param() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_W_Param", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Post Größe &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_W_Post() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_W_Post", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Größe der Vormappe  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_W_Pre() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_W_Pre", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Resolution  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_W_Resol() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_W_Resol", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Grösse &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_W_Size() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_W_Size", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Grösse der Wellenform &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Rec_X_Size() As String
        Get
            Return ResourceManager.GetString("Sett_Rec_X_Size", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Ain &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_Ain() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Ain", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Capacitance cos phi &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_Cfac() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Cfac", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Register der Datenaufzeichnung  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_Din() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Din", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Aktiv  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_DinA() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_DinA", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Binär  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_DinB() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_DinB", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;En &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_En() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_En", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;f &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_f() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_f", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;fi &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_fi() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_fi", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Ha I &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_HaI() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaI", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Ha I1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_HaI1() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaI1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Ha I2 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_HaI2() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaI2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Ha I3 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_HaI3() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaI3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Ha I4 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_HaI4() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaI4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Ha U &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_HaU() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaU", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Ha U1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_HaU1() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaU1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Ha U2 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_HaU2() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaU2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Ha U3 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_HaU3() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaU3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Ha U4 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_HaU4() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_HaU4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;I &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_I() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_I", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;IH &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_iH() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_iH", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;IH1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_iH1() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_iH1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;IH Bereich &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_iHb() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_iHb", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;IHI &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_iHI() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_iHI", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;IHI1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_iHI1() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_iHI1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;IHI Bereich &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_iHIb() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_iHIb", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;MD &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_MD() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_MD", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Öberspannung  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_Ove() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Ove", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;P &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_P() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_P", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;PA &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_PA() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_PA", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;PF &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_PF() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_PF", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Pf 5Hz  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_Pf5() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Pf5", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;PLT &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_Plt() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Plt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;PST &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_Pst() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Pst", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Q &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_Q() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Q", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;S &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_S() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_S", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Signal &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_Sig() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Sig", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;SigI  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_SigI() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_SigI", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;TDD &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_TDD() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_TDD", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;THD I &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_ThI() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_ThI", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;THD U &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_ThU() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_ThU", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;U &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_U() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_U", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Udc &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_Udc() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Udc", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Unb &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_Unb() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Unb", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;UND &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_Und() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Und", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;UPP &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_Upp() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Upp", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Uu  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_Uu() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Uu", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Vfac &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_ReP_FT_Vfac() As String
        Get
            Return ResourceManager.GetString("Sett_ReP_FT_Vfac", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;IEC 61400 Grenzen  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_61400() As String
        Get
            Return ResourceManager.GetString("Sett_S_61400", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Alarm Ton  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_AlarmSound() As String
        Get
            Return ResourceManager.GetString("Sett_S_AlarmSound", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Höhe  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Altitude() As String
        Get
            Return ResourceManager.GetString("Sett_S_Altitude", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Automatischen SWT Download  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_AutoSWT() As String
        Get
            Return ResourceManager.GetString("Sett_S_AutoSWT", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Durchschnitt  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Average() As String
        Get
            Return ResourceManager.GetString("Sett_S_Average", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Durchschnitt  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_AvgCyc() As String
        Get
            Return ResourceManager.GetString("Sett_S_AvgCyc", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;BIC // Ein/Aus  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_BicOnOff() As String
        Get
            Return ResourceManager.GetString("Sett_S_BicOnOff", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Kommunikation  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Comm() As String
        Get
            Return ResourceManager.GetString("Sett_S_Comm", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;IR-Port Kommunikation  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Comm_IR() As String
        Get
            Return ResourceManager.GetString("Sett_S_Comm_IR", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Kom 1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Comm1() As String
        Get
            Return ResourceManager.GetString("Sett_S_Comm1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Kom 2 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Comm2() As String
        Get
            Return ResourceManager.GetString("Sett_S_Comm2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Kom 3 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Comm3() As String
        Get
            Return ResourceManager.GetString("Sett_S_Comm3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Kom 4 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Comm4() As String
        Get
            Return ResourceManager.GetString("Sett_S_Comm4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Com-Port1  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_ComPort1() As String
        Get
            Return ResourceManager.GetString("Sett_S_ComPort1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Com-Port2  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_ComPort2() As String
        Get
            Return ResourceManager.GetString("Sett_S_ComPort2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Com-Port3  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_ComPort3() As String
        Get
            Return ResourceManager.GetString("Sett_S_ComPort3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Com-Port4  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_ComPort4() As String
        Get
            Return ResourceManager.GetString("Sett_S_ComPort4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Devisen  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Currency() As String
        Get
            Return ResourceManager.GetString("Sett_S_Currency", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Strom 1  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Current1() As String
        Get
            Return ResourceManager.GetString("Sett_S_Current1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Strom 2  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Current2() As String
        Get
            Return ResourceManager.GetString("Sett_S_Current2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Strom 3  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Current3() As String
        Get
            Return ResourceManager.GetString("Sett_S_Current3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Datum- und Zeitformat  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_DateFmt() As String
        Get
            Return ResourceManager.GetString("Sett_S_DateFmt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Datum &amp; Zeit  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_DateTime() As String
        Get
            Return ResourceManager.GetString("Sett_S_DateTime", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Abrechnungsdaten 1  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Demand1() As String
        Get
            Return ResourceManager.GetString("Sett_S_Demand1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Abrechnungsdaten 2  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Demand2() As String
        Get
            Return ResourceManager.GetString("Sett_S_Demand2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Beschreibung 1  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Desc1() As String
        Get
            Return ResourceManager.GetString("Sett_S_Desc1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Beschreibung 2  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Desc2() As String
        Get
            Return ResourceManager.GetString("Sett_S_Desc2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Beschreibung 3  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Desc3() As String
        Get
            Return ResourceManager.GetString("Sett_S_Desc3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Beschreibung 4  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Desc4() As String
        Get
            Return ResourceManager.GetString("Sett_S_Desc4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Beschreibung 5  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Desc5() As String
        Get
            Return ResourceManager.GetString("Sett_S_Desc5", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Kontrast Display  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_DispCont() As String
        Get
            Return ResourceManager.GetString("Sett_S_DispCont", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Aktiviert &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Enabled() As String
        Get
            Return ResourceManager.GetString("Sett_S_Enabled", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Fernbedienung  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_ExtRMode() As String
        Get
            Return ResourceManager.GetString("Sett_S_ExtRMode", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Funktionstaste 1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_FunKey1() As String
        Get
            Return ResourceManager.GetString("Sett_S_FunKey1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Funktionstaste 2 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_FunKey2() As String
        Get
            Return ResourceManager.GetString("Sett_S_FunKey2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Funktionstaste 3 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_FunKey3() As String
        Get
            Return ResourceManager.GetString("Sett_S_FunKey3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Funktionstaste 4 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_FunKey4() As String
        Get
            Return ResourceManager.GetString("Sett_S_FunKey4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Funktionstaste 5 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_FunKey5() As String
        Get
            Return ResourceManager.GetString("Sett_S_FunKey5", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Funktionstaste 6 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_FunKey6() As String
        Get
            Return ResourceManager.GetString("Sett_S_FunKey6", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Funktionstasten  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_FunKeys() As String
        Get
            Return ResourceManager.GetString("Sett_S_FunKeys", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Oberwellen  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Harmonics() As String
        Get
            Return ResourceManager.GetString("Sett_S_Harmonics", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;IR Modus  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_IR_Mode() As String
        Get
            Return ResourceManager.GetString("Sett_S_IR_Mode", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Tastentöne  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_KeyBeep() As String
        Get
            Return ResourceManager.GetString("Sett_S_KeyBeep", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Sprache  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Language() As String
        Get
            Return ResourceManager.GetString("Sett_S_Language", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Mess Modus  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_OperMode() As String
        Get
            Return ResourceManager.GetString("Sett_S_OperMode", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Rückstellung  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Refresh() As String
        Get
            Return ResourceManager.GetString("Sett_S_Refresh", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Rückstell Einst. 1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Refresh1() As String
        Get
            Return ResourceManager.GetString("Sett_S_Refresh1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Rückstell Einst. 8 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Refresh8() As String
        Get
            Return ResourceManager.GetString("Sett_S_Refresh8", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;MD zurücksetzen  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_ResetMD() As String
        Get
            Return ResourceManager.GetString("Sett_S_ResetMD", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;MM zurücksetzen  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_ResetMM() As String
        Get
            Return ResourceManager.GetString("Sett_S_ResetMM", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Zeigen  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_ShowMeas() As String
        Get
            Return ResourceManager.GetString("Sett_S_ShowMeas", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Einstellung der Flucht  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_SlideWind() As String
        Get
            Return ResourceManager.GetString("Sett_S_SlideWind", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Amp Sync  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Sync_A1() As String
        Get
            Return ResourceManager.GetString("Sett_S_Sync_A1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Spannungssynchronisierung  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Sync_V() As String
        Get
            Return ResourceManager.GetString("Sett_S_Sync_V", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Temperatur &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_TempUnit() As String
        Get
            Return ResourceManager.GetString("Sett_S_TempUnit", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Time synchronization  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_TimeSync() As String
        Get
            Return ResourceManager.GetString("Sett_S_TimeSync", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Zeitzone  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_TimeZone() As String
        Get
            Return ResourceManager.GetString("Sett_S_TimeZone", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Spannung 1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_S_Voltage1() As String
        Get
            Return ResourceManager.GetString("Sett_S_Voltage1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Tage  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Days() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Days", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Tage 1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Days1() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Days1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Tage 2 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Days2() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Days2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Tage 3 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Days3() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Days3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Tage 4 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Days4() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Days4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi1() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 10 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi10() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi10", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 11 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi11() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi11", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 12 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi12() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi12", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 13 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi13() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi13", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 14 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi14() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi14", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 15 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi15() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi15", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 16 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi16() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi16", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 17 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi17() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi17", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 18 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi18() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi18", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 19 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi19() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi19", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 2 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi2() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 20 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi20() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi20", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 3 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi3() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 4 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi4() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 5 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi5() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi5", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 6 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi6() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi6", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 7 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi7() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi7", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 8 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi8() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi8", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Urlaub 9 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Holi9() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Holi9", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Tarif 1 Dauer 1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_S1_D1() As String
        Get
            Return ResourceManager.GetString("Sett_TC_S1_D1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Tarif 1 Dauer 2 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_S1_D2() As String
        Get
            Return ResourceManager.GetString("Sett_TC_S1_D2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Tarif 1 Dauer 3 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_S1_D3() As String
        Get
            Return ResourceManager.GetString("Sett_TC_S1_D3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Tarif 1 Dauer 4 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_S1_D4() As String
        Get
            Return ResourceManager.GetString("Sett_TC_S1_D4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Season Gruppe 1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_SeaG1() As String
        Get
            Return ResourceManager.GetString("Sett_TC_SeaG1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Season Gruppe 2 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_SeaG2() As String
        Get
            Return ResourceManager.GetString("Sett_TC_SeaG2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Season Gruppe 3 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_SeaG3() As String
        Get
            Return ResourceManager.GetString("Sett_TC_SeaG3", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Season Gruppe 4 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_SeaG4() As String
        Get
            Return ResourceManager.GetString("Sett_TC_SeaG4", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Season 1 Start &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_TC_Seas1() As String
        Get
            Return ResourceManager.GetString("Sett_TC_Seas1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Kriterium  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Trg_C1_Name() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_C1_Name", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Kriterium 1 Operator  &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Trg_C1_Oper() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_C1_Oper", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Komm 1 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Trg_ComG1() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG1", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Komm 10 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Trg_ComG10() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG10", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die &quot;Komm 11 &quot; ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Sett_Trg_ComG11() As String
        Get
            Return ResourceManager.GetString("Sett_Trg_ComG11", resourceCulture)
        End Get
    End Property
End Class
