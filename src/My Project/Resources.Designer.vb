Namespace My.Resources

    ''' <summary>
    ''' The program's sounds, embedded from the Resources folder. Each read gives a new stream.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private Function Sound(ByVal Name As String) As Global.System.IO.Stream
            Return GetType(Resources).Assembly.GetManifestResourceStream(Name & ".wav")
        End Function

        Friend ReadOnly Property BUZZER() As Global.System.IO.Stream
            Get
                Return Sound("BUZZER")
            End Get
        End Property

        Friend ReadOnly Property BUZZER_2() As Global.System.IO.Stream
            Get
                Return Sound("BUZZER_2")
            End Get
        End Property

        Friend ReadOnly Property BUZZER_4() As Global.System.IO.Stream
            Get
                Return Sound("BUZZER_4")
            End Get
        End Property

        Friend ReadOnly Property Begin_60_2() As Global.System.IO.Stream
            Get
                Return Sound("Begin_60_2")
            End Get
        End Property

    End Module

End Namespace
