Namespace My

    ' The setup kept between sessions: user scope, defaults equal to the FITA INDOOR setup, both
    ' sound levels 8 and the six greetings empty.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("20")> _
        Public Property TotalEnds_Setting() As Integer
            Get
                Return CType(Me("TotalEnds_Setting"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TotalEnds_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property TotalEndsEn_Setting() As Boolean
            Get
                Return CType(Me("TotalEndsEn_Setting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("TotalEndsEn_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("NO")> _
        Public Property SingleLineFlag_Setting() As String
            Get
                Return CType(Me("SingleLineFlag_Setting"), String)
            End Get
            Set(ByVal value As String)
                Me("SingleLineFlag_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property SingleLineFlagEN_Setting() As Boolean
            Get
                Return CType(Me("SingleLineFlagEN_Setting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SingleLineFlagEN_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property StartEnd_Setting() As Integer
            Get
                Return CType(Me("StartEnd_Setting"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("StartEnd_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property StartEndEN_Setting() As Boolean
            Get
                Return CType(Me("StartEndEN_Setting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("StartEndEN_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property StartingLine_Setting() As Integer
            Get
                Return CType(Me("StartingLine_Setting"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("StartingLine_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1st")> _
        Public Property Starting_Line_String_Setting() As String
            Get
                Return CType(Me("Starting_Line_String_Setting"), String)
            End Get
            Set(ByVal value As String)
                Me("Starting_Line_String_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property StartingLineEN_Setting() As Boolean
            Get
                Return CType(Me("StartingLineEN_Setting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("StartingLineEN_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("3")> _
        Public Property ArrowPerEnd_Setting() As Integer
            Get
                Return CType(Me("ArrowPerEnd_Setting"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ArrowPerEnd_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ArrowPerEndEN_Setting() As Boolean
            Get
                Return CType(Me("ArrowPerEndEN_Setting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ArrowPerEndEN_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("20")> _
        Public Property OnlineTime_Setting() As Integer
            Get
                Return CType(Me("OnlineTime_Setting"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("OnlineTime_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property OnlineTimeEN_Setting() As Boolean
            Get
                Return CType(Me("OnlineTimeEN_Setting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OnlineTimeEN_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("2:00")> _
        Public Property MinutePerEnd_Setting() As String
            Get
                Return CType(Me("MinutePerEnd_Setting"), String)
            End Get
            Set(ByVal value As String)
                Me("MinutePerEnd_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property MinutesPerEndEN_Setting() As Boolean
            Get
                Return CType(Me("MinutesPerEndEN_Setting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("MinutesPerEndEN_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("30")> _
        Public Property TimeWarning_Setting() As Integer
            Get
                Return CType(Me("TimeWarning_Setting"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TimeWarning_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property TimerWarningEN_Setting() As Boolean
            Get
                Return CType(Me("TimerWarningEN_Setting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("TimerWarningEN_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("YES")> _
        Public Property PracticeEndsFlag_Setting() As String
            Get
                Return CType(Me("PracticeEndsFlag_Setting"), String)
            End Get
            Set(ByVal value As String)
                Me("PracticeEndsFlag_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property PracticeEndsFlagEN_Setting() As Boolean
            Get
                Return CType(Me("PracticeEndsFlagEN_Setting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PracticeEndsFlagEN_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property PracticeEnds_Setting() As Integer
            Get
                Return CType(Me("PracticeEnds_Setting"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PracticeEnds_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property PracticeEndsEN_Setting() As Boolean
            Get
                Return CType(Me("PracticeEndsEN_Setting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PracticeEndsEN_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("YES")> _
        Public Property AlternateEnds_Setting() As String
            Get
                Return CType(Me("AlternateEnds_Setting"), String)
            End Get
            Set(ByVal value As String)
                Me("AlternateEnds_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property AlternateEndsEN_Setting() As Boolean
            Get
                Return CType(Me("AlternateEndsEN_Setting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AlternateEndsEN_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("A / 1 / T")> _
        Public Property AorBAlwaysUpFirst_Setting() As String
            Get
                Return CType(Me("AorBAlwaysUpFirst_Setting"), String)
            End Get
            Set(ByVal value As String)
                Me("AorBAlwaysUpFirst_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property AorBAlwaysUpFirstEN_Setting() As Boolean
            Get
                Return CType(Me("AorBAlwaysUpFirstEN_Setting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AorBAlwaysUpFirstEN_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("A & B")> _
        Public Property ABLineDesignators_Setting() As String
            Get
                Return CType(Me("ABLineDesignators_Setting"), String)
            End Get
            Set(ByVal value As String)
                Me("ABLineDesignators_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ABLineDesignatorsEN_Setting() As Boolean
            Get
                Return CType(Me("ABLineDesignatorsEN_Setting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ABLineDesignatorsEN_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("A")> _
        Public Property FirstLine_Setting() As String
            Get
                Return CType(Me("FirstLine_Setting"), String)
            End Get
            Set(ByVal value As String)
                Me("FirstLine_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("B")> _
        Public Property SecondLine_Setting() As String
            Get
                Return CType(Me("SecondLine_Setting"), String)
            End Get
            Set(ByVal value As String)
                Me("SecondLine_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("YES")> _
        Public Property BeepFlag_Setting() As String
            Get
                Return CType(Me("BeepFlag_Setting"), String)
            End Get
            Set(ByVal value As String)
                Me("BeepFlag_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property BeepFlagEN_Setting() As Boolean
            Get
                Return CType(Me("BeepFlagEN_Setting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("BeepFlagEN_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("8")> _
        Public Property Buzzer_Setting() As Integer
            Get
                Return CType(Me("Buzzer_Setting"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Buzzer_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("8")> _
        Public Property Voice_Setting() As Integer
            Get
                Return CType(Me("Voice_Setting"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Voice_Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Greeting1() As String
            Get
                Return CType(Me("Greeting1"), String)
            End Get
            Set(ByVal value As String)
                Me("Greeting1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Greeting2() As String
            Get
                Return CType(Me("Greeting2"), String)
            End Get
            Set(ByVal value As String)
                Me("Greeting2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Greeting3() As String
            Get
                Return CType(Me("Greeting3"), String)
            End Get
            Set(ByVal value As String)
                Me("Greeting3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Greeting4() As String
            Get
                Return CType(Me("Greeting4"), String)
            End Get
            Set(ByVal value As String)
                Me("Greeting4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Greeting5() As String
            Get
                Return CType(Me("Greeting5"), String)
            End Get
            Set(ByVal value As String)
                Me("Greeting5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Greeting6() As String
            Get
                Return CType(Me("Greeting6"), String)
            End Get
            Set(ByVal value As String)
                Me("Greeting6") = value
            End Set
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Low_Res_Timer11.My.MySettings
            Get
                Return Global.Low_Res_Timer11.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
