''' <summary>
''' Runs a two-phase countdown for each shooting line: a red preparation count from OnlineTime, then
''' a shooting count from TimePerEnd that turns yellow at TimeWarning. When the shooting count
''' reaches zero, End_and_Line advances the counters. Current_Endx2 counts lines, and its low bit
''' decides what comes next. If the next line opens a new end, Current_End rises and the form waits
''' for Start. Otherwise the second line of the same end starts at once. The line label comes from
''' the A_B table filled at load, looked up by a key built from the alternate-ends setting, both
''' parities, the line scheme and the first-up setting. Buttons, keys and menu items are switched in
''' matching sets per phase, and each Start press also feeds a running per-end duration and average.
''' </summary>
Public Class Form4

    ''' <summary>
    ''' End number on screen; it starts at 1 for practice or at Starting_End, and only End_and_Line
    ''' raises it, when Current_Endx2 turns odd.
    ''' </summary>
    Dim Current_End As Short = 1
    ''' <summary>
    ''' Line counter; it starts at 1 + Starting_Line and grows by 1 per line (by 2 in single-line
    ''' mode), so an odd value means the next line opens an end.
    ''' </summary>
    Dim Current_Endx2 As Short = 1
    Dim Alternate_Ends_Flag As String
    ''' <summary>
    ''' Selects which countdown Pause_Routine acts on: False for the preparation timer
    ''' (Online_Timer), True for the shooting timer (Shooting_Timer).
    ''' </summary>
    Dim PauseFlagShooting As Boolean = True
    Dim MsgBox_Exit As MsgBoxResult
    Dim MsgBox_Escape As MsgBoxResult
    Dim Line1_Line2_Break As String = "N"
    ''' <summary>
    ''' Makes the next Start_Shooting_Timer sound Buzzer(2) even when the line's parity alone would
    ''' not.
    ''' </summary>
    Dim Restart_Flag As Boolean = False
    Private DisplayedTime As DateTime
    Private Minutevalue As Integer
    Private Secondvalue As Integer
    ''' <summary>
    ''' Low bit of Current_Endx2, recomputed by AorB_Routine and End_and_Line; True means the
    ''' upcoming or current line opens an end.
    ''' </summary>
    Dim Is_End_Oddx2 As Boolean
    Dim Is_Current_End_Odd As Boolean
    Dim AorB_Key As String
    ''' <summary>
    ''' Counts AorB_Timer ticks before the next label is shown.
    ''' </summary>
    Dim Delay_Timer As Integer = 0
    ''' <summary>
    ''' Prefix for the end number, switched between practice and scoring text.
    ''' </summary>
    Dim End_Display_Label As String

    ''' <summary>
    ''' S, R and M go through PerformClick, while N and P call routines directly; each target checks
    ''' its control's Enabled and Visible first, so a key pressed in the wrong phase does nothing.
    ''' </summary>
    Private Sub Form4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.S Then Start_Timer.PerformClick()
        If e.KeyCode = Keys.N Then Call Jump_To_Next_Line()
        If e.KeyCode = Keys.R Then Restart_Line.PerformClick()
        If e.KeyCode = Keys.P Then Call Pause_Routine()
        If e.KeyCode = Keys.M Then Start_Makeup.PerformClick()
    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets the form see key presses even while a button has focus.
        Me.KeyPreview = True
        ' A zero-sized button set as CancelButton makes Esc raise Cancel_Button_Click without
        ' showing a button.
        Cancel_Button.Size = New Size(0, 0)
        Me.CancelButton = Cancel_Button
        Start_Timer.FlatStyle = FlatStyle.Flat
        Return_to_Menu.FlatStyle = FlatStyle.Flat
        Start_Makeup.FlatStyle = FlatStyle.Flat
        Restart_Line.FlatStyle = FlatStyle.Flat
        Button1.FlatStyle = FlatStyle.Flat
        Break_Timer.FlatStyle = FlatStyle.Flat
        Pause.FlatStyle = FlatStyle.Flat
        Pause.ResetBackColor()
        Pause.ResetForeColor()
        Me.ResetMouseEventArgs()

        ' All timestamps start equal, so the first break span is zero; the first-end flag makes
        ' the first Start only record a start time.
        Duration_Start = DateAndTime.Timer
        Duration_End = DateAndTime.Timer
        Duration_Break_Start = DateAndTime.Timer
        Duration_Break_End = DateAndTime.Timer
        Duration_First_End_Flag = True
        Duration_Time_Average = 0
        Duration_Time_Average_EndCount = 0
        Duration_Time_Average_Cumulative = 0

        ' Cleared before filling, so reopening the form rebuilds the table instead of adding rows
        ' whose keys are already present.
        A_B.Clear()

        ' Each Add takes the label first and the lookup key second, in the same layout
        ' AorB_Routine builds. With "NO", line parity alone decides: True gives A and False gives
        ' B. With "YES", matching parities give A and mixed parities give B, so even ends open
        ' with B.
        A_B.Add("B", "NO-False-False-A & B-A / 1 / T")
        A_B.Add("A", "NO-True-True-A & B-A / 1 / T")
        A_B.Add("A", "NO-False-True-A & B-A / 1 / T")
        A_B.Add("B", "NO-True-False-A & B-A / 1 / T")
        A_B.Add("A", "YES-False-False-A & B-A / 1 / T")
        A_B.Add("A", "YES-True-True-A & B-A / 1 / T")
        A_B.Add("B", "YES-False-True-A & B-A / 1 / T")
        A_B.Add("B", "YES-True-False-A & B-A / 1 / T")

        A_B.Add("2", "NO-False-False-1 & 2-A / 1 / T")
        A_B.Add("1", "NO-True-True-1 & 2-A / 1 / T")
        A_B.Add("1", "NO-False-True-1 & 2-A / 1 / T")
        A_B.Add("2", "NO-True-False-1 & 2-A / 1 / T")
        A_B.Add("1", "YES-False-False-1 & 2-A / 1 / T")
        A_B.Add("1", "YES-True-True-1 & 2-A / 1 / T")
        A_B.Add("2", "YES-False-True-1 & 2-A / 1 / T")
        A_B.Add("2", "YES-True-False-1 & 2-A / 1 / T")

        ' These "B / 2 / B" rows mirror the "A / 1 / T" rows with every label swapped; for
        ' example, NO-True-True gives B here.
        A_B.Add("A", "NO-False-False-A & B-B / 2 / B")
        A_B.Add("B", "NO-True-True-A & B-B / 2 / B")
        A_B.Add("B", "NO-False-True-A & B-B / 2 / B")
        A_B.Add("A", "NO-True-False-A & B-B / 2 / B")
        A_B.Add("B", "YES-False-False-A & B-B / 2 / B")
        A_B.Add("B", "YES-True-True-A & B-B / 2 / B")
        A_B.Add("A", "YES-False-True-A & B-B / 2 / B")
        A_B.Add("A", "YES-True-False-A & B-B / 2 / B")

        A_B.Add("1", "NO-False-False-1 & 2-B / 2 / B")
        A_B.Add("2", "NO-True-True-1 & 2-B / 2 / B")
        A_B.Add("2", "NO-False-True-1 & 2-B / 2 / B")
        A_B.Add("1", "NO-True-False-1 & 2-B / 2 / B")
        A_B.Add("2", "YES-False-False-1 & 2-B / 2 / B")
        A_B.Add("2", "YES-True-True-1 & 2-B / 2 / B")
        A_B.Add("1", "YES-False-True-1 & 2-B / 2 / B")
        A_B.Add("1", "YES-True-False-1 & 2-B / 2 / B")

        ' The AB and CD labels carry a trailing space, which is why this scheme uses one space
        ' fewer before the end text in Line_End_Label.
        A_B.Add("CD ", "NO-False-False-AB & CD-A / 1 / T")
        A_B.Add("AB ", "NO-True-True-AB & CD-A / 1 / T")
        A_B.Add("AB ", "NO-False-True-AB & CD-A / 1 / T")
        A_B.Add("CD ", "NO-True-False-AB & CD-A / 1 / T")
        A_B.Add("AB ", "YES-False-False-AB & CD-A / 1 / T")
        A_B.Add("AB ", "YES-True-True-AB & CD-A / 1 / T")
        A_B.Add("CD ", "YES-False-True-AB & CD-A / 1 / T")
        A_B.Add("CD ", "YES-True-False-AB & CD-A / 1 / T")

        A_B.Add("AB ", "NO-False-False-AB & CD-B / 2 / B")
        A_B.Add("CD ", "NO-True-True-AB & CD-B / 2 / B")
        A_B.Add("CD ", "NO-False-True-AB & CD-B / 2 / B")
        A_B.Add("AB ", "NO-True-False-AB & CD-B / 2 / B")
        A_B.Add("CD ", "YES-False-False-AB & CD-B / 2 / B")
        A_B.Add("CD ", "YES-True-True-AB & CD-B / 2 / B")
        A_B.Add("AB ", "YES-False-True-AB & CD-B / 2 / B")
        A_B.Add("AB ", "YES-True-False-AB & CD-B / 2 / B")

        '       ADDED T & B

        A_B.Add("B", "NO-False-False-T & B-A / 1 / T")
        A_B.Add("T", "NO-True-True-T & B-A / 1 / T")
        A_B.Add("T", "NO-False-True-T & B-A / 1 / T")
        A_B.Add("B", "NO-True-False-T & B-A / 1 / T")
        A_B.Add("T", "YES-False-False-T & B-A / 1 / T")
        A_B.Add("T", "YES-True-True-T & B-A / 1 / T")
        A_B.Add("B", "YES-False-True-T & B-A / 1 / T")
        A_B.Add("B", "YES-True-False-T & B-A / 1 / T")

        A_B.Add("T", "NO-False-False-T & B-B / 2 / B")
        A_B.Add("B", "NO-True-True-T & B-B / 2 / B")
        A_B.Add("B", "NO-False-True-T & B-B / 2 / B")
        A_B.Add("T", "NO-True-False-T & B-B / 2 / B")
        A_B.Add("B", "YES-False-False-T & B-B / 2 / B")
        A_B.Add("B", "YES-True-True-T & B-B / 2 / B")
        A_B.Add("T", "YES-False-True-T & B-B / 2 / B")
        A_B.Add("T", "YES-True-False-T & B-B / 2 / B")

        ' Playing the sound waits to completion, so loading pauses until it ends; only then does
        ' Open_Timer set the first line.
        Call Initialize_All_Buzzers()
        Call Open_Timer()

    End Sub

    Public Sub Return_To_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Return_to_Menu.Click


        ' No prompt is shown once every end is shot (Current_End is past TotalEnds) or while
        ' practice ends remain; control goes straight to the reset branch.
        If TotalEnds + 1 = Current_End Or Practice_Ends_Left > 0 Then
            GoTo 504
        End If

        MsgBox_Exit = MsgBox("You are returning to the SetUp screen before the last end has been shot" & vbCrLf & vbLf & _
                             "YES - to keep the current End and Line number in the SetUp screen" & vbCrLf & vbLf & _
                             "NO - to reset the End and Line to the beginning", _
                             MsgBoxStyle.YesNoCancel, _
                             "Early Exit from Timer")

        If MsgBox_Exit = vbCancel Then
            Exit Sub
        ElseIf MsgBox_Exit = vbNo Then
504:        OnlineTimeLeft = 0
            SecondsLeftToShoot = 0
            Duration_Time_Average_Cumulative = 0
            Duration_Time_Average_EndCount = 0
            Practice_Ends_Left = 0
            Early_Timer_Exit = False
            Starting_End = 1
            Form1.ComboBox_Starting_End.Text = "1"
            Practice_Ends_Flag = Practice_Ends_Early_Exit_Flag
            Form1.ComboBox_Practice_YN.Text = Practice_Ends_Early_Exit_Flag
            Form1.ComboBox_Practice_YN.Enabled = True
            Form1.Show()
            Me.Close()
        ElseIf MsgBox_Exit = vbYes Then
            ' Keep path: the current end becomes the next Starting_End, practice is switched off
            ' and its combo locked, so resuming skips practice.
            OnlineTimeLeft = 0
            SecondsLeftToShoot = 0
            Early_Timer_Exit = True
            Starting_End = Current_End
            Form1.ComboBox_Starting_End.Text = Current_End
            Practice_Ends_Flag = "NO"
            Form1.ComboBox_Practice_YN.Enabled = False
            Form1.Show()
            Me.Close()
        Else

        End If

    End Sub

    Private Sub ReturnToMainToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReturnToMainToolStripMenuItem.Click
    End Sub

    Public Sub Start_Makeup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start_Makeup.Click


        If Start_Makeup.Enabled = True And Start_Makeup.Visible = True Then
        Else
            Exit Sub
        End If

        ' This form is hidden, not closed, while Form2 shows and Makeup_Startup runs modally.
        Form2.Show()
        Me.Hide()
        Makeup_Startup.ShowDialog()
    End Sub

    Private Sub StartMakeupEndsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartMakeupEndsToolStripMenuItem.Click
    End Sub

    Public Sub Start_Timer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start_Timer.Click


        If Start_Timer.Enabled = True And Start_Timer.Visible = True Then
        Else
            Exit Sub
        End If

        ' Recording the duration before starting means the time between two Start presses counts
        ' as one end.
        Call End_Duration_Timer()

        Call Start_Shooting_Timer()
    End Sub

    Private Sub STARTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STARTToolStripMenuItem.Click
    End Sub

    Public Sub Restart_Line_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Restart_Line.Click


        If Restart_Line.Enabled = True And Restart_Line.Visible = True Then
        Else
            Exit Sub
        End If

        ' Choosing No calls the empty No_Restart_Line, so the running countdown carries on
        ' untouched.
        MsgBox_Restart = MsgBox("Confirm Line Restart", _
                                          MsgBoxStyle.YesNo, _
                                          "Line Restart Warning")

        If MsgBox_Restart = vbYes Then
            Call Yes_Restart_Line()
        Else
            Call No_Restart_Line()
        End If


    End Sub

    Private Sub RestartLineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestartLineToolStripMenuItem.Click
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call Jump_To_Next_Line()
    End Sub

    Private Sub GToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GToolStripMenuItem.Click
    End Sub

    ''' <summary>
    ''' Break is visible only while the Start controls are shown, so no countdown is running when
    ''' this form hides behind Form5.
    ''' </summary>
    Private Sub Break_Timer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Break_Timer.Click
        Form5.Show()
        Me.Hide()
    End Sub

    Private Sub Pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pause.Click
        Call Pause_Routine()
    End Sub

    Private Sub PauseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseToolStripMenuItem.Click
    End Sub

    Private Sub Open_Timer()

        ' In practice mode, the practice counter is loaded and numbering starts at 1; otherwise it
        ' starts at the chosen Starting_End.
        If Practice_Ends_Flag = "YES" Then
            Practice_Ends_Left = Practice_Ends
        End If

        If Practice_Ends_Flag = "YES" Then
            Current_End = 1
        Else
            Current_End = Starting_End
        End If

        If Practice_Ends_Flag = "YES" Then
            End_Display_Label = "PRACTICE- "
        Else
            End_Display_Label = "       END- "
        End If

        Line_Display.Text = End_Display_Label & Current_End

        Alternate_Ends_Flag = AlternateEnds

        Current_Endx2 = 1 + Starting_Line

        ' Sets AorB and also Is_End_Oddx2, which the first Start_Shooting_Timer reads.
        Call AorB_Routine()

        End_Display.Text = "LINE- " & AorB

        '       LINE, END & LINE

        Line_End_Label.BringToFront()

        ' Two spaces for "AB & CD" because its labels already end in a space.
        If AB12 = "AB & CD" Then
            Line_End_Label.Text = "LINE- " & AorB & "  " & End_Display_Label & Current_End
        Else
            Line_End_Label.Text = "LINE- " & AorB & "   " & End_Display_Label & Current_End
        End If

        Shooting_Time_Display.Text = AorB

        Me.BackColor = Red

        Current_Endx2 = 1 + Starting_Line
        ' The session's first start buzzes even when it opens on a second line.
        Restart_Flag = True

        ' Opening state: only start-phase controls work; Next, Pause and Restart stay off until a
        ' line is running.
        Return_to_Menu.Enabled = True
        Start_Makeup.Enabled = True
        Start_Timer.Enabled = True
        Button1.Enabled = False
        Pause.Enabled = False
        Restart_Line.Enabled = False

        Start_Timer.Visible = True
        Start_Makeup.Visible = True
        Break_Timer.Visible = True
        Return_to_Menu.Visible = True
        Duration_Label.Visible = False

        ReturnToMainToolStripMenuItem.Enabled = True
        StartMakeupEndsToolStripMenuItem.Enabled = True
        STARTToolStripMenuItem.Enabled = True
        GToolStripMenuItem.Enabled = False
        PauseToolStripMenuItem.Enabled = False
        RestartLineToolStripMenuItem.Enabled = False

    End Sub

    ''' <summary>
    ''' Entered from the Start button and from Line_Timer when a second line follows. It hides the
    ''' start controls and begins the preparation phase, with PauseFlagShooting False so Pause
    ''' targets Online_Timer.
    ''' </summary>
    Sub Start_Shooting_Timer()

        Call Cursor_Position(ActiveForm)

        LargeEndDisplay.Visible = False

        Return_to_Menu.Enabled = False
        Start_Makeup.Enabled = False
        Start_Timer.Enabled = False
        Break_Timer.Enabled = False
        Pause.Enabled = True
        Restart_Line.Enabled = True

        Start_Timer.Visible = False
        Start_Makeup.Visible = False
        Break_Timer.Visible = False
        Return_to_Menu.Visible = False
        Duration_Label.Visible = True

        ReturnToMainToolStripMenuItem.Enabled = False
        StartMakeupEndsToolStripMenuItem.Enabled = False
        STARTToolStripMenuItem.Enabled = False
        PauseToolStripMenuItem.Enabled = True
        RestartLineToolStripMenuItem.Enabled = True

        ' Both counts are reloaded from the setup values, so each line starts full even after
        ' Jump_To_Next_Line or a restart.
        SecondsLeftToShoot = TimePerEnd
        OnlineTimeLeft = OnlineTime
        Shooting_Timer.Enabled = False
        PauseFlagShooting = False

        ' A second line started from Line_Timer already got Buzzer(2) there. So it buzzes here
        ' only for a new end, the session's first start or after a restart; otherwise Buzzer(2)
        ' would sound twice for one line.
        If Restart_Flag Or Is_End_Oddx2 Then
            Call Buzzer(2)
            Restart_Flag = False
        End If

        Online_Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' Ends the current line early. It stops preparation and sets the shooting count to 1: the next
    ''' tick shows 0:01 and queues red, and the tick after reaches 0 and runs the normal
    ''' line-completion path.
    ''' </summary>
    Sub Jump_To_Next_Line()

        If Button1.Enabled = True And Button1.Visible = True Then
        Else
            Exit Sub
        End If

        Button1.Enabled = False
        Button1.Visible = False
        Pause.Enabled = False
        ' Resetting the text also stops Pause_Flash_Timer, which watches for this text.
        Pause.Text = "PAUSE (P)"
        GToolStripMenuItem.Enabled = False
        PauseToolStripMenuItem.Enabled = False
        Online_Timer.Enabled = False
        PauseFlagShooting = True
        SecondsLeftToShoot = 1
        Shooting_Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' The displayed value comes before the decrement. With OnlineTime 10 the screen shows 0:10
    ''' down to 0:01, and on the 0:01 tick control passes to Shooting_Timer, whose first tick shows
    ''' TimePerEnd.
    ''' </summary>
    Private Sub Online_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Online_Timer.Tick


        If OnlineTimeLeft <= 1 Then
            Timer_Screen_Color = Green
            Color_Change_Timer.Enabled = True
        Else
            Me.BackColor = Red
        End If

        ' TimeSerial splits a second count into minutes and seconds; 75 becomes 1:15.
        DisplayedTime = TimeSerial(0, 0, OnlineTimeLeft)
        Secondvalue = Second(DisplayedTime)
        Minutevalue = Minute(DisplayedTime)

        LargeEndDisplay.Visible = False

        Shooting_Time_Display.Text = Format(Minutevalue, "0") & ":" & Format(Secondvalue, "00")

        ' For a line that opens an end, Next is offered on the first preparation tick. For a
        ' following second line, it is offered once the count reaches OnlineTime - 5.
        If OnlineTimeLeft = OnlineTime And Is_End_Oddx2 = True Then
            Button1.Visible = True
            Button1.Enabled = True
            GToolStripMenuItem.Enabled = True
        End If

        '       ADDED SINGLE LINE START

        If OnlineTimeLeft = (OnlineTime - 5) And Is_End_Oddx2 = False Then
            Button1.Visible = True
            Button1.Enabled = True
            GToolStripMenuItem.Enabled = True
        End If

        ' Handover: shooting begins on the next Shooting_Timer tick, and Pause now targets that
        ' timer.
        If OnlineTimeLeft = 1 Then
            Online_Timer.Enabled = False
            Shooting_Timer.Enabled = True
            PauseFlagShooting = True
        End If

        OnlineTimeLeft = OnlineTimeLeft - 1
    End Sub

    Private Sub Line_Timer(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shooting_Timer.Tick

        ' At 1 second a red change is queued through Color_Change_Timer; from TimeWarning down,
        ' yellow is applied at once.
        If SecondsLeftToShoot <= 1 Then
            Timer_Screen_Color = Red
            Color_Change_Timer.Enabled = True
        ElseIf SecondsLeftToShoot <= TimeWarning Then
            Me.BackColor = Yellow
        End If

        DisplayedTime = TimeSerial(0, 0, SecondsLeftToShoot)
        Secondvalue = Second(DisplayedTime)
        Minutevalue = Minute(DisplayedTime)

        Shooting_Time_Display.Text = Format(Minutevalue, "0") & ":" & Format(Secondvalue, "00")

        '       WARNING BEEPS DEPENDS ON BEEPS SECTION

        If SecondsLeftToShoot = TimePerEnd Then
            ' The count still equals TimePerEnd only on the first shooting tick, so this buzz
            ' marks the start of shooting.
            Buzzer(1)
        End If

        ' During a line that opens an end, Next is withdrawn with 2 seconds left.
        If SecondsLeftToShoot = 2 And Is_End_Oddx2 = True Then
            Button1.Visible = False
            Button1.Enabled = False
            GToolStripMenuItem.Enabled = False
        End If

        ' End_and_Line updates Is_End_Oddx2, so the checks below read the next line's parity:
        ' False means the second line of this end follows, True means the end is over.
        If SecondsLeftToShoot = 0 Then
            Shooting_Timer.Enabled = False
            PauseFlagShooting = False
            Call End_and_Line()
            AorB_Timer.Enabled = True
        End If

        ' Buzzer(2) marks a second line starting straight away; Buzzer(3) marks the end of the
        ' end.
        If SecondsLeftToShoot = 0 And Is_End_Oddx2 = False Then
            Buzzer(2)
        ElseIf SecondsLeftToShoot = 0 And Is_End_Oddx2 = True Then
            Buzzer(3)
        End If

        ' End finished: the start-phase controls come back for the next Start press.
        If SecondsLeftToShoot = 0 And Is_End_Oddx2 = True Then
            Return_to_Menu.Enabled = True
            Start_Makeup.Enabled = True
            Start_Timer.Enabled = True
            Break_Timer.Enabled = True
            Button1.Enabled = False
            Pause.Enabled = False
            Restart_Line.Enabled = False

            Start_Timer.Visible = True
            Start_Makeup.Visible = True
            Break_Timer.Visible = True
            Return_to_Menu.Visible = True
            Duration_Label.Visible = False

            ReturnToMainToolStripMenuItem.Enabled = True
            StartMakeupEndsToolStripMenuItem.Enabled = True
            STARTToolStripMenuItem.Enabled = True
            GToolStripMenuItem.Enabled = False
            PauseToolStripMenuItem.Enabled = False
            RestartLineToolStripMenuItem.Enabled = False

        End If

        If Is_End_Oddx2 = True And SecondsLeftToShoot = 0 Then
            Button1.Enabled = False
            Button1.Visible = True       '   ADDED 6/26/2017
            GToolStripMenuItem.Enabled = False
        ElseIf Is_End_Oddx2 = False And SecondsLeftToShoot = 0 Then
            ' The second line starts without a Start press. The count is decremented only when it
            ' is not 0, so it does not go below zero.
            Call Start_Shooting_Timer()
        Else
            SecondsLeftToShoot = SecondsLeftToShoot - 1
        End If

    End Sub

    ''' <summary>
    ''' Two-line example: Current_Endx2 going 1 to 2 keeps the same end, and 2 to 3 raises
    ''' Current_End. In single-line mode it goes 3 to 5, staying odd, so every line opens an end.
    ''' </summary>
    Private Sub End_and_Line()

        Current_Endx2 = Current_Endx2 + 1

        If SingleLineFlag = "YES" Then
            Current_Endx2 = Current_Endx2 + 1
        End If

        '       CALL ENDS DISPLAY ROUTINE

        Call Practice_or_Shooting()

        ' And 1 keeps the low bit; 1 converts to True and 0 to False.
        Is_End_Oddx2 = Current_Endx2 And 1

        If Is_End_Oddx2 Then
            Current_End = Current_End + 1
        End If

        Line_Display.Text = End_Display_Label & Current_End

        Call AorB_Routine()
        End_Display.Text = "LINE- " & AorB

        If AB12 = "A & B" Then
            Line_End_Label.Text = "LINE- " & AorB & "   " & End_Display_Label & Current_End
        ElseIf AB12 = "1 & 2" Then
            Line_End_Label.Text = "LINE- " & AorB & "   " & End_Display_Label & Current_End
        ElseIf AB12 = "AB & CD" Then
            Line_End_Label.Text = "LINE- " & AorB & "  " & End_Display_Label & Current_End
        ElseIf AB12 = "T & B" Then
            Line_End_Label.Text = "LINE- " & AorB & "   " & End_Display_Label & Current_End
        End If

    End Sub

    ''' <summary>
    ''' Recomputes both parities, then builds the key. Format of a Boolean gives "True" or "False",
    ''' matching the text of the rows added in Form4_Load, and the result relies on the key matching
    ''' one of those rows exactly.
    ''' </summary>
    Public Sub AorB_Routine()

        Is_Current_End_Odd = Current_End And 1
        Is_End_Oddx2 = Current_Endx2 And 1

        AorB_Key = Format(Alternate_Ends_Flag) & "-" & Format(Is_Current_End_Odd) & "-" & _
                   Format(Is_End_Oddx2) & "-" & Format(AB12) & "-" & Format(AorBAlwaysUpFirst)

        AorB = A_B.Item(AorB_Key)

    End Sub

    Private Sub Practice_or_Shooting()

        ' Nothing happens without practice or once practice has been converted.
        If Practice_Ends_Flag = "NO" Then
            Exit Sub
        End If
        If Practice_Ends_Left = 0 Then
            Exit Sub
        End If

        ' While practice continues, alternation is off, so practice lines follow the first-up
        ' order only.
        Alternate_Ends_Flag = "NO"

        ' Example: Practice_Ends 2 in two-line mode. Current_Endx2 reaches 5 after the fourth
        ' line, and 4 < 5 triggers the switch to scoring ends.
        If Practice_Ends * 2 < Current_Endx2 Then
        Else
            Exit Sub
        End If

        Practice_Ends_Left = 0
        End_Display_Label = "     END- "
        ' One below the first scoring end, because End_and_Line adds one when the parity is odd.
        Current_End = Starting_End - 1

        Alternate_Ends_Flag = AlternateEnds

    End Sub

    ''' <summary>
    ''' Acts only after an end finishes; when a second line follows, it stops on the first tick.
    ''' Otherwise Delay_Timer lets the display wait until the fifth tick.
    ''' </summary>
    Private Sub AorB_Display_Routine(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AorB_Timer.Tick

        If Is_End_Oddx2 = False Then
            AorB_Timer.Enabled = False
            Exit Sub
        End If

        Delay_Timer = Delay_Timer + 1

        If Delay_Timer < 5 Then
            Exit Sub
        End If

        ' Current_End one past TotalEnds means the last end is shot. Start is removed, and the
        ' practice flag is reloaded from the setup combo for the next session.
        If TotalEnds + 1 = Current_End Then
            Shooting_Time_Display.Font = New Drawing.Font("Arial Narrow", 190, FontStyle.Bold)
            Shooting_Time_Display.Text = "FINISHED"
            If TotalEnds + 1 = Current_End Then
                End_Display.Text = "------------"
            End If
            If TotalEnds + 1 = Current_End Then
                Line_Display.Text = "------------"
            End If
            Line_End_Label.Text = "-----------        ------------"
            AorB_Timer.Enabled = False
            Delay_Timer = 0
            Start_Timer.Visible = False
            Start_Timer.Enabled = False
            Practice_Ends_Flag = Form1.ComboBox_Practice_YN.Text

        Else

            ' Shows the upcoming line label and end number; the large end number appears only
            ' outside practice.
            Shooting_Time_Display.Text = AorB
            LargeEndDisplay.Text = Current_End
            If Practice_Ends_Left = 0 Or Practice_Ends_Flag = "NO" Then
                LargeEndDisplay.Visible = True
            End If
            AorB_Timer.Enabled = False
            Delay_Timer = 0
        End If

    End Sub

    ''' <summary>
    ''' Stops both countdowns and reloads them, but leaves Current_End and Current_Endx2 alone, so
    ''' Start reruns the same line. Restart_Flag makes that Start buzz. Duration_Restart_Flag makes
    ''' End_Duration_Timer skip once, so the end keeps timing from its first start.
    ''' </summary>
    Public Sub Yes_Restart_Line()

        Shooting_Timer.Enabled = False
        PauseFlagShooting = False
        Online_Timer.Enabled = False
        Restart_Flag = True
        SecondsLeftToShoot = TimePerEnd
        OnlineTimeLeft = OnlineTime
        Me.BackColor = Red
        Duration_Restart_Flag = True

        '       REWRITING THE 4 DISPLAYS

        DisplayedTime = TimeSerial(0, 0, OnlineTimeLeft)
        Secondvalue = Second(DisplayedTime)
        Minutevalue = Minute(DisplayedTime)

        Shooting_Time_Display.Text = Format(Minutevalue, "0") & ":" & Format(Secondvalue, "00")
        Return_to_Menu.Enabled = True
        Start_Makeup.Enabled = True
        Start_Timer.Enabled = True
        Button1.Enabled = False
        Pause.Enabled = False
        Pause.Text = "PAUSE (P)"
        Restart_Line.Enabled = False
        Break_Timer.Enabled = True

        Start_Timer.Visible = True
        Start_Makeup.Visible = True
        Break_Timer.Visible = True
        Return_to_Menu.Visible = True
        Duration_Label.Visible = False

        ReturnToMainToolStripMenuItem.Enabled = True
        StartMakeupEndsToolStripMenuItem.Enabled = True
        STARTToolStripMenuItem.Enabled = True
        GToolStripMenuItem.Enabled = True
        PauseToolStripMenuItem.Enabled = True
        RestartLineToolStripMenuItem.Enabled = True

    End Sub

    Public Sub No_Restart_Line()
    End Sub

    ''' <summary>
    ''' While no beeps are queued, the timer polls every 50 ms. With beeps queued, it plays one per
    ''' 1000 ms tick, waiting for each to finish, until Number_of_Beeps reaches 0.
    ''' </summary>
    Private Sub Beep_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Beep_Timer.Tick

        '  Triggered at the beginning of a Shooting Time Warning End

        If Beep_Flag = "NO" Then
            Exit Sub
        End If

        If Number_of_Beeps = 0 Then
            Beep_Timer.Interval = 50
        End If

        If Number_of_Beeps = 0 Then
            Exit Sub
        End If
        If Number_of_Beeps > 0 Then
            Beep_Timer.Interval = 1000
        End If

        My.Computer.Audio.Play(My.Resources.BUZZER, AudioPlayMode.WaitToComplete)

        Number_of_Beeps = Number_of_Beeps - 1

    End Sub

    ''' <summary>
    ''' PauseFlagShooting picks the phase's timer: if it is running, it is stopped and the button
    ''' flashes; if it is stopped, it resumes. The Un-pause text is what Pause_Flash_Timer watches.
    ''' </summary>
    Public Sub Pause_Routine()

        If Pause.Enabled = True And Pause.Visible = True Then
        Else
            Exit Sub
        End If

        If Online_Timer.Enabled = True And PauseFlagShooting = False Then
            Online_Timer.Enabled = False
            Pause.Text = "UN-PAUSE (P)"
            Pause_Flash_Timer.Enabled = True

        ElseIf Online_Timer.Enabled = False And PauseFlagShooting = False Then
            Online_Timer.Enabled = True
            Pause.Text = "PAUSE (P)"

        ElseIf Shooting_Timer.Enabled = True And PauseFlagShooting = True Then
            Shooting_Timer.Enabled = False
            Pause.Text = "UN-PAUSE (P)"
            Pause_Flash_Timer.Enabled = True

        ElseIf Shooting_Timer.Enabled = False And PauseFlagShooting = True Then
            Shooting_Timer.Enabled = True
            Pause.Text = "PAUSE (P)"
        Else

        End If

    End Sub

    ''' <summary>
    ''' Answering Yes runs End, which stops the whole application at once.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        MsgBox_Escape = MsgBox("Do you want to end the timer program?", _
                                          MsgBoxStyle.YesNo, _
                                          "Timer Terminate Warning")

        If MsgBox_Escape = vbYes Then
            End
        End If

    End Sub

    ''' <summary>
    ''' Each tick swaps the button between blue on white and black on white, keyed on its current
    ''' ForeColor, until the text returns to the Pause wording.
    ''' </summary>
    Private Sub Pause_Flash_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pause_Flash_Timer.Tick

        '   ONLY HAPPENS ONCE AT THE END OF AN UN-PAUSE CALL

        If Pause.Text = "PAUSE (P)" Then
            Pause_Flash_Timer.Enabled = False
            Pause.ResetBackColor()
            Pause.ResetForeColor()
            Me.ResetMouseEventArgs()
            Exit Sub
        End If

        If Pause.ForeColor = Color.Black Then
            Pause.BackColor = Color.Blue
            Pause.ForeColor = Color.White
            Me.ResetMouseEventArgs()
        Else
            Pause.BackColor = Color.White
            Pause.ForeColor = Color.Black
            Me.ResetMouseEventArgs()
        End If

    End Sub

    ''' <summary>
    ''' The first call only stamps the start. The first call after a restart is skipped. Every other
    ''' call closes the previous end and starts the next.
    ''' </summary>
    Private Sub End_Duration_Timer()

        If Duration_First_End_Flag = True Then
            Duration_Start = DateAndTime.Timer
            Duration_Label.Visible = False
            Duration_First_End_Flag = False
            Exit Sub
        End If

        If Duration_Restart_Flag = True Then
            Duration_Restart_Flag = False
            Exit Sub
        End If

        Duration_End = DateAndTime.Timer
        ' Elapsed time minus the break span. Example: start 100 and end 250 with a break from 180
        ' to 200 gives 150 - 20 = 130 seconds, shown as 02:10.
        Duration_Time = Duration_End - Duration_Start - (Duration_Break_End - Duration_Break_Start)
        Duration_Display = TimeSerial(0, 0, Duration_Time)
        Duration_Time_Average_EndCount = Duration_Time_Average_EndCount + 1
        Duration_Time_Average_Cumulative = Duration_Time_Average_Cumulative + Duration_Time
        ' The count is raised before dividing, so the divisor is at least 1; ends of 130 and 110
        ' seconds average 120, shown as 02:00.
        Duration_Time_Average = Duration_Time_Average_Cumulative / Duration_Time_Average_EndCount
        Duration_Time_Average_Display = TimeSerial(0, 0, Duration_Time_Average)

        Duration_Label.Text = "PREVIOUS END TIME: " & Format(Minute(Duration_Display), "00") & ":" & Format(Second(Duration_Display), "00") & _
                                " / AVERAGE END TIME: " & Format(Minute(Duration_Time_Average_Display), "00") & ":" & Format(Second(Duration_Time_Average_Display), "00")
        ' The break start and end are set equal, so a break taken during this end is not
        ' subtracted again from the next.
        Duration_Start = DateAndTime.Timer
        Duration_Break_Start = DateAndTime.Timer
        Duration_Break_End = DateAndTime.Timer
        Duration_Break_Started_Flag = False

    End Sub

    Private Sub Initialize_All_Buzzers()

        ' Sets the output volume through waveOutSetVolume, then plays BUZZER_2 to completion.
        waveOutSetVolume(0, &H1000001)

        My.Computer.Audio.Play(My.Resources.BUZZER_2, AudioPlayMode.WaitToComplete)

    End Sub

    Private Sub Color_Change_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Color_Change_Timer.Tick

        ' Delays the colour change by nine ticks, then resets the counter so the next request
        ' waits as long. The colour is read from Timer_Screen_Color when it fires, so a later
        ' request before then changes which colour is applied.
        Color_Time = Color_Time + 1
        If Color_Time = 9 Then
            Color_Time = 0
            Me.BackColor = Timer_Screen_Color
            Color_Change_Timer.Enabled = False
        End If

    End Sub

End Class
