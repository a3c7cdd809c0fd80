Namespace My
    ' The user settings that the main form reads and Form2 edits and saves.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' One shared instance wrapped by Synchronized, so reads and writes through it are
        ''' serialized across threads; My.Settings and the tests both reach this same object.
        ''' </summary>
        Public Shared ReadOnly Property [Default]() As MySettings = CType(Synchronized(New MySettings()), MySettings)

        ''' <summary>
        ''' User-scoped, so a saved value goes to the per-user config file and overrides the False
        ''' default; Form2's sound checkbox edits it.
        ''' </summary>
        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
        Public Property Noise() As Boolean
            Get
                ' The indexer returns an Object, which CType unboxes; before anything is saved it
                ' yields the default parsed from the attribute text.
                Return CType(Me("Noise"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Noise") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
        Public Property Balloon() As Boolean
            Get
                Return CType(Me("Balloon"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Balloon") = value
            End Set
        End Property

        ''' <summary>
        ''' Empty by default; the tests show the main form looks it up at load only when it holds
        ''' five characters.
        ''' </summary>
        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
        Public Property Start_zip() As String
            Get
                Return CType(Me("Start_zip"), String)
            End Get
            Set(ByVal value As String)
                Me("Start_zip") = value
            End Set
        End Property

        ''' <summary>
        ''' First of five favourite zips; the main form lists all five in order, empty ones
        ''' included.
        ''' </summary>
        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
        Public Property fav1() As String
            Get
                Return CType(Me("fav1"), String)
            End Get
            Set(ByVal value As String)
                Me("fav1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
        Public Property fav2() As String
            Get
                Return CType(Me("fav2"), String)
            End Get
            Set(ByVal value As String)
                Me("fav2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
        Public Property fav3() As String
            Get
                Return CType(Me("fav3"), String)
            End Get
            Set(ByVal value As String)
                Me("fav3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
        Public Property fav4() As String
            Get
                Return CType(Me("fav4"), String)
            End Get
            Set(ByVal value As String)
                Me("fav4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
        Public Property fav5() As String
            Get
                Return CType(Me("fav5"), String)
            End Get
            Set(ByVal value As String)
                Me("fav5") = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Lets callers write My.Settings without naming the module.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.Weather_Model_Viewer.My.MySettings
            Get
                ' Returns the shared Default instance, so every My.Settings access sees the same
                ' in-memory values until Save or Reload.
                Return Global.Weather_Model_Viewer.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
