Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.10.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ' Mono's settings provider writes a setting that wasn't set since loading as empty, so each
        ' is set to its own value before saving and keeps its default (the member view's "A", ...).
        Public Overrides Sub Save()
            For Each prop As Global.System.Configuration.SettingsProperty In Properties
                Me(prop.Name) = Me(prop.Name)
            Next
            MyBase.Save()
        End Sub
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CONFIG_AUTO_LOGIN_ID() As String
            Get
                Return CType(Me("CONFIG_AUTO_LOGIN_ID"),String)
            End Get
            Set
                Me("CONFIG_AUTO_LOGIN_ID") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CONFIG_AUTO_LOGIN_TF() As String
            Get
                Return CType(Me("CONFIG_AUTO_LOGIN_TF"),String)
            End Get
            Set
                Me("CONFIG_AUTO_LOGIN_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_MAIN_MAX_TF() As Boolean
            Get
                Return CType(Me("CONFIG_MAIN_MAX_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_MAIN_MAX_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CONFIG_MAIN_X_WIDTH() As String
            Get
                Return CType(Me("CONFIG_MAIN_X_WIDTH"),String)
            End Get
            Set
                Me("CONFIG_MAIN_X_WIDTH") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CONFIG_MAIN_Y_HEIGHT() As String
            Get
                Return CType(Me("CONFIG_MAIN_Y_HEIGHT"),String)
            End Get
            Set
                Me("CONFIG_MAIN_Y_HEIGHT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SMS_RECEIVER_NUMBER() As Integer
            Get
                Return CType(Me("SMS_RECEIVER_NUMBER"),Integer)
            End Get
            Set
                Me("SMS_RECEIVER_NUMBER") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SMS_SENDER_NUMBER() As String
            Get
                Return CType(Me("SMS_SENDER_NUMBER"),String)
            End Get
            Set
                Me("SMS_SENDER_NUMBER") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_AUTO_START() As Boolean
            Get
                Return CType(Me("CONFIG_AUTO_START"),Boolean)
            End Get
            Set
                Me("CONFIG_AUTO_START") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CONFIG_ATTEND_SERIALPORT_1() As String
            Get
                Return CType(Me("CONFIG_ATTEND_SERIALPORT_1"),String)
            End Get
            Set
                Me("CONFIG_ATTEND_SERIALPORT_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CONFIG_ATTEND_SERIALPORT_2() As String
            Get
                Return CType(Me("CONFIG_ATTEND_SERIALPORT_2"),String)
            End Get
            Set
                Me("CONFIG_ATTEND_SERIALPORT_2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("400")>  _
        Public Property CONFIG_MEMBERINFO_LIST_SIZE() As Integer
            Get
                Return CType(Me("CONFIG_MEMBERINFO_LIST_SIZE"),Integer)
            End Get
            Set
                Me("CONFIG_MEMBERINFO_LIST_SIZE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_ATTEND_AUTO_START() As Boolean
            Get
                Return CType(Me("CONFIG_ATTEND_AUTO_START"),Boolean)
            End Get
            Set
                Me("CONFIG_ATTEND_AUTO_START") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_ATTEND_TASKBAR_VIEW() As Boolean
            Get
                Return CType(Me("CONFIG_ATTEND_TASKBAR_VIEW"),Boolean)
            End Get
            Set
                Me("CONFIG_ATTEND_TASKBAR_VIEW") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_ATTEND_TOPMOST() As Boolean
            Get
                Return CType(Me("CONFIG_ATTEND_TOPMOST"),Boolean)
            End Get
            Set
                Me("CONFIG_ATTEND_TOPMOST") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_ATTEND_MEMBER_VIEW_TF() As Boolean
            Get
                Return CType(Me("CONFIG_ATTEND_MEMBER_VIEW_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_ATTEND_MEMBER_VIEW_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SMS_SEND_ADVER_TF() As Boolean
            Get
                Return CType(Me("SMS_SEND_ADVER_TF"),Boolean)
            End Get
            Set
                Me("SMS_SEND_ADVER_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property OPTION_PAYMENTLIST_VIEWPAYTF() As Boolean
            Get
                Return CType(Me("OPTION_PAYMENTLIST_VIEWPAYTF"),Boolean)
            End Get
            Set
                Me("OPTION_PAYMENTLIST_VIEWPAYTF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CONFIG_CID_ID() As String
            Get
                Return CType(Me("CONFIG_CID_ID"),String)
            End Get
            Set
                Me("CONFIG_CID_ID") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CONFIG_CID_PW() As String
            Get
                Return CType(Me("CONFIG_CID_PW"),String)
            End Get
            Set
                Me("CONFIG_CID_PW") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_CID_ALERT_TF() As Boolean
            Get
                Return CType(Me("CONFIG_CID_ALERT_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_CID_ALERT_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_CID_MEMBER_TF() As Boolean
            Get
                Return CType(Me("CONFIG_CID_MEMBER_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_CID_MEMBER_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CONFIG_CID_USEDIV() As String
            Get
                Return CType(Me("CONFIG_CID_USEDIV"),String)
            End Get
            Set
                Me("CONFIG_CID_USEDIV") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("A")>  _
        Public Property CONFIG_HOME_DEFAULT() As String
            Get
                Return CType(Me("CONFIG_HOME_DEFAULT"),String)
            End Get
            Set
                Me("CONFIG_HOME_DEFAULT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_TIME_AUTO_START_TF() As Boolean
            Get
                Return CType(Me("CONFIG_TIME_AUTO_START_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_TIME_AUTO_START_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_TIME_CROSS_FADE_TF() As Boolean
            Get
                Return CType(Me("CONFIG_TIME_CROSS_FADE_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_TIME_CROSS_FADE_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_TIME_FIXED_PLAY_TF() As Boolean
            Get
                Return CType(Me("CONFIG_TIME_FIXED_PLAY_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_TIME_FIXED_PLAY_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_TIME_POPUP_AHEAD_TF() As Boolean
            Get
                Return CType(Me("CONFIG_TIME_POPUP_AHEAD_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_TIME_POPUP_AHEAD_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("256")>  _
        Public Property CONFIG_MEMBERINFO_BASE_SIZE() As Integer
            Get
                Return CType(Me("CONFIG_MEMBERINFO_BASE_SIZE"),Integer)
            End Get
            Set
                Me("CONFIG_MEMBERINFO_BASE_SIZE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_AUTO_MEMBERNO() As Boolean
            Get
                Return CType(Me("CONFIG_AUTO_MEMBERNO"),Boolean)
            End Get
            Set
                Me("CONFIG_AUTO_MEMBERNO") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_KIOSK_AUTO_START() As Boolean
            Get
                Return CType(Me("CONFIG_KIOSK_AUTO_START"),Boolean)
            End Get
            Set
                Me("CONFIG_KIOSK_AUTO_START") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_KIOSK_TASKBAR_VIEW() As Boolean
            Get
                Return CType(Me("CONFIG_KIOSK_TASKBAR_VIEW"),Boolean)
            End Get
            Set
                Me("CONFIG_KIOSK_TASKBAR_VIEW") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_KIOSK_TOPMOST() As Boolean
            Get
                Return CType(Me("CONFIG_KIOSK_TOPMOST"),Boolean)
            End Get
            Set
                Me("CONFIG_KIOSK_TOPMOST") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_CID_POPUP_TF() As Boolean
            Get
                Return CType(Me("CONFIG_CID_POPUP_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_CID_POPUP_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_MEMBER_ADD_MODE() As Boolean
            Get
                Return CType(Me("CONFIG_MEMBER_ADD_MODE"),Boolean)
            End Get
            Set
                Me("CONFIG_MEMBER_ADD_MODE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CONFIG_NONMEMBER_VIEW() As Integer
            Get
                Return CType(Me("CONFIG_NONMEMBER_VIEW"),Integer)
            End Get
            Set
                Me("CONFIG_NONMEMBER_VIEW") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_PRINT_RECEIPT_TF() As Boolean
            Get
                Return CType(Me("CONFIG_PRINT_RECEIPT_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_PRINT_RECEIPT_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_KIOSK_AUTO_START_RESERVE() As Boolean
            Get
                Return CType(Me("CONFIG_KIOSK_AUTO_START_RESERVE"),Boolean)
            End Get
            Set
                Me("CONFIG_KIOSK_AUTO_START_RESERVE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_KIOSK_TASKBAR_VIEW_RESERVE() As Boolean
            Get
                Return CType(Me("CONFIG_KIOSK_TASKBAR_VIEW_RESERVE"),Boolean)
            End Get
            Set
                Me("CONFIG_KIOSK_TASKBAR_VIEW_RESERVE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_KIOSK_TOPMOST_RESERVE() As Boolean
            Get
                Return CType(Me("CONFIG_KIOSK_TOPMOST_RESERVE"),Boolean)
            End Get
            Set
                Me("CONFIG_KIOSK_TOPMOST_RESERVE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_MAIN_MEMBER_LIST_TF() As Boolean
            Get
                Return CType(Me("CONFIG_MAIN_MEMBER_LIST_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_MAIN_MEMBER_LIST_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_NEW_USER_GREETING_TF() As Boolean
            Get
                Return CType(Me("CONFIG_NEW_USER_GREETING_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_NEW_USER_GREETING_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CONFIG_MEMBER_AFTER_WORK() As Integer
            Get
                Return CType(Me("CONFIG_MEMBER_AFTER_WORK"),Integer)
            End Get
            Set
                Me("CONFIG_MEMBER_AFTER_WORK") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("A")>  _
        Public Property CONFIG_MEMBERINFO_VIEW_MODE() As String
            Get
                Return CType(Me("CONFIG_MEMBERINFO_VIEW_MODE"),String)
            End Get
            Set
                Me("CONFIG_MEMBERINFO_VIEW_MODE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property OPTION_PAYMENTLIST_VIEWSTOCKTF() As Boolean
            Get
                Return CType(Me("OPTION_PAYMENTLIST_VIEWSTOCKTF"),Boolean)
            End Get
            Set
                Me("OPTION_PAYMENTLIST_VIEWSTOCKTF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OPTION_POINT_MOBILE_AUTH() As Boolean
            Get
                Return CType(Me("OPTION_POINT_MOBILE_AUTH"),Boolean)
            End Get
            Set
                Me("OPTION_POINT_MOBILE_AUTH") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_APP_POINT_SERVER_TF() As Boolean
            Get
                Return CType(Me("CONFIG_APP_POINT_SERVER_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_APP_POINT_SERVER_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_POINT_AUTORUN_TF() As Boolean
            Get
                Return CType(Me("CONFIG_POINT_AUTORUN_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_POINT_AUTORUN_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_POINT_TOPMOST_TF() As Boolean
            Get
                Return CType(Me("CONFIG_POINT_TOPMOST_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_POINT_TOPMOST_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property CONFIG_CID_ALERT_TIME() As Integer
            Get
                Return CType(Me("CONFIG_CID_ALERT_TIME"),Integer)
            End Get
            Set
                Me("CONFIG_CID_ALERT_TIME") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")>  _
        Public Property CONFIG_KSCAT_IP() As String
            Get
                Return CType(Me("CONFIG_KSCAT_IP"),String)
            End Get
            Set
                Me("CONFIG_KSCAT_IP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("27015")>  _
        Public Property CONFIG_KSCAT_PORT() As Integer
            Get
                Return CType(Me("CONFIG_KSCAT_PORT"),Integer)
            End Get
            Set
                Me("CONFIG_KSCAT_PORT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_KSCAT_USE_TF() As Boolean
            Get
                Return CType(Me("CONFIG_KSCAT_USE_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_KSCAT_USE_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CONFIG_KSCAT_ID() As String
            Get
                Return CType(Me("CONFIG_KSCAT_ID"),String)
            End Get
            Set
                Me("CONFIG_KSCAT_ID") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CONFIG_MEMBER_SEARCH_OPTION() As Integer
            Get
                Return CType(Me("CONFIG_MEMBER_SEARCH_OPTION"),Integer)
            End Get
            Set
                Me("CONFIG_MEMBER_SEARCH_OPTION") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CONFIG_MEMBER_SEARCH_HISTORY() As String
            Get
                Return CType(Me("CONFIG_MEMBER_SEARCH_HISTORY"),String)
            End Get
            Set
                Me("CONFIG_MEMBER_SEARCH_HISTORY") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CONFIG_LOGIN_LOGO_IMAGE() As String
            Get
                Return CType(Me("CONFIG_LOGIN_LOGO_IMAGE"),String)
            End Get
            Set
                Me("CONFIG_LOGIN_LOGO_IMAGE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property PAYNEW_SERVICE_TYPE() As Integer
            Get
                Return CType(Me("PAYNEW_SERVICE_TYPE"),Integer)
            End Get
            Set
                Me("PAYNEW_SERVICE_TYPE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PAYNEW_TYPE() As Integer
            Get
                Return CType(Me("PAYNEW_TYPE"),Integer)
            End Get
            Set
                Me("PAYNEW_TYPE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_PAYMENT_POINT_TF() As Boolean
            Get
                Return CType(Me("CONFIG_PAYMENT_POINT_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_PAYMENT_POINT_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_PAYMENT_SIMPLE_TF() As Boolean
            Get
                Return CType(Me("CONFIG_PAYMENT_SIMPLE_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_PAYMENT_SIMPLE_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_CALL_ALERT_TF() As Boolean
            Get
                Return CType(Me("CONFIG_CALL_ALERT_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_CALL_ALERT_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_CALL_MEMBER_TF() As Boolean
            Get
                Return CType(Me("CONFIG_CALL_MEMBER_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_CALL_MEMBER_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_CALL_POPUP_TF() As Boolean
            Get
                Return CType(Me("CONFIG_CALL_POPUP_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_CALL_POPUP_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_SMS_ALERT_TF() As Boolean
            Get
                Return CType(Me("CONFIG_SMS_ALERT_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_SMS_ALERT_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_SMS_SOUND_TF() As Boolean
            Get
                Return CType(Me("CONFIG_SMS_SOUND_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_SMS_SOUND_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIT_MSGBOX_SOUND_TF() As Boolean
            Get
                Return CType(Me("CONFIT_MSGBOX_SOUND_TF"),Boolean)
            End Get
            Set
                Me("CONFIT_MSGBOX_SOUND_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CONFIG_HEAVY_RESULT_OPTION() As Integer
            Get
                Return CType(Me("CONFIG_HEAVY_RESULT_OPTION"),Integer)
            End Get
            Set
                Me("CONFIG_HEAVY_RESULT_OPTION") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CONFIG_DUMMY_CHECK() As String
            Get
                Return CType(Me("CONFIG_DUMMY_CHECK"),String)
            End Get
            Set
                Me("CONFIG_DUMMY_CHECK") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_BETA_USER_TF() As Boolean
            Get
                Return CType(Me("CONFIG_BETA_USER_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_BETA_USER_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_INSTALLSALE_POPUP_TF() As Boolean
            Get
                Return CType(Me("CONFIG_INSTALLSALE_POPUP_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_INSTALLSALE_POPUP_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_INSTALLSALE_AUTOMEMBER_TF() As Boolean
            Get
                Return CType(Me("CONFIG_INSTALLSALE_AUTOMEMBER_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_INSTALLSALE_AUTOMEMBER_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_INSTALLSALE_AUTOMEMBERSHIP_TF() As Boolean
            Get
                Return CType(Me("CONFIG_INSTALLSALE_AUTOMEMBERSHIP_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_INSTALLSALE_AUTOMEMBERSHIP_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DEFAULT_TAB_RESERVE() As String
            Get
                Return CType(Me("DEFAULT_TAB_RESERVE"),String)
            End Get
            Set
                Me("DEFAULT_TAB_RESERVE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DEFAULT_TAB_COUNSEL() As String
            Get
                Return CType(Me("DEFAULT_TAB_COUNSEL"),String)
            End Get
            Set
                Me("DEFAULT_TAB_COUNSEL") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DEFAULT_TAB_MEMBERLIST() As String
            Get
                Return CType(Me("DEFAULT_TAB_MEMBERLIST"),String)
            End Get
            Set
                Me("DEFAULT_TAB_MEMBERLIST") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DEFAULT_TAB_MSG() As String
            Get
                Return CType(Me("DEFAULT_TAB_MSG"),String)
            End Get
            Set
                Me("DEFAULT_TAB_MSG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DEFAULT_TAB_ATTEND() As String
            Get
                Return CType(Me("DEFAULT_TAB_ATTEND"),String)
            End Get
            Set
                Me("DEFAULT_TAB_ATTEND") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DEFAULT_TAB_PAYMENT() As String
            Get
                Return CType(Me("DEFAULT_TAB_PAYMENT"),String)
            End Get
            Set
                Me("DEFAULT_TAB_PAYMENT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CONFIG_KSNET_SIGN_PATH() As String
            Get
                Return CType(Me("CONFIG_KSNET_SIGN_PATH"),String)
            End Get
            Set
                Me("CONFIG_KSNET_SIGN_PATH") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_BIRTH_MEMBER_TF() As Boolean
            Get
                Return CType(Me("CONFIG_BIRTH_MEMBER_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_BIRTH_MEMBER_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_ATTEND_NOTIFY_TF() As Boolean
            Get
                Return CType(Me("CONFIG_ATTEND_NOTIFY_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_ATTEND_NOTIFY_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("400")>  _
        Public Property CONFIG_RESERVE_CALENDAR_LIST_SIZE() As Integer
            Get
                Return CType(Me("CONFIG_RESERVE_CALENDAR_LIST_SIZE"),Integer)
            End Get
            Set
                Me("CONFIG_RESERVE_CALENDAR_LIST_SIZE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_END_MEMBER_TF() As Boolean
            Get
                Return CType(Me("CONFIG_END_MEMBER_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_END_MEMBER_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CONFIG_DUPLICATE_RUN_TYPE() As Integer
            Get
                Return CType(Me("CONFIG_DUPLICATE_RUN_TYPE"),Integer)
            End Get
            Set
                Me("CONFIG_DUPLICATE_RUN_TYPE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_RESERVE_NOTIFY_TF() As Boolean
            Get
                Return CType(Me("CONFIG_RESERVE_NOTIFY_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_RESERVE_NOTIFY_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("600")>  _
        Public Property CONFIG_HOMECALENDAR_BASE_SIZE() As Integer
            Get
                Return CType(Me("CONFIG_HOMECALENDAR_BASE_SIZE"),Integer)
            End Get
            Set
                Me("CONFIG_HOMECALENDAR_BASE_SIZE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_MEMREG_NOTIFY_TF() As Boolean
            Get
                Return CType(Me("CONFIG_MEMREG_NOTIFY_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_MEMREG_NOTIFY_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property CONFIG_CALENDAR_ITEM_COUNT() As Integer
            Get
                Return CType(Me("CONFIG_CALENDAR_ITEM_COUNT"),Integer)
            End Get
            Set
                Me("CONFIG_CALENDAR_ITEM_COUNT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property START_ONETIME_PERMIT_TF() As Boolean
            Get
                Return CType(Me("START_ONETIME_PERMIT_TF"),Boolean)
            End Get
            Set
                Me("START_ONETIME_PERMIT_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property CONFIG_MAIN_FAST_ADD() As Integer
            Get
                Return CType(Me("CONFIG_MAIN_FAST_ADD"),Integer)
            End Get
            Set
                Me("CONFIG_MAIN_FAST_ADD") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_KIOSK_AUTO_START_PAYMENT() As Boolean
            Get
                Return CType(Me("CONFIG_KIOSK_AUTO_START_PAYMENT"),Boolean)
            End Get
            Set
                Me("CONFIG_KIOSK_AUTO_START_PAYMENT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_KIOSK_TASKBAR_VIEW_PAYMENT() As Boolean
            Get
                Return CType(Me("CONFIG_KIOSK_TASKBAR_VIEW_PAYMENT"),Boolean)
            End Get
            Set
                Me("CONFIG_KIOSK_TASKBAR_VIEW_PAYMENT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_KIOSK_TOPMOST_PAYMENT() As Boolean
            Get
                Return CType(Me("CONFIG_KIOSK_TOPMOST_PAYMENT"),Boolean)
            End Get
            Set
                Me("CONFIG_KIOSK_TOPMOST_PAYMENT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_COUNSEL_AUTO_COMPLETE_TF() As Boolean
            Get
                Return CType(Me("CONFIG_COUNSEL_AUTO_COMPLETE_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_COUNSEL_AUTO_COMPLETE_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property CONFIG_END_MEMBER_DAYGAP() As Integer
            Get
                Return CType(Me("CONFIG_END_MEMBER_DAYGAP"),Integer)
            End Get
            Set
                Me("CONFIG_END_MEMBER_DAYGAP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_RESERVE_NOTIFY_ALARM_TF() As Boolean
            Get
                Return CType(Me("CONFIG_RESERVE_NOTIFY_ALARM_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_RESERVE_NOTIFY_ALARM_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_MEMREG_NOTIFY_ALARM_TF() As Boolean
            Get
                Return CType(Me("CONFIG_MEMREG_NOTIFY_ALARM_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_MEMREG_NOTIFY_ALARM_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_ATTEND_NOTIFY_ALARM_TF() As Boolean
            Get
                Return CType(Me("CONFIG_ATTEND_NOTIFY_ALARM_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_ATTEND_NOTIFY_ALARM_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_COUNSEL_NOTIFY_ALARM_TF() As Boolean
            Get
                Return CType(Me("CONFIG_COUNSEL_NOTIFY_ALARM_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_COUNSEL_NOTIFY_ALARM_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_MEMBER_MEMO_ONLY_TF() As Boolean
            Get
                Return CType(Me("CONFIG_MEMBER_MEMO_ONLY_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_MEMBER_MEMO_ONLY_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_KSCAT_PRINT_TF() As Boolean
            Get
                Return CType(Me("CONFIG_KSCAT_PRINT_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_KSCAT_PRINT_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CONFIG_PROGRAM_EXIT_CONFIRM_TF() As Boolean
            Get
                Return CType(Me("CONFIG_PROGRAM_EXIT_CONFIRM_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_PROGRAM_EXIT_CONFIRM_TF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("65001")>  _
        Public Property CONFIG_EXCEL_CODEPAGE() As Integer
            Get
                Return CType(Me("CONFIG_EXCEL_CODEPAGE"),Integer)
            End Get
            Set
                Me("CONFIG_EXCEL_CODEPAGE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DEFAULT_TAB_MEMBERINFO() As String
            Get
                Return CType(Me("DEFAULT_TAB_MEMBERINFO"),String)
            End Get
            Set
                Me("DEFAULT_TAB_MEMBERINFO") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CONFIG_ATTEND_NOTIFY_ONE_TF() As Boolean
            Get
                Return CType(Me("CONFIG_ATTEND_NOTIFY_ONE_TF"),Boolean)
            End Get
            Set
                Me("CONFIG_ATTEND_NOTIFY_ONE_TF") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
End Namespace
