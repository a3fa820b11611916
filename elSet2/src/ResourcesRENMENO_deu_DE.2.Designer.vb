Option Strict On
Option Explicit On

Imports System


'''<summary>
'''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
'''</summary>
Partial Friend Class ResourcesRENMENO_deu_DE
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar2_I2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar2_I2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar2_I2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar2_I3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar2_I3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar2_I3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar2_U1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar2_U1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar2_U1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar2_U12 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar2_U12() As String
        Get
            Return ResourceManager.GetString("Meas_iHar2_U12", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar2_U2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar2_U2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar2_U2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar2_U23 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar2_U23() As String
        Get
            Return ResourceManager.GetString("Meas_iHar2_U23", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar2_U3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar2_U3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar2_U3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar2_U31 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar2_U31() As String
        Get
            Return ResourceManager.GetString("Meas_iHar2_U31", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar3_I1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar3_I1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar3_I1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar3_I2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar3_I2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar3_I2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar3_I3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar3_I3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar3_I3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar3_U1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar3_U1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar3_U1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar3_U12 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar3_U12() As String
        Get
            Return ResourceManager.GetString("Meas_iHar3_U12", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar3_U2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar3_U2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar3_U2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar3_U23 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar3_U23() As String
        Get
            Return ResourceManager.GetString("Meas_iHar3_U23", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar3_U3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar3_U3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar3_U3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar3_U31 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar3_U31() As String
        Get
            Return ResourceManager.GetString("Meas_iHar3_U31", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar4_I1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar4_I1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar4_I1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar4_I2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar4_I2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar4_I2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar4_I3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar4_I3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar4_I3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar4_U1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar4_U1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar4_U1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar4_U12 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar4_U12() As String
        Get
            Return ResourceManager.GetString("Meas_iHar4_U12", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar4_U2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar4_U2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar4_U2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar4_U23 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar4_U23() As String
        Get
            Return ResourceManager.GetString("Meas_iHar4_U23", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar4_U3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar4_U3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar4_U3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar4_U31 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar4_U31() As String
        Get
            Return ResourceManager.GetString("Meas_iHar4_U31", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar5_I1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar5_I1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar5_I1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar5_I2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar5_I2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar5_I2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar5_I3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar5_I3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar5_I3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar5_U1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar5_U1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar5_U1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar5_U12 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar5_U12() As String
        Get
            Return ResourceManager.GetString("Meas_iHar5_U12", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar5_U2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar5_U2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar5_U2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar5_U23 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar5_U23() As String
        Get
            Return ResourceManager.GetString("Meas_iHar5_U23", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar5_U3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar5_U3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar5_U3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar5_U31 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar5_U31() As String
        Get
            Return ResourceManager.GetString("Meas_iHar5_U31", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar6_I1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar6_I1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar6_I1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar6_I2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar6_I2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar6_I2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar6_I3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar6_I3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar6_I3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar6_U1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar6_U1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar6_U1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar6_U12 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar6_U12() As String
        Get
            Return ResourceManager.GetString("Meas_iHar6_U12", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar6_U2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar6_U2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar6_U2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar6_U23 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar6_U23() As String
        Get
            Return ResourceManager.GetString("Meas_iHar6_U23", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar6_U3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar6_U3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar6_U3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar6_U31 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar6_U31() As String
        Get
            Return ResourceManager.GetString("Meas_iHar6_U31", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar7_I1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar7_I1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar7_I1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar7_I2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar7_I2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar7_I2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar7_I3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar7_I3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar7_I3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar7_U1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar7_U1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar7_U1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar7_U12 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar7_U12() As String
        Get
            Return ResourceManager.GetString("Meas_iHar7_U12", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar7_U2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar7_U2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar7_U2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar7_U23 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar7_U23() As String
        Get
            Return ResourceManager.GetString("Meas_iHar7_U23", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar7_U3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar7_U3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar7_U3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar7_U31 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar7_U31() As String
        Get
            Return ResourceManager.GetString("Meas_iHar7_U31", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar8_I1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar8_I1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar8_I1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar8_I2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar8_I2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar8_I2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar8_I3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar8_I3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar8_I3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar8_U1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar8_U1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar8_U1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar8_U12 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar8_U12() As String
        Get
            Return ResourceManager.GetString("Meas_iHar8_U12", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar8_U2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar8_U2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar8_U2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar8_U23 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar8_U23() As String
        Get
            Return ResourceManager.GetString("Meas_iHar8_U23", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar8_U3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar8_U3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar8_U3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar8_U31 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar8_U31() As String
        Get
            Return ResourceManager.GetString("Meas_iHar8_U31", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar9_I1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar9_I1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar9_I1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar9_I2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar9_I2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar9_I2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar9_I3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar9_I3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar9_I3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar9_U1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar9_U1() As String
        Get
            Return ResourceManager.GetString("Meas_iHar9_U1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar9_U12 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar9_U12() As String
        Get
            Return ResourceManager.GetString("Meas_iHar9_U12", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar9_U2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar9_U2() As String
        Get
            Return ResourceManager.GetString("Meas_iHar9_U2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar9_U23 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar9_U23() As String
        Get
            Return ResourceManager.GetString("Meas_iHar9_U23", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar9_U3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar9_U3() As String
        Get
            Return ResourceManager.GetString("Meas_iHar9_U3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_iHar9_U31 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_iHar9_U31() As String
        Get
            Return ResourceManager.GetString("Meas_iHar9_U31", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_In_SMS_1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_In_SMS_1() As String
        Get
            Return ResourceManager.GetString("Meas_In_SMS_1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_In_SMS_2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_In_SMS_2() As String
        Get
            Return ResourceManager.GetString("Meas_In_SMS_2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_In_SMS_3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_In_SMS_3() As String
        Get
            Return ResourceManager.GetString("Meas_In_SMS_3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_In_SMS_4 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_In_SMS_4() As String
        Get
            Return ResourceManager.GetString("Meas_In_SMS_4", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_In_SMS_Time ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_In_SMS_Time() As String
        Get
            Return ResourceManager.GetString("Meas_In_SMS_Time", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_Act ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_Act() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_Act", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_AG ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_AG() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_AG", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_Alarm ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_Alarm() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_Alarm", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_AsyB ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_AsyB() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_AsyB", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_CntA ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_CntA() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_CntA", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_CntL1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_CntL1() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_CntL1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_CntL2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_CntL2() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_CntL2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_CntL3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_CntL3() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_CntL3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_CntP ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_CntP() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_CntP", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_CntT ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_CntT() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_CntT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_CntU12 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_CntU12() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_CntU12", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_CntU23 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_CntU23() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_CntU23", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_CntU31 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_CntU31() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_CntU31", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_CntV ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_CntV() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_CntV", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_d2f ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_d2f() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_d2f", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_df ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_df() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_df", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_dfb ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_dfb() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_dfb", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_DrT ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_DrT() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_DrT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_EScnt ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_EScnt() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_EScnt", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_HotS ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_HotS() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_HotS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_InCnt ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_InCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_InCnt", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_InhBl ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_InhBl() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_InhBl", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_Inhib ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_Inhib() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_Inhib", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_LocT ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_LocT() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_LocT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_LScnt ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_LScnt() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_LScnt", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_NegDer ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_NegDer() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_NegDer", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_Over ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_Over() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_Over", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_OvrCnt ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_OvrCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_OvrCnt", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_Pck ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_Pck() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_Pck", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_PckBl ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_PckBl() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_PckBl", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_PL1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_PL1() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_PL1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_PL2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_PL2() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_PL2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_PL3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_PL3() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_PL3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_PosDer ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_PosDer() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_PosDer", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_Run ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_Run() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_Run", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_RunH ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_RunH() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_RunH", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_RunM ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_RunM() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_RunM", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_RunS ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_RunS() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_RunS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_StaCnt ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_StaCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_StaCnt", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_StaE ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_StaE() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_StaE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_StaL ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_StaL() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_StaL", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_Stall ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_Stall() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_Stall", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_Start ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_Start() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_Start", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_StI ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_StI() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_StI", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_StIC ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_StIC() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_StIC", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_StIH ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_StIH() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_StIH", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_StlCnt ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_StlCnt() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_StlCnt", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_StRe ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_StRe() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_StRe", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_T1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_T1() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_T1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_T2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_T2() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_T2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_T3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_T3() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_T3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_Tal ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_Tal() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_Tal", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_Temp ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_Temp() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_Temp", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_Thi ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_Thi() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_Thi", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_TL1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_TL1() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_TL1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_TL2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_TL2() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_TL2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_TL3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_TL3() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_TL3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_Trip ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_Trip() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_Trip", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_TripA ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_TripA() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_TripA", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_TrpBl ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_TrpBl() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_TrpBl", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_TrT ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_TrT() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_TrT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins1_VAB ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins1_VAB() As String
        Get
            Return ResourceManager.GetString("Meas_Ins1_VAB", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_Act ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_Act() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_Act", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_AG ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_AG() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_AG", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_AsyB ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_AsyB() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_AsyB", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_CntA ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_CntA() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_CntA", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_CntL1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_CntL1() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_CntL1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_CntL2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_CntL2() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_CntL2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_CntL3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_CntL3() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_CntL3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_CntP ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_CntP() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_CntP", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_CntT ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_CntT() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_CntT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_CntU12 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_CntU12() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_CntU12", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_CntU23 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_CntU23() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_CntU23", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_CntU31 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_CntU31() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_CntU31", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_CntV ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_CntV() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_CntV", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_d2f ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_d2f() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_d2f", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_df ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_df() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_df", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_dfb ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_dfb() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_dfb", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_Pck ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_Pck() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_Pck", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_PckBl ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_PckBl() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_PckBl", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_PL1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_PL1() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_PL1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_PL2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_PL2() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_PL2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_PL3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_PL3() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_PL3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_TL1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_TL1() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_TL1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_TL2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_TL2() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_TL2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_TL3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_TL3() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_TL3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_Trip ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_Trip() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_Trip", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_TripA ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_TripA() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_TripA", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins2_VAB ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins2_VAB() As String
        Get
            Return ResourceManager.GetString("Meas_Ins2_VAB", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_Act ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_Act() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_Act", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_AG ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_AG() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_AG", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_AsyB ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_AsyB() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_AsyB", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_CntA ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_CntA() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_CntA", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_CntL1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_CntL1() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_CntL1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_CntL2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_CntL2() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_CntL2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_CntL3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_CntL3() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_CntL3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_CntP ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_CntP() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_CntP", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_CntT ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_CntT() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_CntT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_CntU12 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_CntU12() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_CntU12", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_CntU23 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_CntU23() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_CntU23", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_CntU31 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_CntU31() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_CntU31", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_CntV ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_CntV() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_CntV", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_d2f ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_d2f() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_d2f", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_df ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_df() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_df", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_dfb ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_dfb() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_dfb", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_Pck ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_Pck() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_Pck", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_PckBl ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_PckBl() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_PckBl", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_PL1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_PL1() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_PL1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_PL2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_PL2() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_PL2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_PL3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_PL3() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_PL3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_TL1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_TL1() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_TL1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_TL2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_TL2() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_TL2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_TL3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_TL3() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_TL3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_Trip ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_Trip() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_Trip", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_TripA ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_TripA() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_TripA", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins3_VAB ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins3_VAB() As String
        Get
            Return ResourceManager.GetString("Meas_Ins3_VAB", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins4_Act ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins4_Act() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_Act", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins4_AG ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins4_AG() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_AG", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins4_AsyB ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins4_AsyB() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_AsyB", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins4_CntA ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins4_CntA() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_CntA", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins4_CntL1 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins4_CntL1() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_CntL1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins4_CntL2 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins4_CntL2() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_CntL2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins4_CntL3 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins4_CntL3() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_CntL3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins4_CntP ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins4_CntP() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_CntP", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins4_CntT ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins4_CntT() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_CntT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins4_CntU12 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins4_CntU12() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_CntU12", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins4_CntU23 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins4_CntU23() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_CntU23", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins4_CntU31 ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins4_CntU31() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_CntU31", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins4_CntV ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins4_CntV() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_CntV", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins4_d2f ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins4_d2f() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_d2f", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins4_df ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins4_df() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_df", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Sucht eine lokalisierte Zeichenfolge, die Meas_Ins4_dfb ähnelt.
    '''</summary>
    Friend Shared ReadOnly Property Meas_Ins4_dfb() As String
        Get
            Return ResourceManager.GetString("Meas_Ins4_dfb", resourceCulture)
        End Get
    End Property
End Class
