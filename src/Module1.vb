''' <summary>
''' What the setup menu, the timer screens and the makeup dialog share: the setup values, the
''' running counts, the line table, the end timing, the colours and the sound.
''' </summary>
Public Module Module1

    '       SETUP VALUES (set by the setup menu)

    Public TotalEnds As Integer
    Public SingleLineFlag As String
    Public Starting_End As Integer
    Public Starting_Line As Integer
    Public ArrowsPerEnd As Integer
    Public OnlineTime As Integer
    Public MinutesPerEnd As String
    Public TimePerEnd As Integer
    Public TimeWarning As Integer
    Public Practice_Ends_Flag As String
    Public Practice_Ends As Integer
    Public Practice_Ends_Left As Integer
    Public Practice_Ends_Early_Exit_Flag As String
    Public Early_Timer_Exit As Boolean
    Public AlternateEnds As String
    Public AorBAlwaysUpFirst As String
    Public AB12 As String
    Public Beep_Flag As String

    '       COUNTS

    Public OnlineTimeLeft As Integer
    Public SecondsLeftToShoot As Integer
    Public Number_of_Beeps As Integer
    Public Color_Time As Integer
    Public MsgBox_Restart As MsgBoxResult

    ''' <summary>
    ''' Line table of the timer screen: key text to the line designator that shoots.
    ''' </summary>
    Public A_B As New Collection
    Public AorB As String

    '       END TIMING (stamps are seconds since midnight)

    Public Duration_Start As Double
    Public Duration_End As Double
    Public Duration_Break_Start As Double
    Public Duration_Break_End As Double
    Public Duration_Time As Double
    Public Duration_Time_Average As Double
    Public Duration_Time_Average_Cumulative As Double
    Public Duration_Time_Average_EndCount As Integer
    Public Duration_First_End_Flag As Boolean
    Public Duration_Restart_Flag As Boolean
    Public Duration_Break_Started_Flag As Boolean
    Public Duration_Display As Date
    Public Duration_Time_Average_Display As Date

    '       GREETINGS, STARTING TIME AND MAKEUP

    Public Greeting As String
    Public Greeting_Save As String
    Public GreetingsOnOffB As Boolean
    Public Time_Till_Shoot_Begins As Integer
    Public MakeupArrows As Integer
    Public MakeupMatchOnlineTime As Integer

    '       SCREEN AND COLOURS

    Public intX As Integer = Screen.PrimaryScreen.Bounds.Width
    Public intY As Integer = Screen.PrimaryScreen.Bounds.Height
    Public Red As Color = Color.Red
    Public Green As Color = Color.Lime
    Public Yellow As Color = Color.Yellow
    Public Timer_Screen_Color As Color

    '       SOUND (levels 0-10; volumes 0-65535 for each channel)

    Public Buzzer_Level As Integer
    Public Voice_Level As Integer
    Public BuzzerVolume As Integer
    Public VoiceVolume As Integer
    Public InitialVolume As Integer

    ''' <summary>
    ''' The wave-out volume: the low word is the left channel, the high word the right.
    ''' </summary>
    Public Declare Function waveOutGetVolume Lib "winmm.dll" (ByVal uDeviceID As Integer, ByRef lpdwVolume As Integer) As Integer
    Public Declare Function waveOutSetVolume Lib "winmm.dll" (ByVal uDeviceID As Integer, ByVal dwVolume As Integer) As Integer

    ''' <summary>
    ''' Sets both channels to BuzzerVolume for "Buzzer" or to VoiceVolume for "Voice".
    ''' </summary>
    Public Sub Volume_Level(ByVal Kind As String)

        Dim Volume As Integer = 0

        If Kind = "Buzzer" Then
            Volume = BuzzerVolume
        ElseIf Kind = "Voice" Then
            Volume = VoiceVolume
        End If

        waveOutSetVolume(0, (Volume << 16) Or Volume)

    End Sub

    ''' <summary>
    ''' Sounds Count blasts at the buzzer level: Beep_Timer on the timer screen plays them one a
    ''' second.
    ''' </summary>
    Public Sub Buzzer(ByVal Count As Integer)

        Volume_Level("Buzzer")
        Number_of_Beeps = Count
        Form4.Beep_Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' Moves the mouse pointer out of the display's way, to the form's lower-right corner. With
    ''' no active form the pointer stays where it is.
    ''' </summary>
    Public Sub Cursor_Position(ByVal Timer_Form As Form)

        If Timer_Form Is Nothing Then
            Exit Sub
        End If

        Cursor.Position = New Point(Timer_Form.Right - 1, Timer_Form.Bottom - 1)

    End Sub

End Module
