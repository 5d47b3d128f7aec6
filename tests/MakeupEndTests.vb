''' <summary>The makeup end (Form2 with Makeup_Startup).</summary>
Public Class MakeupEndTests

    <Fact>
    Public Sub Makeup_End_Opens_The_Screen_And_The_Dialog_That_Chooses_Arrows_And_Seconds()
        Run(Sub()
                Dim F = ShootingTimerTests.Open()
                Dim Seen As New List(Of String)
                ' Later runs this once the M key has brought up the dialog; the checks are
                ' gathered in Seen and compared after the dialog is closed with X.
                Later(300, Sub()
                               Dim D = Forms.Makeup_Startup
                               Seen.Add(Forms.Form2.Visible & " " & F.Visible & " " & Forms.Form2.Line_Display.Text)
                               ' Key 4 sets MakeupArrows to 4, and the makeup screen's line text
                               ' follows it.
                               Press(D, Keys.D4)
                               Seen.Add(Forms.Form2.Line_Display.Text & " " & MakeupArrows)
                               D.OnlineRadioButton5.Checked = True
                               Seen.Add(MakeupMatchOnlineTime)
                               Press(D, Keys.X)
                           End Sub)
                Press(F, Keys.M)
                Assert.Equal({"True False ARROWS - 1", "ARROWS - 4 4", "20"}, Seen)
            End Sub)
    End Sub

    <Fact>
    Public Sub Start_Runs_The_Walk_Up_And_The_Shooting_Count_Then_Brings_The_Dialog_Back()
        Run(Sub()
                Dim F = ShootingTimerTests.Open()
                ' With the three arrows an end of the default setup, Shoot_Left = 2 * (6 \ 3) = 4
                ' seconds; radio button 2 gives the 5-second walk-up seen first.
                TimePerEnd = 6
                TimeWarning = 2
                Later(300, Sub()
                               Press(Forms.Makeup_Startup, Keys.D2)
                               Forms.Makeup_Startup.OnlineRadioButton2.Checked = True
                               Press(Forms.Makeup_Startup, Keys.S)
                           End Sub)
                Dim Blasts = Listen(F)
                Press(F, Keys.M)
                WaitFor(Function() Forms.Form2.Makeup_Timer.Enabled, 5)
                Dim M = Forms.Form2
                Dim Times As New List(Of String)
                Dim Colours = Watch(Function()
                                        If Times.Count = 0 OrElse Times.Last() <> M.Makeup_Time_Display.Text Then Times.Add(M.Makeup_Time_Display.Text)
                                        Return M.BackColor
                                    End Function, Function() Forms.Makeup_Startup.Visible, 20)
                Assert.Equal({Red, Green, Yellow, Red}, Colours)
                ' The walk-up shows 0:05 to 0:01 on red; its zero is never shown because the tick
                ' that reaches it calls Begin_Shooting, which turns green and shows 0:04. Yellow
                ' comes at 0:02, when Shoot_Left <= TimeWarning, and red comes at 0:00.
                Assert.Equal({"0:05", "0:04", "0:03", "0:02", "0:01", "0:04", "0:03", "0:02", "0:01", "0:00"}, Times)
                Assert.Equal(1.0, Forms.Makeup_Startup.Opacity)
                WaitFor(Function() Number_of_Beeps = 0, 5)
                ' The counts 2, 1 and 3 come from the Buzzer calls at the walk-up, at the start of
                ' shooting and at 0:00.
                Assert.Equal({2, 1, 3, 0}, Blasts)
                Press(Forms.Makeup_Startup, Keys.X)
                Assert.True(F.Visible)
                Assert.True(F.Start_Timer.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub Exit_Returns_To_The_Timer_Screen_At_The_Same_End()
        Run(Sub()
                Dim F = ShootingTimerTests.Open(Sub(Menu)
                                                    Menu.ComboBox_Practice_YN.Text = "NO"
                                                    Menu.ComboBox_Starting_End.Text = "3"
                                                End Sub)
                ' The dialog's return button goes back to the timer screen, which still reads end
                ' 3 with START enabled.
                Later(300, Sub() Forms.Makeup_Startup.ReturnButton.PerformClick())
                Press(F, Keys.M)
                Pump(200)
                Assert.True(F.Visible)
                Assert.False(Forms.Form2.Visible)
                Assert.Equal("LINE- A END- 3", ShootingTimerTests.Label(F))
                Assert.True(F.Start_Timer.Enabled)
            End Sub)
    End Sub

End Class
