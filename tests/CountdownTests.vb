''' <summary>The starting-time countdown (Form3).</summary>
Public Class CountdownTests

    ''' <summary>
    ''' Ticking items 0 and 2 picks Greeting1 and Greeting3: Next_Greeting steps Greeting_Index from
    ''' -1 to 0 first, then to 2, skipping the unticked 1, then wraps by Mod back to 0.
    ''' </summary>
    <Fact>
    Public Sub Countdown_Shows_The_Time_Left_And_The_Ticked_Greetings_In_Turn()
        Run(Sub()
                Settings.Greeting1 = "WELCOME"
                Settings.Greeting3 = "GOOD LUCK"
                Dim F = SetupMenuTests.Menu()
                ' A start time of 11:59 PM keeps the countdown long, so the timer screen does not
                ' open while the greetings turn.
                F.ComboBox1.Items.Add("11:59 PM")
                F.ComboBox1.SelectedItem = "11:59 PM"
                F.CheckedListBox1.SetItemChecked(0, True)
                F.CheckedListBox1.SetItemChecked(2, True)
                F.ShowGreetingYesNoComboBox.Text = "YES"
                F.Start_Shoot_Countdown.PerformClick()
                Dim C = Forms.Form3
                Assert.True(C.Visible)
                ' Show_Countdown formats hours with "0" and minutes and seconds with "00", giving
                ' the same text as the "H:mm:ss" pattern.
                Assert.Equal(TimeSerial(0, 0, Time_Till_Shoot_Begins).ToString("H:mm:ss"), C.Countdown_Display.Text)
                Assert.Equal("WELCOME", C.Greeting_Display.Text)
                WaitFor(Function() C.Countdown_Display.Text = TimeSerial(0, 0, Time_Till_Shoot_Begins - 1).ToString("H:mm:ss"), 2)
                WaitFor(Function() C.Greeting_Display.Text = "GOOD LUCK", 11)
                WaitFor(Function() C.Greeting_Display.Text = "WELCOME", 11)
            End Sub)
    End Sub

    <Fact>
    Public Sub No_Greeting_Shows_With_None_Ticked_Or_Greetings_Off()
        Run(Sub()
                Settings.Greeting1 = "WELCOME"
                Dim F = SetupMenuTests.Menu()
                Time_Till_Shoot_Begins = 600
                F.ShowGreetingYesNoComboBox.Text = "YES"
                F.Start_Shoot_Countdown.PerformClick()
                ' With no greeting ticked the menu turns greetings off despite YES, and
                ' Next_Greeting leaves the display empty.
                Assert.False(GreetingsOnOffB)
                Assert.Equal("", Forms.Form3.Greeting_Display.Text)
                Forms.Form3.Close()

                F.CheckedListBox1.SetItemChecked(0, True)
                ' Here a greeting is ticked, but GreetingsOnOffB being False is enough for
                ' Next_Greeting to exit after clearing the text.
                F.ShowGreetingYesNoComboBox.Text = "NO"
                F.Start_Shoot_Countdown.PerformClick()
                Assert.Equal("", Forms.Form3.Greeting_Display.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub At_Zero_The_Timer_Screen_Opens_And_Starts_Its_First_Line()
        Run(Sub()
                Dim F = SetupMenuTests.Menu()
                ' Two ticks take Seconds_Left from 2 to 0, where the tick handler shows Form4,
                ' hides the menu, starts its first line and closes the countdown.
                Time_Till_Shoot_Begins = 2
                Dim Blasts = Listen(Forms.Form4)
                F.Start_Shoot_Countdown.PerformClick()
                Dim C = Forms.Form3
                WaitFor(Function() C.IsDisposed, 4)
                Dim T = Forms.Form4
                Assert.True(T.Visible)
                Assert.False(F.Visible)
                Assert.False(T.Start_Timer.Visible)
                Assert.True(T.Online_Timer.Enabled)
                WaitFor(Function() Blasts.Count = 2, 4)
                Assert.Equal({2, 0}, Blasts)
            End Sub)
    End Sub

    <Fact>
    Public Sub Closing_The_Countdown_Stops_It()
        Run(Sub()
                Dim F = SetupMenuTests.Menu()
                Time_Till_Shoot_Begins = 1
                F.Start_Shoot_Countdown.PerformClick()
                Forms.Form3.Close()
                ' Two seconds is past the 1-second countdown, yet the menu stays up and Form4 does
                ' not appear.
                Pump(2000)
                Assert.True(F.Visible)
                Assert.False(Forms.Form4.Visible)
            End Sub)
    End Sub

End Class
