''' <summary>
''' The makeup timer screen. The Makeup_Startup dialog chooses the arrows and the online seconds,
''' and its START calls Makeup_Timer_Start.
''' </summary>
Public Class Form2

    Dim Walkup_Left As Integer
    Dim Shoot_Left As Integer
    Dim DisplayedTime As DateTime

    ''' <summary>
    ''' Walk-up of MakeupMatchOnlineTime seconds on red, then the shooting count on green. Each
    ''' makeup arrow gets the time one arrow has in the current setup: 2:00 for 3 arrows gives 40
    ''' seconds an arrow.
    ''' </summary>
    Public Sub Makeup_Timer_Start()

        Walkup_Left = MakeupMatchOnlineTime
        Shoot_Left = MakeupArrows * (TimePerEnd \ ArrowsPerEnd)
        Me.BackColor = Red

        If Walkup_Left > 0 Then
            Buzzer(2)
            Show_Time(Walkup_Left)
        Else
            Call Begin_Shooting()
        End If

        Makeup_Timer.Enabled = True

    End Sub

    Private Sub Begin_Shooting()

        Buzzer(1)
        Me.BackColor = Green
        Show_Time(Shoot_Left)

    End Sub

    Private Sub Makeup_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Makeup_Timer.Tick

        If Walkup_Left > 0 Then
            Walkup_Left = Walkup_Left - 1
            If Walkup_Left = 0 Then
                Call Begin_Shooting()
            Else
                Show_Time(Walkup_Left)
            End If
            Exit Sub
        End If

        Shoot_Left = Shoot_Left - 1
        Show_Time(Shoot_Left)

        If Shoot_Left <= TimeWarning Then
            Me.BackColor = Yellow
        End If

        ' At 0:00 the dialog comes back for another makeup end or for EXIT.
        If Shoot_Left = 0 Then
            Makeup_Timer.Enabled = False
            Me.BackColor = Red
            Buzzer(3)
            Makeup_Startup.Opacity = 1
            Makeup_Startup.Show()
            Makeup_Startup.Cursor_Clip_Routine()
        End If

    End Sub

    Private Sub Show_Time(ByVal Seconds As Integer)

        DisplayedTime = TimeSerial(0, 0, Seconds)
        Makeup_Time_Display.Text = Format(Minute(DisplayedTime), "0") & ":" & Format(Second(DisplayedTime), "00")

    End Sub

End Class
