' Collects the settings for a timed shoot of ends and arrows, and copies each choice into
' variables such as TotalEnds, TimePerEnd and AlternateEnds as soon as a combo box changes. Preset
' radio buttons fill the combos and variables in one step. Several combo handlers turn other
' combos on or off, so a change to one control can run through the handlers of others.
' Store_Last_Settings writes those variables and Enabled states to My.Settings before
' Stop_Timer_Button ends the program, and Restore_Last_Settings reads them back into the controls.
' Greeting texts live in six My.Settings slots, and the voice and buzzer levels become volumes;
' the system wave volume is read at load and put back at exit.
Partial Public Class Form1

    ''' <summary>
    ''' Labels for the first and second line, chosen through ComboBox_AB12; the starting values
    ''' match its "A &amp; B" choice, and Store_Last_Settings saves them as separate settings.
    ''' </summary>
    Dim FirstLine As String = "A"
    Dim SecondLine As String = "B"

    Private Sub Form1_Load1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        CheckedListBox1.CheckOnClick = True

        ShowGreetingYesNoComboBox.Text = "NO"

        ComboBox_Greeting_Seconds.Text = "10"
        ComboBox_Warning.Text = 30
        AorBup_ComboBox.Text = "A / 1 / T"
        ComboBox_OnlineTime.Text = 20
        ' If the button was not already checked, this raises Radio_Fita_Indoor_CheckedChanged,
        ' which loads that preset into the combos and variables.
        Radio_Fita_Indoor.Checked = True
        ' Selecting index 8 raises ComboBox_Voice_SelectedIndexChanged, which sets Voice_Level to
        ' 8 and VoiceVolume from 64 × 655.35 = 41942.4 before any saved level is applied.
        ComboBox_Voice.SelectedIndex = 8  'Note- This actually sets the i ndex at 9 = "8"
        Combobox_Beeps.SelectedIndex = 8

        ' Runs last so that the saved buzzer and voice levels replace the index-8 defaults set
        ' just above.
        Volume_Control_Setup()

    End Sub

    Private Sub SETUP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SETUP.Click
        ' Greetings are forced off when none of the six list items (indexes 0 to 5) is checked, so
        ' a YES left in ShowGreetingYesNoComboBox with nothing picked is overridden.
        If CheckedListBox1.GetItemChecked(0) = False And CheckedListBox1.GetItemChecked(1) = False And CheckedListBox1.GetItemChecked(2) = False And CheckedListBox1.GetItemChecked(3) = False And CheckedListBox1.GetItemChecked(4) = False And CheckedListBox1.GetItemChecked(5) = False Then
            ShowGreetingYesNoComboBox.Text = "NO"
            GreetingsOnOffB = False

        End If
        ' Hide keeps this form alive, so its controls and the variables it set stay as they are
        ' when it is shown again.
        Form4.Show()
        Me.Hide()

    End Sub

    Private Sub MatchRoundButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatchRoundButton.Click
        Match_Round.Show()
        Me.Hide()

    End Sub

    Private Sub Stop_Timer_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stop_Timer_Button.Click

        ' The system volume must be put back and all settings saved before the End statement
        ' below, because End stops the program at once and runs no further code.
        Volume_Control_Save()

        Store_Last_Settings()
        End

    End Sub
    ''' <summary>
    ''' Time_of_Shoot holds the chosen start time; the code below uses only its hour and minute.
    ''' </summary>
    Dim Time_of_Shoot As Date
    Dim Time_of_Day As Date
    Dim Time_of_Shoot_Seconds As Integer
    Dim Time_Till_Shoot_Begins_Display As Date
    ''' <summary>
    ''' Hour, minute and second parts of the wait until the shoot begins, split out for the label
    ''' text.
    ''' </summary>
    Dim TTS_MinuteValue As Integer = 0
    Dim TTS_HourValue As Integer = 0
    Dim TTS_SecondValue As Integer = 0  'TTS = Time Until Shoot


    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' With no item selected, SelectedItem is Nothing, which Visual Basic compares equal to an
        ' empty string, so the typed text is read instead; text that cannot be read as a time
        ' throws when it is converted to Date.
        If ComboBox1.SelectedItem = "" Then
            Time_of_Shoot = ComboBox1.Text
        Else
            Time_of_Shoot = ComboBox1.SelectedItem
        End If

        ' Seconds since midnight of the chosen time. Any seconds in it are dropped, so 14:30:45
        ' counts as 14:30:00 = 52200.
        Time_of_Shoot_Seconds = Time_of_Shoot.Hour * 3600 + Time_of_Shoot.Minute * 60

        ' DateAndTime.Timer gives the seconds past midnight now, so choosing 14:30 at 13:00:00
        ' gives 52200 − 46800 = 5400 seconds to wait.
        Time_Till_Shoot_Begins = Time_of_Shoot_Seconds - DateAndTime.Timer

        ' A past time shows the message and leaves no time to wait.
        If Time_Till_Shoot_Begins < 0 Then
            MsgBox("The time you select must be later than the present time of day")
            Time_Till_Shoot_Begins = 0
        End If

        ' TimeSerial carries extra seconds into minutes and hours, so 5400 seconds becomes 1:30:00
        ' and the label reads SHOOT WILL BEGIN IN: 1:30:00. The wait is always under a day, so
        ' Hour needs no days added.
        Time_Till_Shoot_Begins_Display = TimeSerial(0, 0, Time_Till_Shoot_Begins)
        TTS_SecondValue = Second(Time_Till_Shoot_Begins_Display)
        TTS_MinuteValue = Minute(Time_Till_Shoot_Begins_Display)
        TTS_HourValue = Hour(Time_Till_Shoot_Begins_Display)

        Calculated_TTS_Label.Text = "SHOOT WILL BEGIN IN: " & Format(TTS_HourValue, "0") & ":" & Format(TTS_MinuteValue, "00") & ":" & Format(TTS_SecondValue, "00")

    End Sub


    Private Sub Start_Shoot_Countdown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start_Shoot_Countdown.Click
        ' Same greetings check as SETUP_Click, repeated because the countdown can start without
        ' going through SETUP.
        If CheckedListBox1.GetItemChecked(0) = False And CheckedListBox1.GetItemChecked(1) = False And CheckedListBox1.GetItemChecked(2) = False And CheckedListBox1.GetItemChecked(3) = False And CheckedListBox1.GetItemChecked(4) = False And CheckedListBox1.GetItemChecked(5) = False Then
            ShowGreetingYesNoComboBox.Text = "NO"
            GreetingsOnOffB = False

        End If
        ' The countdown itself is started by Form3; this form only settles the greeting flag
        ' before handing over.
        Form3.Start_Shoot_Countdown_Click()
    End Sub
    Private Sub ComboBox_Ends_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Ends.SelectedIndexChanged
        ' Same reading rule as ComboBox1: with no item selected, the typed text is used. The other
        ' combo handlers below read their values the same way.
        If ComboBox_Ends.SelectedItem = "" Then
            TotalEnds = ComboBox_Ends.Text

        Else
            TotalEnds = ComboBox_Ends.SelectedItem

        End If

    End Sub
    Private Sub ComboBox_Single_Line_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Single_Line.SelectedIndexChanged
        If ComboBox_Single_Line.SelectedItem = "" Then
            SingleLineFlag = ComboBox_Single_Line.Text
        Else
            SingleLineFlag = ComboBox_Single_Line.SelectedItem
        End If

        ' Single-line shooting turns alternating off and fixes the 1st line, so both combos are
        ' set and locked. Setting their Text can raise their own SelectedIndexChanged handlers
        ' when the text matches an item.
        If SingleLineFlag = "YES" Then
            AlternateEnds = "NO"
            ComboBox_Alternate.Text = "NO"
            ComboBox_Alternate.Enabled = False
            ComboBox_Starting_Line.Text = "1st"
            ComboBox_Starting_Line.Enabled = False
            Starting_Line = 0
        End If

        ' NO unlocks both combos and turns alternating on; any text other than YES or NO leaves
        ' the other combos as they were.
        If SingleLineFlag = "NO" Then
            AlternateEnds = "YES"
            ComboBox_Alternate.Text = "YES"
            ComboBox_Alternate.Enabled = True
            ComboBox_Starting_Line.Enabled = True
        End If

    End Sub
    Private Sub ComboBox_Starting_End_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Starting_End.SelectedIndexChanged

        If ComboBox_Starting_End.SelectedItem = "" Then
            Starting_End = ComboBox_Starting_End.Text
        Else
            Starting_End = ComboBox_Starting_End.SelectedItem
        End If

        ' A starting end past the total is reset to 1 with a warning, so with 20 ends a choice of
        ' 25 becomes 1. TotalEnds must already be set when this runs, which the presets and
        ' Restore_Last_Settings both ensure by setting it first.
        If Starting_End > TotalEnds Then
            Starting_End = 1
            ComboBox_Starting_End.Text = "1"
            MsgBox("Starting End must be less than Number of Ends", MsgBoxStyle.Exclamation, "INPUT ERROR")

        Else

            ' Practice ends are offered only when the shoot starts at end 1 and Early_Timer_Exit
            ' is False. Starting at end 5, for example, forces practice to NO and locks the combo.
            If Starting_End = 1 And Early_Timer_Exit = False Then
                ComboBox_Practice_YN.Enabled = True
            Else
                ComboBox_Practice_YN.Text = "NO"
                Practice_Ends_Flag = "NO"
                ComboBox_Practice_YN.Enabled = False
            End If

        End If

    End Sub
    ''' <summary>
    ''' Text of the starting-line choice, kept so that Store_Last_Settings can save exactly what the
    ''' combo showed; Starting_Line holds the matching 0 or 1.
    ''' </summary>
    Dim Starting_Line_String As String = "1st"
    Private Sub ComboBox_Starting_Line_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Starting_Line.SelectedIndexChanged

        If ComboBox_Starting_Line.SelectedItem = "" Then
            Starting_Line_String = ComboBox_Starting_Line.Text
        Else
            Starting_Line_String = ComboBox_Starting_Line.SelectedItem
        End If

        If Starting_Line_String = "1st" Then
            Starting_Line = 0
        Else
            Starting_Line = 1
        End If

        ' Starting on the 2nd line turns practice ends off. The combo itself stays enabled on the
        ' next step, unless the starting end or an early exit has locked it.
        If Starting_Line = 1 Then
            ComboBox_Practice_YN.Text = "NO"
            Practice_Ends_Flag = "NO"
        End If

        ComboBox_Practice_YN.Enabled = (Starting_End = 1 And Early_Timer_Exit = False)

    End Sub
    Private Sub ComboBox_Arrows_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Arrows.SelectedIndexChanged
        If ComboBox_Arrows.SelectedItem = "" Then
            ArrowsPerEnd = ComboBox_Arrows.Text
        Else
            ArrowsPerEnd = ComboBox_Arrows.SelectedItem
        End If

    End Sub
    Private Sub ComboBox_OnlineTime_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_OnlineTime.SelectedIndexChanged

        If ComboBox_OnlineTime.SelectedItem = "" Then
            OnlineTime = ComboBox_OnlineTime.Text
        Else
            OnlineTime = ComboBox_OnlineTime.SelectedItem
        End If
    End Sub
    Private Sub ComboBox_Minutes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Minutes.SelectedIndexChanged

        If ComboBox_Minutes.SelectedItem = "" Then
            MinutesPerEnd = ComboBox_Minutes.Text
        Else
            MinutesPerEnd = ComboBox_Minutes.SelectedItem
        End If
        Dim Minutes As Byte = 0
        Dim Seconds As Byte = 0
        ' MinutesPerEnd is read as its first character for minutes and its last two characters for
        ' seconds, so "2:30" gives 2 and 30; text shorter than two characters throws here.
        Minutes = MinutesPerEnd.Substring(0, 1)
        Seconds = MinutesPerEnd.Substring(MinutesPerEnd.Length - 2, 2)
        ' Seconds per end; for example "4:00" gives 4 × 60 + 0 = 240. The presets set
        ' MinutesPerEnd directly, so TimePerEnd follows them only when setting
        ' ComboBox_Minutes.Text selects an item and raises this handler.
        TimePerEnd = Minutes * 60 + Seconds

    End Sub
    Private Sub ComboBox_Warning_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Warning.SelectedIndexChanged
        If ComboBox_Warning.SelectedItem = "" Then
            TimeWarning = ComboBox_Warning.Text
        Else
            TimeWarning = ComboBox_Warning.SelectedItem
        End If

    End Sub
    Private Sub ComboBox_Practice_YN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Practice_YN.SelectedIndexChanged


        If ComboBox_Practice_YN.SelectedItem = "" Then
            Practice_Ends_Flag = ComboBox_Practice_YN.Text
        Else
            Practice_Ends_Flag = ComboBox_Practice_YN.SelectedItem
        End If

        ' Anything but YES, including NO or typed text, locks the practice-count combo.
        If Practice_Ends_Flag = "YES" Then
            ComboBox_Practice.Enabled = True
        Else
            ComboBox_Practice.Enabled = False
        End If

        ' While there is no early exit, Practice_Ends_Early_Exit_Flag copies each choice. Once
        ' Early_Timer_Exit is True, it keeps the last choice made before that.
        If Early_Timer_Exit = False Then
            Practice_Ends_Early_Exit_Flag = Practice_Ends_Flag
        End If

    End Sub
    Private Sub ComboBox_Practice_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Practice.SelectedIndexChanged
        If ComboBox_Practice.SelectedItem = "" Then
            Practice_Ends = ComboBox_Practice.Text
        Else
            Practice_Ends = ComboBox_Practice.SelectedItem
        End If

    End Sub
    Private Sub ComboBox_Alternate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Alternate.SelectedIndexChanged
        If ComboBox_Alternate.SelectedItem = "" Then
            AlternateEnds = ComboBox_Alternate.Text
        Else
            AlternateEnds = ComboBox_Alternate.SelectedItem
        End If

        ' Alternating ends lock AorBup_ComboBox and NO unlocks it; any other text leaves its state
        ' unchanged.
        If AlternateEnds = "YES" Then
            AorBup_ComboBox.Enabled = False
        End If

        If AlternateEnds = "NO" Then
            AorBup_ComboBox.Enabled = True
        End If

    End Sub
    Private Sub AorBup_ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AorBup_ComboBox.SelectedIndexChanged
        If AorBup_ComboBox.SelectedItem = "" Then
            AorBAlwaysUpFirst = AorBup_ComboBox.Text
        Else
            AorBAlwaysUpFirst = AorBup_ComboBox.SelectedItem
        End If

    End Sub
    Private Sub ComboBox_AB12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_AB12.SelectedIndexChanged
        If ComboBox_AB12.SelectedItem = "" Then
            AB12 = ComboBox_AB12.Text
        Else
            AB12 = ComboBox_AB12.SelectedItem
        End If

        ' Each choice splits into the two line labels; for example "AB & CD" gives AB and CD. Text
        ' matching none of the four choices keeps the previous labels.
        If AB12 = "A & B" Then
            FirstLine = "A"
            SecondLine = "B"
        ElseIf AB12 = "1 & 2" Then
            FirstLine = "1"
            SecondLine = "2"
        ElseIf AB12 = "AB & CD" Then
            FirstLine = "AB"
            SecondLine = "CD"
        ElseIf AB12 = "T & B" Then
            FirstLine = "T"
            SecondLine = "B"
        End If

    End Sub


    ''' <summary>
    ''' Preset of 20 ends, 3 arrows, 2:00 per end, 30 warning, 20 online time and 2 practice ends.
    ''' The handler does not test Checked, so it reapplies these values whenever the button's state
    ''' changes, on uncheck as well as check. Each variable is set directly beside its combo text,
    ''' so the value holds even when setting the text raises no SelectedIndexChanged.
    ''' </summary>
    Private Sub Radio_Fita_Indoor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_Fita_Indoor.CheckedChanged

        ComboBox_Ends.Text = 20
        ComboBox_Ends.Enabled = True
        TotalEnds = 20

        ComboBox_Single_Line.Text = "NO"
        ComboBox_Single_Line.Enabled = True
        SingleLineFlag = "NO"

        ComboBox_Starting_End.Text = 1
        ComboBox_Starting_End.Enabled = True
        Starting_End = 1

        ComboBox_Starting_Line.Text = "1st"
        ComboBox_Starting_Line.Enabled = True
        Starting_Line = 0

        ComboBox_Arrows.Text = 3
        ComboBox_Arrows.Enabled = True
        ArrowsPerEnd = 3

        ComboBox_OnlineTime.Text = 20
        ComboBox_OnlineTime.Enabled = True
        OnlineTime = 20


        ComboBox_Minutes.Text = "2:00"
        ComboBox_Minutes.Enabled = True
        MinutesPerEnd = "2:00"


        ComboBox_Warning.Text = 30
        ComboBox_Warning.Enabled = True
        TimeWarning = 30


        ComboBox_Practice_YN.Text = "YES"
        ComboBox_Practice_YN.Enabled = True
        Practice_Ends_Flag = "YES"


        ComboBox_Practice.Text = 2
        ComboBox_Practice.Enabled = True
        Practice_Ends = 2

        ComboBox_Alternate.Text = "YES"
        ComboBox_Alternate.Enabled = True
        AlternateEnds = "YES"

        AorBup_ComboBox.Text = "A / 1 / T"
        AorBAlwaysUpFirst = "A / 1 / T"  'this is the default if not alternate enabled

        ComboBox_AB12.Text = "A & B"
        ComboBox_AB12.Enabled = True
        FirstLine = "A"
        SecondLine = "B"

        Combobox_Beeps.Text = "YES"
        Combobox_Beeps.Enabled = True
        Beep_Flag = "YES"
    End Sub

    ''' <summary>
    ''' Same fields as Radio_Fita_Indoor, differing only in 6 arrows, 3:00 per end and 10 online
    ''' time; this handler also runs on uncheck.
    ''' </summary>
    Private Sub FITA_INDOOR_MATCH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FITA_INDOOR_MATCH.CheckedChanged

        ComboBox_Ends.Text = 20
        ComboBox_Ends.Enabled = True
        TotalEnds = 20

        ComboBox_Single_Line.Text = "NO"
        ComboBox_Single_Line.Enabled = True
        SingleLineFlag = "NO"

        ComboBox_Starting_End.Text = 1
        ComboBox_Starting_End.Enabled = True
        Starting_End = 1

        ComboBox_Starting_Line.Text = "1st"
        ComboBox_Starting_Line.Enabled = True
        Starting_Line = 0

        ComboBox_Arrows.Text = 6
        ComboBox_Arrows.Enabled = True
        ArrowsPerEnd = 6

        ComboBox_OnlineTime.Text = 10
        ComboBox_OnlineTime.Enabled = True
        OnlineTime = 10

        ComboBox_Minutes.Text = "3:00"
        ComboBox_Minutes.Enabled = True
        MinutesPerEnd = "3:00"


        ComboBox_Warning.Text = 30
        ComboBox_Warning.Enabled = True
        TimeWarning = 30

        ComboBox_Practice_YN.Text = "YES"
        ComboBox_Practice_YN.Enabled = True
        Practice_Ends_Flag = "YES"


        ComboBox_Practice.Text = 2
        ComboBox_Practice.Enabled = True
        Practice_Ends = 2

        ComboBox_Alternate.Text = "YES"
        ComboBox_Alternate.Enabled = True
        AlternateEnds = "YES"

        AorBup_ComboBox.Text = "A / 1 / T"
        AorBAlwaysUpFirst = "A / 1 / T"  'this is the default if not alternate enabled

        ComboBox_AB12.Text = "A & B"
        ComboBox_AB12.Enabled = True
        FirstLine = "A"
        SecondLine = "B"

        Combobox_Beeps.Text = "YES"
        Combobox_Beeps.Enabled = True
        Beep_Flag = "YES"

    End Sub


    ''' <summary>
    ''' Same as Radio_Fita_Indoor except that Practice_Ends is 99; this handler also runs on
    ''' uncheck.
    ''' </summary>
    Private Sub Radio_Practice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_Practice.CheckedChanged

        ComboBox_Ends.Text = 20
        ComboBox_Ends.Enabled = True
        TotalEnds = 20

        ComboBox_Single_Line.Text = "NO"
        ComboBox_Single_Line.Enabled = True
        SingleLineFlag = "NO"

        ComboBox_Starting_End.Text = 1
        ComboBox_Starting_End.Enabled = True
        Starting_End = 1

        ComboBox_Starting_Line.Text = "1st"
        ComboBox_Starting_Line.Enabled = True
        Starting_Line = 0

        ComboBox_Arrows.Text = 3
        ComboBox_Arrows.Enabled = True
        ArrowsPerEnd = 3

        ComboBox_Minutes.Text = "2:00"
        ComboBox_Minutes.Enabled = True
        MinutesPerEnd = "2:00"

        ComboBox_OnlineTime.Text = 20
        ComboBox_OnlineTime.Enabled = True
        OnlineTime = 20


        ComboBox_Warning.Text = 30
        ComboBox_Warning.Enabled = True
        TimeWarning = 30


        ComboBox_Practice_YN.Text = "YES"
        ComboBox_Practice_YN.Enabled = True
        Practice_Ends_Flag = "YES"


        ComboBox_Practice.Text = 99
        ComboBox_Practice.Enabled = True
        Practice_Ends = 99

        ComboBox_Alternate.Text = "YES"
        ComboBox_Alternate.Enabled = True
        AlternateEnds = "YES"

        AorBup_ComboBox.Text = "A / 1 / T"
        AorBAlwaysUpFirst = "A / 1 / T"  'this is the default automatic setting if not alternate enabled

        ComboBox_AB12.Text = "A & B"
        ComboBox_AB12.Enabled = True
        FirstLine = "A"
        SecondLine = "B"

        Combobox_Beeps.Text = "YES"
        Combobox_Beeps.Enabled = True
        Beep_Flag = "YES"

    End Sub

    ''' <summary>
    ''' Differs from the other presets: 12 ends, 5 arrows, 4:00 per end, 60 warning, no alternating
    ''' with B / 2 / B up first, and T &amp; B line labels. It leaves the single-line, starting-end
    ''' and starting-line combos and their variables as they were.
    ''' </summary>
    Private Sub NFAA_RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NFAA_RadioButton.CheckedChanged

        ComboBox_Ends.Text = 12
        ComboBox_Ends.Enabled = True
        TotalEnds = 12

        ComboBox_Arrows.Text = 5
        ComboBox_Arrows.Enabled = True
        ArrowsPerEnd = 5

        ComboBox_Minutes.Text = "4:00"
        ComboBox_Minutes.Enabled = True
        MinutesPerEnd = "4:00"

        ComboBox_Warning.Text = 60
        ComboBox_Warning.Enabled = True
        TimeWarning = 60

        ComboBox_OnlineTime.Text = 20
        ComboBox_OnlineTime.Enabled = True
        OnlineTime = 20

        ComboBox_Practice_YN.Text = "YES"
        ComboBox_Practice_YN.Enabled = True
        Practice_Ends_Flag = "YES"

        ComboBox_Practice.Text = 2
        ComboBox_Practice.Enabled = True
        Practice_Ends = 2

        ComboBox_Alternate.Text = "NO"
        ComboBox_Alternate.Enabled = True
        AlternateEnds = "NO"

        AorBup_ComboBox.Text = "B / 2 / B"
        AorBAlwaysUpFirst = "B / 2 / B"  'this is the default automatic setting if not alternate enabled

        ComboBox_AB12.Text = "T & B"
        ComboBox_AB12.Enabled = True
        FirstLine = "T"
        SecondLine = "B"

        Combobox_Beeps.Text = "YES"
        Combobox_Beeps.Enabled = True
        Beep_Flag = "YES"

    End Sub

    Private Sub GREETING_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GREETING_1.CheckedChanged

        ' Like every greeting button, this runs on uncheck too and loads the slot's text. The save
        ' combo is pointed at the same slot, from index 0 for slot 1 up to index 5 for slot 6.
        Greeting = My.Settings.Greeting1
        Greeting_Textbox.Text = Greeting

        ComboBox_Save_Location.SelectedIndex = 0

    End Sub

    Private Sub GREETING_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GREETING_2.CheckedChanged

        Greeting = My.Settings.Greeting2
        Greeting_Textbox.Text = Greeting
        ComboBox_Save_Location.SelectedIndex = 1

    End Sub

    Private Sub GREETING_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GREETING_3.CheckedChanged


        Greeting = My.Settings.Greeting3
        Greeting_Textbox.Text = Greeting
        ComboBox_Save_Location.SelectedIndex = 2

    End Sub

    Private Sub GREETING_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GREETING_4.CheckedChanged


        Greeting = My.Settings.Greeting4
        Greeting_Textbox.Text = Greeting
        ComboBox_Save_Location.SelectedIndex = 3


    End Sub

    Private Sub Greeting_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Greeting_5.CheckedChanged


        Greeting = My.Settings.Greeting5
        Greeting_Textbox.Text = Greeting

        ComboBox_Save_Location.SelectedIndex = 4
    End Sub
    Private Sub Greeting_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Greeting_6.CheckedChanged


        Greeting = My.Settings.Greeting6
        Greeting_Textbox.Text = Greeting

        ComboBox_Save_Location.SelectedIndex = 5

    End Sub

    Private Sub Save_Greetings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_Greetings.Click

        If ComboBox_Save_Location.SelectedItem = "" Then
            Greeting_Save = ComboBox_Save_Location.Text
        Else
            Greeting_Save = ComboBox_Save_Location.SelectedItem
        End If

        ' With no place chosen there is nowhere to save.
        If Greeting_Save = "" Then
            Exit Sub
        End If

        ' Index 8 is the character after the eight letters of GREETING, so an item such as
        ' "GREETING 1" becomes "GREETING1"; text shorter than nine characters throws here.
        Greeting_Save = Greeting_Save.Remove(8, 1)

        ' A name matching none of the six slots stores nothing, though My.Settings.Save below
        ' still runs.
        If Greeting_Save = "GREETING1" Then
            My.Settings.Greeting1 = Greeting_Textbox.Text
        ElseIf Greeting_Save = "GREETING2" Then
            My.Settings.Greeting2 = Greeting_Textbox.Text
        ElseIf Greeting_Save = "GREETING3" Then
            My.Settings.Greeting3 = Greeting_Textbox.Text
        ElseIf Greeting_Save = "GREETING4" Then
            My.Settings.Greeting4 = Greeting_Textbox.Text
        ElseIf Greeting_Save = "GREETING5" Then
            My.Settings.Greeting5 = Greeting_Textbox.Text
        ElseIf Greeting_Save = "GREETING6" Then
            My.Settings.Greeting6 = Greeting_Textbox.Text
        End If

        My.Settings.Save()

    End Sub

    Private Sub Clear_Greeting_Textbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear_Greeting_Textbox.Click

        ' Unchecking a greeting button runs its handler, which fills the textbox again, so the
        ' textbox is cleared only after all six buttons are unchecked.
        GREETING_1.Checked = False
        GREETING_2.Checked = False
        GREETING_3.Checked = False
        GREETING_4.Checked = False
        Greeting_5.Checked = False
        Greeting_6.Checked = False
        Greeting_Textbox.Text = ""

        Greeting_Textbox.Text = ""

    End Sub
    Dim GreetingTextboxCursor As Short = 0
    Dim GreetingTextboxSelection As Short = 0
    Private Sub Greeting_Textbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Greeting_Textbox.TextChanged

    End Sub

    Private Sub ShowGreetingYesNoComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowGreetingYesNoComboBox.SelectedIndexChanged


        ' Only the item NO turns greetings off. Any other item, or no selection (Nothing compares
        ' equal to an empty string, not to NO), turns them on. Typed text is not read here.
        If ShowGreetingYesNoComboBox.SelectedItem = "NO" Then
            GreetingsOnOffB = False
        Else
            GreetingsOnOffB = True
        End If

    End Sub

    Private Sub Custom_Settings_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Custom_Settings.Enter

        ' Runs when focus enters the custom settings group. Because each preset handler runs on
        ' uncheck, the preset that was checked applies its values once more as it is cleared.
        Radio_Fita_Indoor.Checked = False
        FITA_INDOOR_MATCH.Checked = False
        Radio_Practice.Checked = False
        NFAA_RadioButton.Checked = False

    End Sub
    Private Sub Volume_Test_Button_Click(sender As System.Object, e As System.EventArgs) Handles Volume_Test_Button.Click

        ' A volume of 0 skips that sound. The buzzer plays with WaitToComplete because
        ' My.Computer.Audio.Play plays one sound at a time and a new Play stops the one before;
        ' this way the voice, played in the background, starts only after the buzzer ends.
        If BuzzerVolume = 0 Then
        Else
            Volume_Level("Buzzer")
            My.Computer.Audio.Play(My.Resources.BUZZER_4, AudioPlayMode.WaitToComplete)
        End If

        If VoiceVolume = 0 Then
        Else
            Volume_Level("Voice")
            My.Computer.Audio.Play(My.Resources.Begin_60_2, AudioPlayMode.Background)
        End If


    End Sub
    Private Sub ComboBox_Voice_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox_Voice.SelectedIndexChanged
        Voice_Level = ComboBox_Voice.SelectedIndex

        If Voice_Level = 0 Then
            VoiceVolume = 0
        Else
            ' Squaring the index makes each step louder than the last: index 5 gives 25 × 655.35 =
            ' 16383.75, and index 10 gives 100 × 655.35 = 65535, the largest 16-bit value. With no
            ' selection, SelectedIndex is -1, which squares to the same 655.35 as index 1.
            VoiceVolume = Voice_Level ^ 2 * 655.35
        End If
    End Sub
    Private Sub Combobox_Beeps_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Combobox_Beeps.SelectedIndexChanged
        Buzzer_Level = Combobox_Beeps.SelectedIndex

        If Buzzer_Level = 0 Then
            BuzzerVolume = 0
        Else
            ' Same squared curve as the voice level; 0 stays silent and is skipped by
            ' Volume_Test_Button_Click.
            BuzzerVolume = Buzzer_Level ^ 2 * 655.35
        End If
    End Sub
    Private Sub Volume_Control_Setup()
        ' waveOutGetVolume fills InitialVolume with device 0's current wave volume, so that
        ' Volume_Control_Save can put it back at exit.
        waveOutGetVolume(0, InitialVolume)  'Store the original system volume
        Buzzer_Level = My.Settings.Buzzer_Setting
        Voice_Level = My.Settings.Voice_Setting

        ' Setting Text to a saved level selects the matching item, if there is one, and so raises
        ' the SelectedIndexChanged handlers. Those handlers turn the level into BuzzerVolume and
        ' VoiceVolume and overwrite the levels loaded above with the selected index.
        Combobox_Beeps.Text = Buzzer_Level
        ComboBox_Voice.Text = Voice_Level

    End Sub

    Private Sub Volume_Control_Save()
        ' Runs before the levels are saved, so the system volume returns to what
        ' Volume_Control_Setup read, whatever was set in between.
        waveOutSetVolume(0, InitialVolume)  'Return the System Volume to the initial volume when program began
        My.Settings.Buzzer_Setting = Buzzer_Level
        My.Settings.Voice_Setting = Voice_Level
        My.Settings.Save()

    End Sub

    Private Sub Initialize_All_Buzzers()
        ' Sets device 0 to a fixed volume, then plays BUZZER_2 to the end before returning.
        waveOutSetVolume(0, 16777472)
        My.Computer.Audio.Play(My.Resources.BUZZER_2, AudioPlayMode.WaitToComplete)
    End Sub
    Private Sub Restore_Last_Settings()

        ' Order matters here. Each combo whose handler changes another combo's Enabled state
        ' (single line, starting end, starting line, practice yes/no, alternate) is restored
        ' before that other combo, so the saved Enabled flags are applied last and win. TotalEnds
        ' comes first because the starting-end handler compares against it.
        ComboBox_Ends.Text = My.Settings.TotalEnds_Setting
        ComboBox_Ends.Enabled = My.Settings.TotalEndsEn_Setting
        TotalEnds = My.Settings.TotalEnds_Setting

        ComboBox_Single_Line.Text = My.Settings.SingleLineFlag_Setting
        ComboBox_Single_Line.Enabled = My.Settings.SingleLineFlagEN_Setting
        SingleLineFlag = My.Settings.SingleLineFlag_Setting

        ComboBox_Starting_End.Text = My.Settings.StartEnd_Setting
        ComboBox_Starting_End.Enabled = My.Settings.StartEndEN_Setting
        Starting_End = My.Settings.StartEnd_Setting

        ComboBox_Starting_Line.Text = My.Settings.Starting_Line_String_Setting 'This is actually the actual text button state that must be preserved
        ComboBox_Starting_Line.Enabled = My.Settings.StartingLineEN_Setting
        Starting_Line = My.Settings.StartingLine_Setting 'This is the 1st or 2nd boolean for existing coding

        ComboBox_Arrows.Text = My.Settings.ArrowPerEnd_Setting
        ComboBox_Arrows.Enabled = My.Settings.ArrowPerEndEN_Setting
        ArrowsPerEnd = My.Settings.ArrowPerEnd_Setting

        ComboBox_OnlineTime.Text = My.Settings.OnlineTime_Setting
        ComboBox_OnlineTime.Enabled = My.Settings.OnlineTimeEN_Setting
        OnlineTime = My.Settings.OnlineTime_Setting

        ComboBox_Minutes.Text = My.Settings.MinutePerEnd_Setting
        ComboBox_Minutes.Enabled = My.Settings.MinutesPerEndEN_Setting
        MinutesPerEnd = My.Settings.MinutePerEnd_Setting

        ComboBox_Warning.Text = My.Settings.TimeWarning_Setting
        ComboBox_Warning.Enabled = My.Settings.TimerWarningEN_Setting
        TimeWarning = My.Settings.TimeWarning_Setting

        ComboBox_Practice_YN.Text = My.Settings.PracticeEndsFlag_Setting
        ComboBox_Practice_YN.Enabled = My.Settings.PracticeEndsFlagEN_Setting
        Practice_Ends_Flag = My.Settings.PracticeEndsFlag_Setting

        ComboBox_Practice.Text = My.Settings.PracticeEnds_Setting
        ComboBox_Practice.Enabled = My.Settings.PracticeEndsEN_Setting
        Practice_Ends = My.Settings.PracticeEnds_Setting

        ComboBox_Alternate.Text = My.Settings.AlternateEnds_Setting
        ComboBox_Alternate.Enabled = My.Settings.AlternateEndsEN_Setting
        AlternateEnds = My.Settings.AlternateEnds_Setting

        AorBup_ComboBox.Text = My.Settings.AorBAlwaysUpFirst_Setting
        AorBup_ComboBox.Enabled = My.Settings.AorBAlwaysUpFirstEN_Setting
        AorBAlwaysUpFirst = My.Settings.AorBAlwaysUpFirst_Setting

        ComboBox_AB12.Text = My.Settings.ABLineDesignators_Setting
        ComboBox_AB12.Enabled = My.Settings.ABLineDesignatorsEN_Setting
        ' The line labels come from their own saved values rather than from the ComboBox_AB12
        ' handler, so they hold even if setting the saved text raises no event.
        FirstLine = My.Settings.FirstLine_Setting
        SecondLine = My.Settings.SecondLine_Setting

        Combobox_Beeps.Text = My.Settings.BeepFlag_Setting
        Combobox_Beeps.Enabled = My.Settings.BeepFlagEN_Setting
        Beep_Flag = My.Settings.BeepFlag_Setting

    End Sub
    Private Sub Store_Last_Settings()

        ' Values come from the variables, which hold whatever the handlers last copied; the
        ' line-label choice is the only value taken from a combo's text.
        My.Settings.TotalEndsEn_Setting = ComboBox_Ends.Enabled
        My.Settings.TotalEnds_Setting = TotalEnds

        My.Settings.SingleLineFlagEN_Setting = ComboBox_Single_Line.Enabled
        My.Settings.SingleLineFlag_Setting = SingleLineFlag

        My.Settings.StartEndEN_Setting = ComboBox_Starting_End.Enabled
        My.Settings.StartEnd_Setting = Starting_End

        My.Settings.StartingLineEN_Setting = ComboBox_Starting_Line.Enabled
        My.Settings.StartingLine_Setting = Starting_Line
        My.Settings.Starting_Line_String_Setting = Starting_Line_String
        My.Settings.ArrowPerEndEN_Setting = ComboBox_Arrows.Enabled
        My.Settings.ArrowPerEnd_Setting = ArrowsPerEnd

        My.Settings.OnlineTimeEN_Setting = ComboBox_OnlineTime.Enabled
        My.Settings.OnlineTime_Setting = OnlineTime

        My.Settings.MinutesPerEndEN_Setting = ComboBox_Minutes.Enabled
        My.Settings.MinutePerEnd_Setting = MinutesPerEnd

        My.Settings.TimerWarningEN_Setting = ComboBox_Warning.Enabled
        My.Settings.TimeWarning_Setting = TimeWarning

        My.Settings.PracticeEndsFlagEN_Setting = ComboBox_Practice_YN.Enabled
        My.Settings.PracticeEndsFlag_Setting = Practice_Ends_Flag

        My.Settings.PracticeEndsEN_Setting = ComboBox_Practice.Enabled
        My.Settings.PracticeEnds_Setting = Practice_Ends

        My.Settings.AlternateEndsEN_Setting = ComboBox_Alternate.Enabled
        My.Settings.AlternateEnds_Setting = AlternateEnds

        My.Settings.AorBAlwaysUpFirstEN_Setting = AorBup_ComboBox.Enabled
        My.Settings.AorBAlwaysUpFirst_Setting = AorBAlwaysUpFirst

        My.Settings.ABLineDesignators_Setting = ComboBox_AB12.Text
        My.Settings.ABLineDesignatorsEN_Setting = ComboBox_AB12.Enabled
        My.Settings.FirstLine_Setting = FirstLine
        My.Settings.SecondLine_Setting = SecondLine

        My.Settings.BeepFlag_Setting = Beep_Flag
        My.Settings.BeepFlagEN_Setting = Combobox_Beeps.Enabled

        My.Settings.Save()

    End Sub

    Private Sub RESTORE_LAST_SETUP_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RESTORE_LAST_SETUP.CheckedChanged
        ' CheckedChanged fires on uncheck too, so clearing this button also restores the last
        ' saved settings.
        Restore_Last_Settings()

    End Sub
End Class
