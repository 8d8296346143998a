Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        'Mono's settings provider writes a setting that still holds its default as an empty value,
        'which then replaces the default at the next start. Each setting is given its own value
        'first, so that all of them are written as they are.
        Public Overrides Sub Save()
            For Each setting As Global.System.Configuration.SettingsProperty In Me.Properties
                Me(setting.Name) = Me(setting.Name)
            Next
            MyBase.Save()
        End Sub

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute(".")> _
        Public Property ProgramFolderPath() As String
            Get
                Return CType(Me("ProgramFolderPath"), String)
            End Get
            Set(ByVal value As String)
                Me("ProgramFolderPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserName() As String
            Get
                Return CType(Me("UserName"), String)
            End Get
            Set(ByVal value As String)
                Me("UserName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Tasks")> _
        Public Property Tab1Section() As String
            Get
                Return CType(Me("Tab1Section"), String)
            End Get
            Set(ByVal value As String)
                Me("Tab1Section") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Notes")> _
        Public Property Tab2Section() As String
            Get
                Return CType(Me("Tab2Section"), String)
            End Get
            Set(ByVal value As String)
                Me("Tab2Section") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Meetings")> _
        Public Property Tab3Section() As String
            Get
                Return CType(Me("Tab3Section"), String)
            End Get
            Set(ByVal value As String)
                Me("Tab3Section") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property TaskbarVisible() As Boolean
            Get
                Return CType(Me("TaskbarVisible"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("TaskbarVisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property EnableHide() As Boolean
            Get
                Return CType(Me("EnableHide"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("EnableHide") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property showMobileSync() As Boolean
            Get
                Return CType(Me("showMobileSync"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("showMobileSync") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("YES")> _
        Public Property UseNotifications() As String
            Get
                Return CType(Me("UseNotifications"), String)
            End Get
            Set(ByVal value As String)
                Me("UseNotifications") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Meetings.txt")> _
        Public Property SaveMeetingsPath() As String
            Get
                Return CType(Me("SaveMeetingsPath"), String)
            End Get
            Set(ByVal value As String)
                Me("SaveMeetingsPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Tasks.txt")> _
        Public Property SaveTasksPath() As String
            Get
                Return CType(Me("SaveTasksPath"), String)
            End Get
            Set(ByVal value As String)
                Me("SaveTasksPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Subjects.txt")> _
        Public Property SaveSubjectsPath() As String
            Get
                Return CType(Me("SaveSubjectsPath"), String)
            End Get
            Set(ByVal value As String)
                Me("SaveSubjectsPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Notes1.rtf")> _
        Public Property SaveNotes1Path() As String
            Get
                Return CType(Me("SaveNotes1Path"), String)
            End Get
            Set(ByVal value As String)
                Me("SaveNotes1Path") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Mobile Sync")> _
        Public Property SaveMobileSyncPath() As String
            Get
                Return CType(Me("SaveMobileSyncPath"), String)
            End Get
            Set(ByVal value As String)
                Me("SaveMobileSyncPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Notes 1")> _
        Public Property Notes1Name() As String
            Get
                Return CType(Me("Notes1Name"), String)
            End Get
            Set(ByVal value As String)
                Me("Notes1Name") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Notes 2")> _
        Public Property Notes2Name() As String
            Get
                Return CType(Me("Notes2Name"), String)
            End Get
            Set(ByVal value As String)
                Me("Notes2Name") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Notes 3")> _
        Public Property Notes3Name() As String
            Get
                Return CType(Me("Notes3Name"), String)
            End Get
            Set(ByVal value As String)
                Me("Notes3Name") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Notes 4")> _
        Public Property Notes4Name() As String
            Get
                Return CType(Me("Notes4Name"), String)
            End Get
            Set(ByVal value As String)
                Me("Notes4Name") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("5.5")> _
        Public Property VersionName() As String
            Get
                Return CType(Me("VersionName"), String)
            End Get
            Set(ByVal value As String)
                Me("VersionName") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.My_Daily_Planner_5.x.My.MySettings
            Get
                Return Global.My_Daily_Planner_5.x.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
