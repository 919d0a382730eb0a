Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Project1.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  すべてについて、現在のスレッドの CurrentUICulture プロパティをオーバーライドします
        '''  現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  COMM_17bit_ABS に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_17bit_ABS() As String
            Get
                Return ResourceManager.GetString("COMM_17bit_ABS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_17bit_INC に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_17bit_INC() As String
            Get
                Return ResourceManager.GetString("COMM_17bit_INC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_2000_INC に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_2000_INC() As String
            Get
                Return ResourceManager.GetString("COMM_2000_INC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_2000CT_INC に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_2000CT_INC() As String
            Get
                Return ResourceManager.GetString("COMM_2000CT_INC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_2048_INC に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_2048_INC() As String
            Get
                Return ResourceManager.GetString("COMM_2048_INC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_2048CT_INC に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_2048CT_INC() As String
            Get
                Return ResourceManager.GetString("COMM_2048CT_INC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_2500CT_INC に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_2500CT_INC() As String
            Get
                Return ResourceManager.GetString("COMM_2500CT_INC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_4SYURUI_SENSOR に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_4SYURUI_SENSOR() As String
            Get
                Return ResourceManager.GetString("COMM_4SYURUI_SENSOR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_Brake に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_Brake() As String
            Get
                Return ResourceManager.GetString("COMM_Brake", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_BRAKE_ARI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_BRAKE_ARI() As String
            Get
                Return ResourceManager.GetString("COMM_BRAKE_ARI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_BRAKE_NASI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_BRAKE_NASI() As String
            Get
                Return ResourceManager.GetString("COMM_BRAKE_NASI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_BRAKE_SITEI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_BRAKE_SITEI() As String
            Get
                Return ResourceManager.GetString("COMM_BRAKE_SITEI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_D_CUT に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_D_CUT() As String
            Get
                Return ResourceManager.GetString("COMM_D_CUT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_DRIVER に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_DRIVER() As String
            Get
                Return ResourceManager.GetString("COMM_DRIVER", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_EU9649N100_80W に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_EU9649N100_80W() As String
            Get
                Return ResourceManager.GetString("COMM_EU9649N100_80W", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_EU9649N200_120W に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_EU9649N200_120W() As String
            Get
                Return ResourceManager.GetString("COMM_EU9649N200_120W", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_EU9649N300_220W に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_EU9649N300_220W() As String
            Get
                Return ResourceManager.GetString("COMM_EU9649N300_220W", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_FILENOTFOUND に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_FILENOTFOUND() As String
            Get
                Return ResourceManager.GetString("COMM_FILENOTFOUND", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_FOR_BALLMECHA に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_FOR_BALLMECHA() As String
            Get
                Return ResourceManager.GetString("COMM_FOR_BALLMECHA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_FOR_BELTMECHA に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_FOR_BELTMECHA() As String
            Get
                Return ResourceManager.GetString("COMM_FOR_BELTMECHA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_FOR_INDEXMECHA に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_FOR_INDEXMECHA() As String
            Get
                Return ResourceManager.GetString("COMM_FOR_INDEXMECHA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_FOR_SELECSPEC に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_FOR_SELECSPEC() As String
            Get
                Return ResourceManager.GetString("COMM_FOR_SELECSPEC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_FORM に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_FORM() As String
            Get
                Return ResourceManager.GetString("COMM_FORM", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_FUYOU に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_FUYOU() As String
            Get
                Return ResourceManager.GetString("COMM_FUYOU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_GEARRATIO に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_GEARRATIO() As String
            Get
                Return ResourceManager.GetString("COMM_GEARRATIO", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_GENNSOKUKITUKI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_GENNSOKUKITUKI() As String
            Get
                Return ResourceManager.GetString("COMM_GENNSOKUKITUKI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_GENSOKUHE に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_GENSOKUHE() As String
            Get
                Return ResourceManager.GetString("COMM_GENSOKUHE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_GENSOKUKI_SITEI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_GENSOKUKI_SITEI() As String
            Get
                Return ResourceManager.GetString("COMM_GENSOKUKI_SITEI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_GENSOKUKINASI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_GENSOKUKINASI() As String
            Get
                Return ResourceManager.GetString("COMM_GENSOKUKINASI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_IFVOLT に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_IFVOLT() As String
            Get
                Return ResourceManager.GetString("COMM_IFVOLT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_IFVOLTAGE に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_IFVOLTAGE() As String
            Get
                Return ResourceManager.GetString("COMM_IFVOLTAGE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_JIKU_KEY に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_JIKU_KEY() As String
            Get
                Return ResourceManager.GetString("COMM_JIKU_KEY", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_JIKU_MARU に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_JIKU_MARU() As String
            Get
                Return ResourceManager.GetString("COMM_JIKU_MARU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_JIKU_NIMENN に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_JIKU_NIMENN() As String
            Get
                Return ResourceManager.GetString("COMM_JIKU_NIMENN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_JIKUTAN_SITEI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_JIKUTAN_SITEI() As String
            Get
                Return ResourceManager.GetString("COMM_JIKUTAN_SITEI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_JIKUTANNKEIJYOU に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_JIKUTANNKEIJYOU() As String
            Get
                Return ResourceManager.GetString("COMM_JIKUTANNKEIJYOU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_KAISEITEIKOUFUYOU に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_KAISEITEIKOUFUYOU() As String
            Get
                Return ResourceManager.GetString("COMM_KAISEITEIKOUFUYOU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_KETTEI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_KETTEI() As String
            Get
                Return ResourceManager.GetString("COMM_KETTEI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_Key_MIZU に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_Key_MIZU() As String
            Get
                Return ResourceManager.GetString("COMM_Key_MIZU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MARUJIKU に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MARUJIKU() As String
            Get
                Return ResourceManager.GetString("COMM_MARUJIKU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MECHA_BALLSCR に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MECHA_BALLSCR() As String
            Get
                Return ResourceManager.GetString("COMM_MECHA_BALLSCR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MECHA_CONVEYOR に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MECHA_CONVEYOR() As String
            Get
                Return ResourceManager.GetString("COMM_MECHA_CONVEYOR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MECHA_INDEX に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MECHA_INDEX() As String
            Get
                Return ResourceManager.GetString("COMM_MECHA_INDEX", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MENUIDOUKA に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MENUIDOUKA() As String
            Get
                Return ResourceManager.GetString("COMM_MENUIDOUKA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MISENTAKU に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MISENTAKU() As String
            Get
                Return ResourceManager.GetString("COMM_MISENTAKU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MOTOR に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MOTOR() As String
            Get
                Return ResourceManager.GetString("COMM_MOTOR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MOTORCABLE に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MOTORCABLE() As String
            Get
                Return ResourceManager.GetString("COMM_MOTORCABLE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MOTORSENSOR に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MOTORSENSOR() As String
            Get
                Return ResourceManager.GetString("COMM_MOTORSENSOR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MOTORSIZE に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MOTORSIZE() As String
            Get
                Return ResourceManager.GetString("COMM_MOTORSIZE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MOTORWATT に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MOTORWATT() As String
            Get
                Return ResourceManager.GetString("COMM_MOTORWATT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MSG_INPUT に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MSG_INPUT() As String
            Get
                Return ResourceManager.GetString("COMM_MSG_INPUT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MSG_KAKU に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MSG_KAKU() As String
            Get
                Return ResourceManager.GetString("COMM_MSG_KAKU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MSG_KAKUSUU に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MSG_KAKUSUU() As String
            Get
                Return ResourceManager.GetString("COMM_MSG_KAKUSUU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MSG_KUDOUDENNATU に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MSG_KUDOUDENNATU() As String
            Get
                Return ResourceManager.GetString("COMM_MSG_KUDOUDENNATU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MSG_MOTORFOUND に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MSG_MOTORFOUND() As String
            Get
                Return ResourceManager.GetString("COMM_MSG_MOTORFOUND", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MSG_NOTSELECT に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MSG_NOTSELECT() As String
            Get
                Return ResourceManager.GetString("COMM_MSG_NOTSELECT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_MSG_WATTSUU に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_MSG_WATTSUU() As String
            Get
                Return ResourceManager.GetString("COMM_MSG_WATTSUU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_NASI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_NASI() As String
            Get
                Return ResourceManager.GetString("COMM_NASI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_OIL_NASI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_OIL_NASI() As String
            Get
                Return ResourceManager.GetString("COMM_OIL_NASI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_OIL_SEAL に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_OIL_SEAL() As String
            Get
                Return ResourceManager.GetString("COMM_OIL_SEAL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_OIL_SITEI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_OIL_SITEI() As String
            Get
                Return ResourceManager.GetString("COMM_OIL_SITEI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_OIL_TUKI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_OIL_TUKI() As String
            Get
                Return ResourceManager.GetString("COMM_OIL_TUKI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_PARTS に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_PARTS() As String
            Get
                Return ResourceManager.GetString("COMM_PARTS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_Please に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_Please() As String
            Get
                Return ResourceManager.GetString("COMM_Please", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_PLEASESELMOTOR に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_PLEASESELMOTOR() As String
            Get
                Return ResourceManager.GetString("COMM_PLEASESELMOTOR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_PLESESELPARTS に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_PLESESELPARTS() As String
            Get
                Return ResourceManager.GetString("COMM_PLESESELPARTS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_QUANTITY に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_QUANTITY() As String
            Get
                Return ResourceManager.GetString("COMM_QUANTITY", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_RESISTOR に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_RESISTOR() As String
            Get
                Return ResourceManager.GetString("COMM_RESISTOR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_RESOLVER に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_RESOLVER() As String
            Get
                Return ResourceManager.GetString("COMM_RESOLVER", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_RESOLVER_SENSOR に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_RESOLVER_SENSOR() As String
            Get
                Return ResourceManager.GetString("COMM_RESOLVER_SENSOR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_SAIKEISAN に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_SAIKEISAN() As String
            Get
                Return ResourceManager.GetString("COMM_SAIKEISAN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_SAIKEISANHITUYOU に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_SAIKEISANHITUYOU() As String
            Get
                Return ResourceManager.GetString("COMM_SAIKEISANHITUYOU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_SANKOUTI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_SANKOUTI() As String
            Get
                Return ResourceManager.GetString("COMM_SANKOUTI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_SEL_IFVOLT に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_SEL_IFVOLT() As String
            Get
                Return ResourceManager.GetString("COMM_SEL_IFVOLT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_SEL_MOTORSPEC に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_SEL_MOTORSPEC() As String
            Get
                Return ResourceManager.GetString("COMM_SEL_MOTORSPEC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_SENSOR に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_SENSOR() As String
            Get
                Return ResourceManager.GetString("COMM_SENSOR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_SENSORCABLE に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_SENSORCABLE() As String
            Get
                Return ResourceManager.GetString("COMM_SENSORCABLE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_SIRIES に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_SIRIES() As String
            Get
                Return ResourceManager.GetString("COMM_SIRIES", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_SITEI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_SITEI() As String
            Get
                Return ResourceManager.GetString("COMM_SITEI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_SITEI_END に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_SITEI_END() As String
            Get
                Return ResourceManager.GetString("COMM_SITEI_END", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_SITEIDEKIMASEN に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_SITEIDEKIMASEN() As String
            Get
                Return ResourceManager.GetString("COMM_SITEIDEKIMASEN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_SIZE_SITEI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_SIZE_SITEI() As String
            Get
                Return ResourceManager.GetString("COMM_SIZE_SITEI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_SPEC に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_SPEC() As String
            Get
                Return ResourceManager.GetString("COMM_SPEC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_TA8413_30W に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_TA8413_30W() As String
            Get
                Return ResourceManager.GetString("COMM_TA8413_30W", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_TUKI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_TUKI() As String
            Get
                Return ResourceManager.GetString("COMM_TUKI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_VOL_SITEI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_VOL_SITEI() As String
            Get
                Return ResourceManager.GetString("COMM_VOL_SITEI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_VOLTAGE に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_VOLTAGE() As String
            Get
                Return ResourceManager.GetString("COMM_VOLTAGE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_WATT_IJYOUTEIKOU に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_WATT_IJYOUTEIKOU() As String
            Get
                Return ResourceManager.GetString("COMM_WATT_IJYOUTEIKOU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_WATT_SITEI に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_WATT_SITEI() As String
            Get
                Return ResourceManager.GetString("COMM_WATT_SITEI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  COMM_WATTIJYOU に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property COMM_WATTIJYOU() As String
            Get
                Return ResourceManager.GetString("COMM_WATTIJYOU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  MAIN_MSG_RESTART01 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property MAIN_MSG_RESTART01() As String
            Get
                Return ResourceManager.GetString("MAIN_MSG_RESTART01", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  MAIN_MSG_RESTART02 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property MAIN_MSG_RESTART02() As String
            Get
                Return ResourceManager.GetString("MAIN_MSG_RESTART02", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  MAIN_MSG_RESTART03 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property MAIN_MSG_RESTART03() As String
            Get
                Return ResourceManager.GetString("MAIN_MSG_RESTART03", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  MAIN_MSG01_WELCOME に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property MAIN_MSG01_WELCOME() As String
            Get
                Return ResourceManager.GetString("MAIN_MSG01_WELCOME", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property SynetoLogo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SynetoLogo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ブロック図_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ブロック図_01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ブロック図_8410_003() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ブロック図_8410_003", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ブロック図_8410_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ブロック図_8410_01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ブロック図_8410_011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ブロック図_8410_011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ブロック図_8410_012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ブロック図_8410_012", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ブロック図_8410_013() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ブロック図_8410_013", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ブロック図_8410_03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ブロック図_8410_03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ブロック図_8410_04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ブロック図_8410_04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ブロック図_8410_05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ブロック図_8410_05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ブロック図_8410_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ブロック図_8410_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ブロック図_8410_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ブロック図_8410_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ブロック試し() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ブロック試し", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property ブロック試し1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ブロック試し1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
