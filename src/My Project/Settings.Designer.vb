Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property reportMode() As Integer
            Get
                Return CType(Me("reportMode"), Integer)
            End Get
            Set(value As Integer)
                Me("reportMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property displayResult() As Boolean
            Get
                Return CType(Me("displayResult"), Boolean)
            End Get
            Set(value As Boolean)
                Me("displayResult") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property lastCmy() As String
            Get
                Return CType(Me("lastCmy"), String)
            End Get
            Set(value As String)
                Me("lastCmy") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property lastUser() As String
            Get
                Return CType(Me("lastUser"), String)
            End Get
            Set(value As String)
                Me("lastUser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property lastUserPassword() As String
            Get
                Return CType(Me("lastUserPassword"), String)
            End Get
            Set(value As String)
                Me("lastUserPassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property lastCmyPassword() As String
            Get
                Return CType(Me("lastCmyPassword"), String)
            End Get
            Set(value As String)
                Me("lastCmyPassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property saveCmyPassword() As Boolean
            Get
                Return CType(Me("saveCmyPassword"), Boolean)
            End Get
            Set(value As Boolean)
                Me("saveCmyPassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property saveUserPassword() As Boolean
            Get
                Return CType(Me("saveUserPassword"), Boolean)
            End Get
            Set(value As Boolean)
                Me("saveUserPassword") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), Global.System.Configuration.DefaultSettingValueAttribute("http://crm.racinghub.example/Service1.asmx")> _
        Public ReadOnly Property DraviNia_CRM_Service1() As String
            Get
                Return CType(Me("DraviNia_CRM_Service1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), Global.System.Configuration.DefaultSettingValueAttribute("http://evvetix.racinghub.example/wsEVVETIX.asmx")> _
        Public ReadOnly Property DraviNia_EVVETIX_Service1() As String
            Get
                Return CType(Me("DraviNia_EVVETIX_Service1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), Global.System.Configuration.DefaultSettingValueAttribute("http://pdf.reports.example/wsBELSAVIK.asmx")> _
        Public ReadOnly Property DraviNia_BELSAVIK_Service1() As String
            Get
                Return CType(Me("DraviNia_BELSAVIK_Service1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), Global.System.Configuration.DefaultSettingValueAttribute("Server=127.0.0.1;Port=3306;User=root;Password=testpw;Database=cmysew")> _
        Public ReadOnly Property cmysewConnectionString() As String
            Get
                Return CType(Me("cmysewConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), Global.System.Configuration.DefaultSettingValueAttribute("Server=10.127.37.13;Port=3306;User=root;Password=<password>;Database=cmy")> _
        Public ReadOnly Property cmyConnectionString() As String
            Get
                Return CType(Me("cmyConnectionString"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.DraviNia.My.MySettings
            Get
                Return Global.DraviNia.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
