''' <summary>The timer screen (Form4).</summary>
Public Class ShootingTimerTests

    ''' <summary>Opens the timer screen from the setup menu after the given setup.</summary>
    Friend Shared Function Open(Optional ByVal Setup As Action(Of Low_Res_Timer11.Form1) = Nothing) As Low_Res_Timer11.Form4
        Dim Menu = SetupMenuTests.Menu()
        ' The setup action runs on the menu before SETUP is clicked, so the choices it makes are
        ' the ones the timer screen opens with; the 200 ms pump lets the click's handlers show the
        ' screen before Forms.Form4 is read.
        If Setup IsNot Nothing Then Setup(Menu)
        Menu.SETUP.PerformClick()
        Pump(200)
        Return Forms.Form4
    End Function

    ''' <summary>
    ''' Collapses each run of whitespace, line breaks included, to one space, so a label written
    ''' over several lines still compares as one line such as "LINE- A PRACTICE- 1".
    ''' </summary>
    Friend Shared Function Label(ByVal F As Low_Res_Timer11.Form4) As String
        Return Regex.Replace(F.Line_End_Label.Text, "\s+", " ")
    End Function

    <Fact>
    Public Sub Open_Shows_The_Red_Timer_Screen_With_The_First_Line_And_End()
        Run(Sub()
                Dim F = Open()
                Assert.True(F.Visible)
                Assert.False(Forms.Form1.Visible)
                Assert.Equal(Red, F.BackColor)
                Assert.Equal("LINE- A PRACTICE- 1", Label(F))
            End Sub)
    End Sub

    <Fact>
    Public Sub Start_Runs_Both_Lines_Of_An_End_With_Blasts_And_Colours()
        Run(Sub()
                Dim F = Open()
                ' Short times are set before Start is clicked, so a whole end of two lines fits
                ' inside the 30-second watch below.
                OnlineTime = 2
                TimePerEnd = 3
                TimeWarning = 2
                Dim Blasts = Listen(F)
                Dim Lines As New List(Of String)
                F.Start_Timer.PerformClick()
                ' The wave-out volume word holds the left channel in its low 16 bits and the right
                ' channel in its high 16 bits, so both channels must be at BuzzerVolume.
                Assert.Equal(BuzzerVolume Or (BuzzerVolume << 16), Volume())
                ' The value function also records each new label as a side effect, because it is
                ' sampled on every pump; the watch stops once Start is visible again and no beep
                ' is left to play.
                Dim Colours = Watch(Function()
                                        If Lines.Count = 0 OrElse Lines.Last() <> Label(F) Then Lines.Add(Label(F))
                                        Return F.BackColor
                                    End Function, Function() F.Start_Timer.Visible AndAlso Number_of_Beeps = 0, 30)
                Assert.Equal({Red, Green, Yellow, Red, Green, Yellow, Red}, Colours)
                ' Listen closes a group each time Number_of_Beeps reaches 0, so the groups read as
                ' two blasts then one, twice over, then three; the trailing 0 is the group still
                ' open.
                Assert.Equal({2, 1, 2, 1, 3, 0}, Blasts)
                Assert.Equal({"LINE- A PRACTICE- 1", "LINE- B PRACTICE- 1", "LINE- A PRACTICE- 2"}, Lines)
                WaitFor(Function() F.Shooting_Time_Display.Text = "A", 10)

                ' Begun on the second line of an end, the first start blasts twice all the same.
                F.Close()
                F = Open(Sub(M) M.ComboBox_Starting_Line.Text = "2nd")
                OnlineTime = 2
                Blasts = Listen(F)
                F.Start_Timer.PerformClick()
                ' A second group opens only once the first group's blasts have all played, so
                ' Blasts(0) is complete when it is read.
                WaitFor(Function() Blasts.Count > 1, 10)
                Assert.Equal(2, Blasts(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub Lines_Follow_The_Line_Table()
        Run(Sub()
                ' Each key lists the nine labels expected in short form, such as "A P1" for "LINE-
                ' A PRACTICE- 1"; each value is the menu setup, and Nothing keeps the menu's
                ' defaults.
                Dim Cases = New Dictionary(Of String, Action(Of Low_Res_Timer11.Form1)) From {
                    {"A P1|B P1|A P2|B P2|A E1|B E1|B E2|A E2|A E3", Nothing},
                    {"B P1|T P1|B P2|T P2|B E1|T E1|B E2|T E2|B E3", Sub(M) M.NFAA_RadioButton.Checked = True},
                    {"A E1|A E2|A E3|A E4|A E5|A E6|A E7|A E8|A E9", Sub(M)
                                                                         M.ComboBox_Practice_YN.Text = "NO"
                                                                         M.ComboBox_Single_Line.Text = "YES"
                                                                     End Sub},
                    {"B E1|B E2|A E2|A E3|B E3|B E4|A E4|A E5|B E5", Sub(M) M.ComboBox_Starting_Line.Text = "2nd"}}
                For Each C In Cases
                    Dim F = Open(C.Value)
                    Dim Seen As New List(Of String)
                    For I = 1 To 9
                        ' For "LINE- A PRACTICE- 1" the first alternative matches, with $1 = "A"
                        ' and $2 = "P" while $3 and $4 are empty, giving "A P" + "1" = "A P1"; an
                        ' END label fills $3 and $4 instead.
                        Seen.Add(Regex.Replace(Label(F), "LINE- (\w+) (P)RACTICE- |LINE- (\w+) (E)ND- ", "$1$3 $2$4"))
                        ' Advances to the next end and line directly, without running the timer.
                        Invoke(F, "End_and_Line")
                    Next
                    Assert.Equal(C.Key, String.Join("|", Seen))
                    ' Both forms are closed before the next case opens them again.
                    F.Close()
                    Forms.Form1.Close()
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub Last_End_Shows_Finished_And_Exit_Then_Resets_Without_Asking()
        Run(Sub()
                Dim F = Open(Sub(M)
                                 M.ComboBox_Practice_YN.Text = "NO"
                                 M.ComboBox_Single_Line.Text = "YES"
                                 M.ComboBox_Ends.Text = "1"
                             End Sub)
                OnlineTime = 2
                TimePerEnd = 2
                F.Start_Timer.PerformClick()
                WaitFor(Function() F.Shooting_Time_Display.Text = "FINISHED", 20)
                Assert.False(F.Start_Timer.Visible)
                ' The answer timer is armed but Answered stays empty, which shows that no message
                ' box opens when the last end is over.
                Answer(DialogResult.Cancel)
                F.Return_to_Menu.PerformClick()
                Assert.Empty(Answered)
                Assert.True(Forms.Form1.Visible)
                Assert.Equal(1, Starting_End)
            End Sub)
    End Sub

    <Fact>
    Public Sub Next_Pause_And_Restart_Line()
        Run(Sub()
                Dim F = Open()
                F.Start_Timer.PerformClick()
                ' The test waits for Button1 to become enabled, which shows that shooting is under
                ' way.
                WaitFor(Function() F.Button1.Enabled, 5)

                F.Pause.PerformClick()
                Assert.Equal("UN-PAUSE (P)", F.Pause.Text)
                Dim Shown = F.Shooting_Time_Display.Text
                ' For 2.5 s the pause must hold the display still while the flash timer runs.
                Pump(2500)
                Assert.Equal(Shown, F.Shooting_Time_Display.Text)
                Assert.True(F.Pause_Flash_Timer.Enabled)
                F.Pause.PerformClick()
                Assert.Equal("PAUSE (P)", F.Pause.Text)
                WaitFor(Function() F.Shooting_Time_Display.Text <> Shown, 3)

                ' No leaves the line running, so Start stays hidden; the assert also shows that
                ' exactly one message box was asked.
                Answer(DialogResult.No)
                F.Restart_Line.PerformClick()
                Assert.Equal({"Confirm Line Restart"}, Answered)
                Assert.False(F.Start_Timer.Visible)

                ' Button1 moves shooting on to line B.
                F.Button1.PerformClick()
                WaitFor(Function() Label(F) = "LINE- B PRACTICE- 1", 5)

                ' Yes puts the line back to its start: the full online time, the 0:20 display and
                ' red.
                Answer(DialogResult.Yes)
                F.Restart_Line.PerformClick()
                Assert.True(F.Start_Timer.Visible)
                Assert.Equal(OnlineTime, OnlineTimeLeft)
                Assert.Equal("0:20", F.Shooting_Time_Display.Text)
                Assert.Equal(Red, F.BackColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub End_Time_Line_Shows_The_Previous_And_Average_End_Time()
        Run(Sub()
                Dim F = Open(Sub(M)
                                 M.ComboBox_Practice_YN.Text = "NO"
                                 M.ComboBox_Single_Line.Text = "YES"
                             End Sub)
                ' Starts an end, ends it, and dates the next end's start the given seconds back.
                Dim Shoot_End = Sub(Seconds As Integer)
                                    ' Starts an end, finishes it with Button1 and waits until
                                    ' Start is visible again.
                                    F.Start_Timer.PerformClick()
                                    WaitFor(Function() F.Button1.Enabled, 5)
                                    F.Button1.PerformClick()
                                    WaitFor(Function() F.Start_Timer.Visible, 5)
                                    ' Setting Duration_Start back makes the next end measure about
                                    ' Seconds long.
                                    Duration_Start = DateAndTime.Timer - Seconds
                                End Sub
                Shoot_End(200)
                Shoot_End(260)
                Shoot_End(0)
                ' The first end is not counted: the later ends measure 200 and 260 s, so the
                ' previous end is 04:20 and the average is (200 + 260) / 2 = 230 s = 03:50.
                Assert.Equal("PREVIOUS END TIME: 04:20 / AVERAGE END TIME: 03:50", F.Duration_Label.Text)

                ' Opened again after EXIT (keep the end), the timer averages its own ends only.
                Answer(DialogResult.Yes)
                F.Return_to_Menu.PerformClick()
                F = Open()
                Shoot_End(100)
                Shoot_End(0)
                ' Only the 100 s end is counted, giving 01:40 for both values.
                Assert.Equal("PREVIOUS END TIME: 01:40 / AVERAGE END TIME: 01:40", F.Duration_Label.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Exit_Before_The_Last_End_Asks_Whether_To_Keep_The_End()
        Run(Sub()
                Dim F = Open(Sub(M)
                                 M.ComboBox_Practice_YN.Text = "NO"
                                 M.ComboBox_Starting_End.Text = "3"
                             End Sub)
                ' With practice off and the starting end set to 3, the screen opens on end 3.
                Assert.Equal("LINE- A END- 3", Label(F))
                Answer(DialogResult.Cancel)
                F.Return_to_Menu.PerformClick()
                ' Cancel asks once and keeps the timer screen open.
                Assert.Single(Answered)
                Assert.StartsWith("You are returning to the SetUp screen before the last end", Answered(0))
                Assert.True(F.Visible)

                Answer(DialogResult.Yes)
                F.Return_to_Menu.PerformClick()
                Assert.True(Forms.Form1.Visible)
                ' Yes keeps end 3 in the menu's starting end and disables the practice choice.
                Assert.Equal(3, Starting_End)
                Assert.Equal("3", Forms.Form1.ComboBox_Starting_End.Text)
                Assert.False(Forms.Form1.ComboBox_Practice_YN.Enabled)

                F = Open()
                Assert.Equal("LINE- A END- 3", Label(F))
                Answer(DialogResult.No)
                F.Return_to_Menu.PerformClick()
                ' No puts the starting end back to 1.
                Assert.Equal(1, Starting_End)
                Assert.Equal("1", Forms.Form1.ComboBox_Starting_End.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Escape_Asks_Whether_To_End_The_Program()
        Run(Sub()
                Dim F = Open()
                Answer(DialogResult.No)
                ' Escape is passed to ProcessDialogKey directly, as the form receives it;
                ' answering No keeps the screen open.
                Invoke(F, "ProcessDialogKey", Keys.Escape)
                Assert.Equal({"Do you want to end the timer program?"}, Answered)
                Assert.True(F.Visible)
            End Sub)
    End Sub

End Class
