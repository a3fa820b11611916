Option Strict On
Option Explicit On


'''<summary>
'''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
'''</summary>
Partial Friend Class ResourcesRENMENO_deu_DE
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Display, for web browsers and other mobile devices. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Comm() As String
        Get
            Return ResourceManager.GetString("TT_S_Comm", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Displays that use web pages geeignet sowie für mobile Geräte für Web-Browser optimiert. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Comm2() As String
        Get
            Return ResourceManager.GetString("TT_S_Comm2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Displayed currency. The currency symbol is based on the language selection. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Currency() As String
        Get
            Return ResourceManager.GetString("TT_S_Currency", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Current range in display unit. Displayed value is based on the setting of &apos;Calculated Currency&apos;. The display interval represents the full current range of the host device. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Current1() As String
        Get
            Return ResourceManager.GetString("TT_S_Current1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Current range in primary value. Displayed value is based on the shown units. The display interval represents the full current range of the host device. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Current2() As String
        Get
            Return ResourceManager.GetString("TT_S_Current2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Display format for date and time. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_DateFmt() As String
        Get
            Return ResourceManager.GetString("TT_S_DateFmt", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Define how to display date/time. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_DateTime() As String
        Get
            Return ResourceManager.GetString("TT_S_DateTime", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Demand range in display unit. Displayed value is based on the setting of &apos;Calculated Currency&apos;. The displayed interval is based on the range of the host device and is auto scaled. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Demand1() As String
        Get
            Return ResourceManager.GetString("TT_S_Demand1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Demand range in primary value. Displayed value is based on the setting &apos;Units&apos;. The displayed interval is based on the range of the host device and is auto scaled. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Demand2() As String
        Get
            Return ResourceManager.GetString("TT_S_Demand2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Measured value are graphically displayed in the shape of a pointer.. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Desc1() As String
        Get
            Return ResourceManager.GetString("TT_S_Desc1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Measured value are additionally displayed numerically, in digital form.. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Desc2() As String
        Get
            Return ResourceManager.GetString("TT_S_Desc2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Measured value are optically displayed by a configurable color gradation.. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Desc3() As String
        Get
            Return ResourceManager.GetString("TT_S_Desc3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Operating mode for reading recorder. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_ExtRMode() As String
        Get
            Return ResourceManager.GetString("TT_S_ExtRMode", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Show spectrum bar instead of progress bar in oscillographic header. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Harmonics() As String
        Get
            Return ResourceManager.GetString("TT_S_Harmonics", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Language for indexes and properties. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Language() As String
        Get
            Return ResourceManager.GetString("TT_S_Language", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Operating mode for harmonics-oscillographic data. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_OperMode() As String
        Get
            Return ResourceManager.GetString("TT_S_OperMode", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die If activated, the contents of the dialog are automatically updated when properties change in the host device.. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Refresh() As String
        Get
            Return ResourceManager.GetString("TT_S_Refresh", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Update properties in the device. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Refresh1() As String
        Get
            Return ResourceManager.GetString("TT_S_Refresh1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Reset of Maximal Demand registers and current energy. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_ResetMD() As String
        Get
            Return ResourceManager.GetString("TT_S_ResetMD", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Reset of Min/Max registers. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_ResetMM() As String
        Get
            Return ResourceManager.GetString("TT_S_ResetMM", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Edit time slide window in device. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_SlideWind() As String
        Get
            Return ResourceManager.GetString("TT_S_SlideWind", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Current range used for synchronization current . bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Sync_A1() As String
        Get
            Return ResourceManager.GetString("TT_S_Sync_A1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Voltage range used for synchronization current and voltage.. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Sync_V() As String
        Get
            Return ResourceManager.GetString("TT_S_Sync_V", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Voltage range used for synchronization current . bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Sync_V1() As String
        Get
            Return ResourceManager.GetString("TT_S_Sync_V1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Displayed temperature unit. The temperature symbol is based on the language selection. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_TempUnit() As String
        Get
            Return ResourceManager.GetString("TT_S_TempUnit", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Sets the base of the synchronization source for oscillographic data. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_TimeSync() As String
        Get
            Return ResourceManager.GetString("TT_S_TimeSync", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Difference of time base relative to UTC. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_TimeZone() As String
        Get
            Return ResourceManager.GetString("TT_S_TimeZone", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Voltage range used for synchronization current . bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_S_Voltage1() As String
        Get
            Return ResourceManager.GetString("TT_S_Voltage1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Number of days with this time-control. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_TC_Days1() As String
        Get
            Return ResourceManager.GetString("TT_TC_Days1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Number of annual holidays with this time-control. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_TC_Holi1() As String
        Get
            Return ResourceManager.GetString("TT_TC_Holi1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Schedule assigned to this day. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_TC_S1_D1() As String
        Get
            Return ResourceManager.GetString("TT_TC_S1_D1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Number of seasons in this time-control. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_TC_Seas1() As String
        Get
            Return ResourceManager.GetString("TT_TC_Seas1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Enter a name for the controller. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Trg_C_Name() As String
        Get
            Return ResourceManager.GetString("TT_Trg_C_Name", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Select how to connect the individual triggers. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Trg_C_Oper() As String
        Get
            Return ResourceManager.GetString("TT_Trg_C_Oper", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Select a trigger condition for changes of digital inputs. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Trg_DigCng() As String
        Get
            Return ResourceManager.GetString("TT_Trg_DigCng", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Enable logic on this digital input. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Trg_DigInp() As String
        Get
            Return ResourceManager.GetString("TT_Trg_DigInp", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Prefix for logical link. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Trg_LogFun() As String
        Get
            Return ResourceManager.GetString("TT_Trg_LogFun", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Selected measured value can be linked with a logical link. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Trg_LogInp() As String
        Get
            Return ResourceManager.GetString("TT_Trg_LogInp", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Ethernet connection. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Trig_Act() As String
        Get
            Return ResourceManager.GetString("TT_Trig_Act", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Device identifier.. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Trig_EtID() As String
        Get
            Return ResourceManager.GetString("TT_Trig_EtID", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Device identifier. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Trig_EtID1() As String
        Get
            Return ResourceManager.GetString("TT_Trig_EtID1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Ethernet port. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Trig_EtPort() As String
        Get
            Return ResourceManager.GetString("TT_Trig_EtPort", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Select the conditions under which a holiday is detected. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Trig_HolT() As String
        Get
            Return ResourceManager.GetString("TT_Trig_HolT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Enter limit for current changes. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_TrigI_Chng() As String
        Get
            Return ResourceManager.GetString("TT_TrigI_Chng", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Enter limit for current Peak. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_TrigI_Peak() As String
        Get
            Return ResourceManager.GetString("TT_TrigI_Peak", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Enter limit for voltage changes. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_TrigU_Chng() As String
        Get
            Return ResourceManager.GetString("TT_TrigU_Chng", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Enter limit for voltage Peaks. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_TrigU_Peak() As String
        Get
            Return ResourceManager.GetString("TT_TrigU_Peak", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die (Default: Current Analog). bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_X_Type_01() As String
        Get
            Return ResourceManager.GetString("TT_X_Type_01", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Max range in display unit. Displayed value is based on the setting &apos;Calculated Currency&apos;. The displayed interval is based on the range of the host device and is auto scaled. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_X1_An1_Max() As String
        Get
            Return ResourceManager.GetString("TT_X1_An1_Max", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Set up the alarm for the limit 1. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Alarm_1() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Enter the alarm limit 1 for Current environmental status. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Alarm_1_St() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_1_St", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Set up the alarm for the limit 2. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Alarm_2() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Set up the alarm for the limit 3. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Alarm_3() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Set up the alarm for the limit 4. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Alarm_4() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_4", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Set up the alarm for the limit 5. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Alarm_5() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_5", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Set up the alarm for the limit 6. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Alarm_6() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_6", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Set up the alarm for the limit 7.. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Alarm_7() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_7", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Set up the alarm for the limit 8.. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Alarm_8() As String
        Get
            Return ResourceManager.GetString("TT_Y_Alarm_8", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Measurement Instrument Identifier code (Default: MIIC1.NET). bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Dev_Ident() As String
        Get
            Return ResourceManager.GetString("TT_Y_Dev_Ident", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Enter the GSM number for limit 1. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_GSM_Num1() As String
        Get
            Return ResourceManager.GetString("TT_Y_GSM_Num1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Enter the GSM number for limit 2. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_GSM_Num2() As String
        Get
            Return ResourceManager.GetString("TT_Y_GSM_Num2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Enter the GSM number for limit 3. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_GSM_Num3() As String
        Get
            Return ResourceManager.GetString("TT_Y_GSM_Num3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Select if GSM message should be sent again once the limit has been cancelled. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_GSM_Ret1() As String
        Get
            Return ResourceManager.GetString("TT_Y_GSM_Ret1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Select if GSM message should be sent again once the limit has been cancelled. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_GSM_Ret2() As String
        Get
            Return ResourceManager.GetString("TT_Y_GSM_Ret2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Select if GSM message should be sent again once the limit has been cancelled. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_GSM_Ret3() As String
        Get
            Return ResourceManager.GetString("TT_Y_GSM_Ret3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Pick an info for Info Limit 1. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Info_1() As String
        Get
            Return ResourceManager.GetString("TT_Y_Info_1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Input type. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO_P1_Inp() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO_P1_Inp", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Edit interface label in description. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO_P1_Len() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO_P1_Len", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Set up the limit value 1. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_A1_Lim() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_A1_Lim", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Active bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_A2_Act() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_A2_Act", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Set up the limit value 2. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_A2_Lim() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_A2_Lim", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Status to be enabled [&lt;] or disabled [&gt;]. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_A2_Sta() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_A2_Sta", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Information text. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_A2_Tim() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_A2_Tim", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Device identifier of limit 2. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_Dev() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_Dev", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Change the function for the analog input. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_Fun() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_Fun", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Add to immediate overview. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_M_Add() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_M_Add", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Display in [%] of the measured value is in range or how calculated measured value. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_M_Ext() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_M_Ext", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Measurement mode. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_M_Mode() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_M_Mode", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die how recording actions (readings/alarms) should be recorded: deactivated [-]; both readings and alarms [R/A]; only for alarm [A]; only for readings [R]. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_M_RDR1() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_M_RDR1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die how recording actions (readings/alarms) should be recorded: deactivated [-]; both readings and alarms [R/A]; only for alarm [A]; only for readings [R]. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_M_RDR2() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_M_RDR2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Star marking. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_M_Star() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_M_Star", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Measurement mode. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_M_Time() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_M_Time", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Max value of the analog input. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_Max() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_Max", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Name of the analog input or channel. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_Name() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_Name", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Serial number of the analog input provided by some sensors. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_SerNo() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_SerNo", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Activate/deactivate snap function for Min/Max values. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_Snap() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_Snap", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Activate/Deactivate tamper function. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_Tamp() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_Tamp", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Change the type of the analog input (e.g. temperature). bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_Type() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_Type", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Change the unit for the analog input (e.g. [°C]). bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_IO1_Value() As String
        Get
            Return ResourceManager.GetString("TT_Y_IO1_Value", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Edit active days in details window. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Sch_Date() As String
        Get
            Return ResourceManager.GetString("TT_Y_Sch_Date", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Enable [+] or disable [-] measurement. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Sch_Enable() As String
        Get
            Return ResourceManager.GetString("TT_Y_Sch_Enable", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Measurement interval between measurement points. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Sch_Inter() As String
        Get
            Return ResourceManager.GetString("TT_Y_Sch_Inter", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Register stores energy at the beginning and end of each interval in the recorder [+] or does not register this data [-]. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Sch_Reg() As String
        Get
            Return ResourceManager.GetString("TT_Y_Sch_Reg", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Stop date for measurement. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Sch_Stop() As String
        Get
            Return ResourceManager.GetString("TT_Y_Sch_Stop", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Edit active time in details window. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Sch_Time() As String
        Get
            Return ResourceManager.GetString("TT_Y_Sch_Time", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Synchronize the controller with the connected PC. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_Time_Sync() As String
        Get
            Return ResourceManager.GetString("TT_Y_Time_Sync", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Wake-up date for measurements. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_WKP_Date() As String
        Get
            Return ResourceManager.GetString("TT_Y_WKP_Date", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Time duration of measurement. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_WKP_Durat() As String
        Get
            Return ResourceManager.GetString("TT_Y_WKP_Durat", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Interval of cyclic wake-ups for measurements on the week of the wake-up time window. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_WKP_Inter() As String
        Get
            Return ResourceManager.GetString("TT_Y_WKP_Inter", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Select if the wake-up measurement is activated [+] or not [-]. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_WKP_Status() As String
        Get
            Return ResourceManager.GetString("TT_Y_WKP_Status", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Select time of day when wake-up occurs. bezeichnet.
    '''</summary>
    Friend Shared ReadOnly Property TT_Y_WKP_Time() As String
        Get
            Return ResourceManager.GetString("TT_Y_WKP_Time", resourceCulture)
        End Get
    End Property
End Class
