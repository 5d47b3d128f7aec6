''' <summary>The setup menu (Form1).</summary>
Public Class SetupMenuTests

    ''' <summary>
    ''' Shows the default Form1 instance and pumps messages for 200 ms, so its Load handler has run
    ''' before the test reads it.
    ''' </summary>
    Friend Shared Function Menu() As Low_Res_Timer11.Form1
        Forms.Form1.Show()
        Pump(200)
        Return Forms.Form1
    End Function

    <Fact>
    Public Sub Starts_With_Fita_Indoor_And_The_Saved_Sound_Levels()
        Run(Sub()
                Settings.Buzzer_Setting = 5
                Settings.Voice_Setting = 3
                Dim F = Menu()
                Assert.Equal("TIMER SETUP MENU", F.Text)
                Assert.Equal({"20", "3", "2:00", "20", "2", "YES", "A & B"},
                             {F.ComboBox_Ends.Text, F.ComboBox_Arrows.Text, F.ComboBox_Minutes.Text, F.ComboBox_OnlineTime.Text, F.ComboBox_Practice.Text, F.ComboBox_Alternate.Text, F.ComboBox_AB12.Text})
                ' TimePerEnd holds the 2:00 of ComboBox_Minutes as 120 seconds.
                Assert.Equal(120, TimePerEnd)
                Assert.Equal("5", F.Combobox_Beeps.Text)
                Assert.Equal("3", F.ComboBox_Voice.Text)
                ' Saved levels 5 and 3 come back as volumes 16384 and 5898; each level-to-volume
                ' pair in these tests fits level × level / 100 × 65535, rounded.
                Assert.Equal(16384, BuzzerVolume)
                Assert.Equal(5898, VoiceVolume)
            End Sub)
    End Sub

    <Fact>
    Public Sub Automatic_Setups_Fill_The_Manual_Setup()
        Run(Sub()
                Dim F = Menu()
                F.NFAA_RadioButton.Checked = True
                Assert.Equal({"12", "5", "4:00", "60", "NO", "T & B", "B / 2 / B"},
                             {F.ComboBox_Ends.Text, F.ComboBox_Arrows.Text, F.ComboBox_Minutes.Text, F.ComboBox_Warning.Text, F.ComboBox_Alternate.Text, F.ComboBox_AB12.Text, F.AorBup_ComboBox.Text})
                ' NFAA's 4:00 gives a TimePerEnd of 240, and each later radio button resets
                ' TimePerEnd to its own value: 120, 180, then 120.
                Assert.Equal(240, TimePerEnd)
                Assert.Equal("T & B", AB12)
                F.Radio_Practice.Checked = True
                Assert.Equal(99, Practice_Ends)
                Assert.Equal(120, TimePerEnd)
                F.FITA_INDOOR_MATCH.Checked = True
                Assert.Equal(6, ArrowsPerEnd)
                Assert.Equal(10, OnlineTime)
                Assert.Equal(180, TimePerEnd)
                F.Radio_Fita_Indoor.Checked = True
                Assert.Equal(3, ArrowsPerEnd)
                Assert.Equal(120, TimePerEnd)
            End Sub)
    End Sub

    <Fact>
    Public Sub Single_Line_Forces_No_Alternate_And_The_First_Line()
        Run(Sub()
                Dim F = Menu()
                F.ComboBox_Starting_Line.Text = "2nd"
                F.ComboBox_Single_Line.Text = "YES"
                Assert.Equal("NO", F.ComboBox_Alternate.Text)
                Assert.False(F.ComboBox_Alternate.Enabled)
                Assert.Equal("1st", F.ComboBox_Starting_Line.Text)
                Assert.False(F.ComboBox_Starting_Line.Enabled)
                ' Starting_Line is 0 for "1st" and, as a later test shows, 1 for "2nd".
                Assert.Equal(0, Starting_Line)
                Assert.True(F.AorBup_ComboBox.Enabled)
                F.ComboBox_Single_Line.Text = "NO"
                ' Turning single line off again sets AlternateEnds back to "YES" and disables the
                ' first-up choice.
                Assert.Equal("YES", AlternateEnds)
                Assert.False(F.AorBup_ComboBox.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub Starting_End_Above_The_Number_Of_Ends_Is_Refused()
        Run(Sub()
                Dim F = Menu()
                F.ComboBox_Ends.Text = "5"
                F.ComboBox_Starting_End.Text = "5"
                ' A starting end equal to the number of ends is kept, and a starting end of 5
                ' disables the practice choice.
                Assert.Equal(5, Starting_End)
                Assert.False(F.ComboBox_Practice_YN.Enabled)
                Answer(DialogResult.OK)
                F.ComboBox_Starting_End.Text = "6"
                Assert.Equal({"Starting End must be less than Number of Ends"}, Answered)
                ' Refusing 6 with 5 ends resets the starting end to 1 and enables the practice
                ' choice again.
                Assert.Equal(1, Starting_End)
                Assert.Equal("1", F.ComboBox_Starting_End.Text)
                Assert.True(F.ComboBox_Practice_YN.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub Second_Starting_Line_Turns_Practice_Off_And_No_Practice_Disables_Its_Count()
        Run(Sub()
                Dim F = Menu()
                F.ComboBox_Starting_Line.Text = "2nd"
                Assert.Equal(1, Starting_Line)
                ' Choosing the second line as the start turns practice ends off and disables their
                ' count; choosing YES enables the count again.
                Assert.Equal("NO", Practice_Ends_Flag)
                Assert.Equal("NO", F.ComboBox_Practice_YN.Text)
                Assert.False(F.ComboBox_Practice.Enabled)
                F.ComboBox_Practice_YN.Text = "YES"
                Assert.True(F.ComboBox_Practice.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub Greetings_Show_Save_Clear_And_Switch_On()
        Run(Sub()
                Settings.Greeting2 = "WELCOME ARCHERS"
                Dim F = Menu()
                ' With no place chosen, SAVE NOW saves nothing.
                F.Save_Greetings.PerformClick()
                F.GREETING_2.Checked = True
                Assert.Equal("WELCOME ARCHERS", F.Greeting_Textbox.Text)
                ' Ticking GREETING 2 loads the saved Greeting2 and selects save place 1, so places
                ' count from 0 and place 3 below saves Greeting4.
                Assert.Equal(1, F.ComboBox_Save_Location.SelectedIndex)
                F.Greeting_Textbox.Text = "GOOD LUCK"
                F.ComboBox_Save_Location.SelectedIndex = 3
                F.Save_Greetings.PerformClick()
                ' Reload rereads the stored settings, so the check sees what SAVE NOW persisted
                ' and not only the value held in memory.
                Settings.Reload()
                Assert.Equal("GOOD LUCK", Settings.Greeting4)
                F.Clear_Greeting_Textbox.PerformClick()
                Assert.Equal("", F.Greeting_Textbox.Text)
                ' CLEAR empties the text box and unticks the greeting's box.
                Assert.False(F.GREETING_2.Checked)
                F.ShowGreetingYesNoComboBox.Text = "YES"
                Assert.True(GreetingsOnOffB)
            End Sub)
    End Sub

    <Fact>
    Public Sub Opening_A_Timer_With_No_Greeting_Ticked_Forces_Greetings_Off()
        Run(Sub()
                Dim F = Menu()
                F.ShowGreetingYesNoComboBox.Text = "YES"
                F.SETUP.PerformClick()
                ' Opening the timer screen with YES and no greeting ticked sets the choice back to
                ' NO and GreetingsOnOffB to False.
                Assert.Equal("NO", F.ShowGreetingYesNoComboBox.Text)
                Assert.False(GreetingsOnOffB)
                Assert.True(Forms.Form4.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Sound_Levels_Set_The_Volumes_And_The_Test_Plays_Each_At_Its_Level()
        Run(Sub()
                Dim F = Menu()
                F.Combobox_Beeps.SelectedIndex = 10
                ' Buzzer level 10 gives the full 65535, and level 0 gives 0.
                Assert.Equal(65535, BuzzerVolume)
                F.Combobox_Beeps.SelectedIndex = 0
                Assert.Equal(0, BuzzerVolume)
                F.Combobox_Beeps.SelectedIndex = 8
                F.ComboBox_Voice.SelectedIndex = 5
                Assert.Equal(16384, VoiceVolume)
                ' Zeroing the device first means the volume read back can only come from the test
                ' button.
                waveOutSetVolume(0, 0)
                F.Volume_Test_Button.PerformClick()
                ' The test ends with both channels at the voice volume, packed as in Volume_Level:
                ' left in the low word, right in the high word.
                Assert.Equal((16384 << 16) Or 16384, Volume())
                F.ComboBox_Voice.SelectedIndex = 0
                waveOutSetVolume(0, 0)
                F.Volume_Test_Button.PerformClick()
                ' With the voice level at 0 the test ends at 41942, the volume that buzzer level 8
                ' gives by the pattern above.
                Assert.Equal((41942 << 16) Or 41942, Volume())
            End Sub)
    End Sub

    <Fact>
    Public Sub Start_Time_Of_Next_Line_Shows_The_Time_Left_Or_The_Past_Time_Message()
        Run(Sub()
                Dim F = Menu()
                F.ComboBox1.Items.AddRange({"11:59 PM", "12:00 AM"})
                F.ComboBox1.SelectedItem = "11:59 PM"
                ' 11:59 PM is 86340 seconds after midnight, so the time left is 86340 minus
                ' DateAndTime.Timer, give or take a second.
                Assert.InRange(Time_Till_Shoot_Begins, 86339 - DateAndTime.Timer, 86341 - DateAndTime.Timer)
                Dim Left As Date = TimeSerial(0, 0, Time_Till_Shoot_Begins)
                Assert.Equal("SHOOT WILL BEGIN IN: " & Left.ToString("H:mm:ss"), F.Calculated_TTS_Label.Text)
                Answer(DialogResult.OK)
                ' 12:00 AM is second 0 of the day, earlier than the present time, so it is refused
                ' with a message.
                F.ComboBox1.SelectedItem = "12:00 AM"
                Assert.Equal({"The time you select must be later than the present time of day"}, Answered)
            End Sub)
    End Sub

    <Fact>
    Public Sub Exit_Saves_The_Setup_And_Volume_And_Restore_Brings_It_Back()
        Run(Sub()
                ' Sets the device volume before the menu opens; after the level changes and the
                ' two exit routines, the device reads 12345 again.
                waveOutSetVolume(0, 12345)
                Dim F = Menu()
                F.NFAA_RadioButton.Checked = True
                F.Combobox_Beeps.SelectedIndex = 3
                F.ComboBox_Voice.SelectedIndex = 6
                ' What EXIT TIMER PROGRAM does before it ends the program.
                Invoke(F, "Volume_Control_Save")
                Invoke(F, "Store_Last_Settings")
                Assert.Equal(12345, Volume())

                ' The next run.
                F.Close()
                Settings.Reload()
                F = Menu()
                ' The sound levels come back on the next run without RESTORE, while the setup
                ' keeps its 20-end default until RESTORE LAST SETUP is ticked.
                Assert.Equal("3", F.Combobox_Beeps.Text)
                Assert.Equal("6", F.ComboBox_Voice.Text)
                Assert.Equal(20, TotalEnds)
                F.RESTORE_LAST_SETUP.Checked = True
                Assert.Equal({"12", "5", "4:00", "60", "NO", "T & B"},
                             {F.ComboBox_Ends.Text, F.ComboBox_Arrows.Text, F.ComboBox_Minutes.Text, F.ComboBox_Warning.Text, F.ComboBox_Alternate.Text, F.ComboBox_AB12.Text})
                Assert.Equal(12, TotalEnds)
                Assert.Equal(240, TimePerEnd)
                ' Restoring also brings back the first-up order chosen with NFAA, not only the
                ' combo boxes.
                Assert.Equal("B / 2 / B", AorBAlwaysUpFirst)
            End Sub)
    End Sub

End Class
