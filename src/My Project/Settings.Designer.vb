Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FullScreen() As Boolean
            Get
                Return CType(Me("FullScreen"), Boolean)
            End Get
            Set
                Me("FullScreen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Path1() As String
            Get
                Return CType(Me("Path1"), String)
            End Get
            Set
                Me("Path1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Path2() As String
            Get
                Return CType(Me("Path2"), String)
            End Get
            Set
                Me("Path2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RecentSynch1() As String
            Get
                Return CType(Me("RecentSynch1"), String)
            End Get
            Set
                Me("RecentSynch1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RecentSynch2() As String
            Get
                Return CType(Me("RecentSynch2"), String)
            End Get
            Set
                Me("RecentSynch2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RecentSynch3() As String
            Get
                Return CType(Me("RecentSynch3"), String)
            End Get
            Set
                Me("RecentSynch3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RecentSynch4() As String
            Get
                Return CType(Me("RecentSynch4"), String)
            End Get
            Set
                Me("RecentSynch4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RecentSynch5() As String
            Get
                Return CType(Me("RecentSynch5"), String)
            End Get
            Set
                Me("RecentSynch5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RecentSynch6() As String
            Get
                Return CType(Me("RecentSynch6"), String)
            End Get
            Set
                Me("RecentSynch6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RecentSynch7() As String
            Get
                Return CType(Me("RecentSynch7"), String)
            End Get
            Set
                Me("RecentSynch7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RecentSynch8() As String
            Get
                Return CType(Me("RecentSynch8"), String)
            End Get
            Set
                Me("RecentSynch8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RecentSynch9() As String
            Get
                Return CType(Me("RecentSynch9"), String)
            End Get
            Set
                Me("RecentSynch9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SettingsUpgraded() As Boolean
            Get
                Return CType(Me("SettingsUpgraded"), Boolean)
            End Get
            Set
                Me("SettingsUpgraded") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ShareName() As String
            Get
                Return CType(Me("ShareName"), String)
            End Get
            Set
                Me("ShareName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SharePassword() As String
            Get
                Return CType(Me("SharePassword"), String)
            End Get
            Set
                Me("SharePassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SubFolders() As Boolean
            Get
                Return CType(Me("SubFolders"), Boolean)
            End Get
            Set
                Me("SubFolders") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Synchronize")>  _
        Public Property ViewMode() As String
            Get
                Return CType(Me("ViewMode"), String)
            End Get
            Set
                Me("ViewMode") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:18080/WebServices.asmx")>  _
        Public ReadOnly Property File_Synchronizer_com_calletix_WebServices() As String
            Get
                Return CType(Me("File_Synchronizer_com_calletix_WebServices"), String)
            End Get
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.FileSynchronizer.My.MySettings
            Get
                Return Global.FileSynchronizer.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
