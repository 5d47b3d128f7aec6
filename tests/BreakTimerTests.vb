''' <summary>The break screen (Form5).</summary>
Public Class BreakTimerTests

    <Fact>
    Public Sub Break_Counts_Up_And_Return_Brings_Back_The_Timer_Screen()
        Run(Sub()
                Dim F = ShootingTimerTests.Open()
                F.Break_Timer.PerformClick()
                Dim B = Forms.Form5
                Assert.True(B.Visible)
                Assert.False(F.Visible)
                Assert.True(Duration_Break_Started_Flag)
                ' Form5_Load has just stamped Duration_Break_Start from DateAndTime.Timer, so
                ' Show_Break_Time turns a difference near zero into "0:00".
                Assert.Equal("0:00", B.Break_Time_Display.Text)
                WaitFor(Function() B.Break_Time_Display.Text = "0:01", 2)
                ' KeyPreview, set in Form5_Load, sends R to Return_Button, which stamps
                ' Duration_Break_End, shows the timer screen again and closes the break screen.
                Press(B, Keys.R)
                Assert.True(B.IsDisposed)
                Assert.True(F.Visible)
                Assert.Equal("LINE- A PRACTICE- 1", ShootingTimerTests.Label(F))
                ' The display reached 0:01 before R was pressed, so the break lasted at least a
                ' second; the upper bound of 3 leaves slack for the wait.
                Assert.InRange(Duration_Break_End - Duration_Break_Start, 1, 3)
            End Sub)
    End Sub

    <Fact>
    Public Sub The_Next_End_Time_Leaves_The_Break_Out()
        Run(Sub()
                Dim F = ShootingTimerTests.Open(Sub(M)
                                                    M.ComboBox_Practice_YN.Text = "NO"
                                                    M.ComboBox_Single_Line.Text = "YES"
                                                End Sub)
                F.Start_Timer.PerformClick()
                WaitFor(Function() F.Button1.Enabled, 5)
                F.Button1.PerformClick()
                WaitFor(Function() F.Start_Timer.Visible, 5)
                Duration_Start = DateAndTime.Timer - 300
                F.Break_Timer.PerformClick()
                ' Backdating both stamps after Form5_Load has set its own makes the end 300
                ' seconds long with 100 of them on break, so the next end reads 200 seconds,
                ' 03:20; as the only end so far, the average is the same.
                Duration_Break_Start = DateAndTime.Timer - 100
                Forms.Form5.Return_Button.PerformClick()
                F.Start_Timer.PerformClick()
                Assert.Equal("PREVIOUS END TIME: 03:20 / AVERAGE END TIME: 03:20", F.Duration_Label.Text)
                Assert.False(Duration_Break_Started_Flag)
            End Sub)
    End Sub

End Class
