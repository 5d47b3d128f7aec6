''' <summary>
''' The big screen before the shoot: the time until the shoot begins, with the ticked greetings
''' in turn under it. At zero the timer screen opens and starts its first line.
''' </summary>
Public Class Form3

    Dim Seconds_Left As Integer
    Dim Greeting_Seconds_Left As Integer
    Dim Greeting_Index As Integer
    Dim DisplayedTime As DateTime

    Public Sub Start_Shoot_Countdown_Click()

        Seconds_Left = Time_Till_Shoot_Begins
        Greeting_Index = -1
        Me.Show()
        Call Show_Countdown()
        Call Next_Greeting()
        Countdown_Timer.Enabled = True

    End Sub

    Private Sub Countdown_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Countdown_Timer.Tick

        Seconds_Left = Seconds_Left - 1

        ' The shoot begins: the timer screen opens as OPEN SHOOTINGTIMER opens it, and START runs.
        If Seconds_Left <= 0 Then
            Countdown_Timer.Enabled = False
            Form4.Show()
            Form1.Hide()
            Form4.Start_Timer_Click(Nothing, Nothing)
            Me.Close()
            Exit Sub
        End If

        Call Show_Countdown()

        Greeting_Seconds_Left = Greeting_Seconds_Left - 1
        If Greeting_Seconds_Left <= 0 Then
            Call Next_Greeting()
        End If

    End Sub

    Private Sub Show_Countdown()

        DisplayedTime = TimeSerial(0, 0, Seconds_Left)
        Countdown_Display.Text = Format(Hour(DisplayedTime), "0") & ":" & Format(Minute(DisplayedTime), "00") & ":" & Format(Second(DisplayedTime), "00")

    End Sub

    ''' <summary>
    ''' Shows the next greeting ticked in the setup menu, GREETING n being My.Settings.Greetingn,
    ''' for the seconds of SCROLL TIME SECONDS.
    ''' </summary>
    Private Sub Next_Greeting()

        Greeting_Seconds_Left = Form1.ComboBox_Greeting_Seconds.Text
        Greeting_Display.Text = ""

        If GreetingsOnOffB = False Or Form1.CheckedListBox1.CheckedIndices.Count = 0 Then
            Exit Sub
        End If

        Do
            Greeting_Index = (Greeting_Index + 1) Mod Form1.CheckedListBox1.Items.Count
        Loop Until Form1.CheckedListBox1.GetItemChecked(Greeting_Index)

        Greeting_Display.Text = My.Settings.Item("Greeting" & (Greeting_Index + 1))

    End Sub

End Class
