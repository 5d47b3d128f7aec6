''' <summary>The match timer (Match_Round).</summary>
Public Class MatchRoundTests

    ''' <summary>
    ''' Sets the arrows, opens the match screen from the menu and pumps messages so that its Load
    ''' has run.
    ''' </summary>
    Private Shared Function Open(ByVal Arrows As String) As Low_Res_Timer11.Match_Round
        Dim Menu = SetupMenuTests.Menu()
        Menu.ComboBox_Arrows.Text = Arrows
        Menu.MatchRoundButton.PerformClick()
        Pump(200)
        Return Forms.Match_Round
    End Function

    Private Shared Function Screen(ByVal M As Low_Res_Timer11.Match_Round) As String
        Return M.End_Label.Text & " " & M.Archer_Label.Text & " " & M.Match_Time_Display.Text
    End Function

    <Fact>
    Public Sub Open_Shows_The_Match_Screen_And_Start_Runs_Archer_As_Count()
        Run(Sub()
                Dim M = Open("3")
                Assert.False(Forms.Form1.Visible)
                Assert.Equal(Red, M.BackColor)
                Assert.Equal("END 1 ARCHER A 0:20", Screen(M))
                Press(M, Keys.S)
                ' Buzzer sets Number_of_Beeps at once, before any blast plays.
                Assert.Equal(1, Number_of_Beeps)
                Assert.Equal(Green, M.BackColor)
                WaitFor(Function() Screen(M) = "END 1 ARCHER A 0:19", 2)
            End Sub)
    End Sub

    <Fact>
    Public Sub Next_And_A_Count_Run_Out_Pass_The_Turn_Until_The_End_Closes()
        Run(Sub()
                Dim M = Open("1")
                Dim Blasts = Listen(Forms.Form4)
                ' N does nothing until START, because Next_Button_Click only acts while
                ' Match_Timer runs.
                Press(M, Keys.N)
                Assert.Equal("END 1 ARCHER A 0:20", Screen(M))
                Press(M, Keys.S)
                WaitFor(Function() Screen(M) = "END 1 ARCHER A 0:19", 2)
                Press(M, Keys.N)
                Assert.Equal("END 1 ARCHER B 0:20", Screen(M))
                WaitFor(Function() Screen(M) = "END 1 ARCHER B 0:19", 2)
                ' With one arrow each, B's turn is the second of ArrowsPerEnd * 2 = 2, so when B's
                ' 20 seconds run out Next_Turn stops the timer, moves to end 2 and gives the first
                ' turn to B.
                WaitFor(Function() M.End_Label.Text = "END 2", 21)
                Assert.Equal("END 2 ARCHER B 0:20", Screen(M))
                Assert.Equal(Red, M.BackColor)
                ' After 3.5 seconds the stopped count has not moved, and the blast count has
                ' fallen back to 0 after the three end blasts.
                Pump(3500)
                Assert.Equal("END 2 ARCHER B 0:20", Screen(M))
                Assert.Equal({1, 3, 0}, Blasts)
                Press(M, Keys.S)
                WaitFor(Function() Screen(M) = "END 2 ARCHER B 0:19", 2)
            End Sub)
    End Sub

    <Fact>
    Public Sub Exit_Returns_To_The_Setup_Menu()
        Run(Sub()
                Dim M = Open("3")
                Press(M, Keys.X)
                ' Exit_Button_Click stops the timer, shows the menu and closes the match screen.
                Assert.True(M.IsDisposed)
                Assert.True(Forms.Form1.Visible)
            End Sub)
    End Sub

End Class
