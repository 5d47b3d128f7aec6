''' <summary>
''' The break screen. The time on break is taken out of the end's time by the timer screen's
''' End_Duration_Timer.
''' </summary>
Public Class Form5

    Dim DisplayedTime As DateTime

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        KeyPreview = True

        ' A second break in the same end goes on from the first one's start.
        If Duration_Break_Started_Flag = False Then
            Duration_Break_Start = DateAndTime.Timer
            Duration_Break_Started_Flag = True
        End If

        Call Show_Break_Time()
        Break_Count_Timer.Enabled = True

    End Sub

    Private Sub Break_Count_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Break_Count_Timer.Tick
        Call Show_Break_Time()
    End Sub

    Private Sub Show_Break_Time()

        DisplayedTime = TimeSerial(0, 0, DateAndTime.Timer - Duration_Break_Start)
        Break_Time_Display.Text = Format(Minute(DisplayedTime), "0") & ":" & Format(Second(DisplayedTime), "00")

    End Sub

    Private Sub Form5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.R Then Return_Button.PerformClick()
    End Sub

    Private Sub Return_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Return_Button.Click

        Duration_Break_End = DateAndTime.Timer
        Form4.Show()
        Me.Close()

    End Sub

End Class
