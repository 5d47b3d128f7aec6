''' <summary>
''' The match timer: archers A and B shoot in turn, one arrow a turn, 20 seconds an arrow, until
''' each has shot ArrowsPerEnd arrows; the next end starts with the other archer.
''' </summary>
Public Class Match_Round

    Const Seconds_Per_Arrow As Integer = 20

    Dim Match_End As Integer = 1
    Dim Archer_Up As String = "A"
    Dim First_Up As String = "A"
    Dim Arrows_Shot As Integer = 0
    Dim Seconds_Left As Integer = Seconds_Per_Arrow
    Dim DisplayedTime As DateTime

    Private Sub Match_Round_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        KeyPreview = True
        Me.BackColor = Red
        Call Show_Match()

    End Sub

    Private Sub Match_Round_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.S Then Start_Button.PerformClick()
        If e.KeyCode = Keys.N Then Next_Button.PerformClick()
        If e.KeyCode = Keys.X Then Exit_Button.PerformClick()
    End Sub

    Private Sub Start_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start_Button.Click

        If Match_Timer.Enabled = True Then
            Exit Sub
        End If

        Buzzer(1)
        Me.BackColor = Green
        Match_Timer.Enabled = True

    End Sub

    Private Sub Next_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Next_Button.Click

        If Match_Timer.Enabled = True Then
            Call Next_Turn()
        End If

    End Sub

    Private Sub Match_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Match_Timer.Tick

        Seconds_Left = Seconds_Left - 1
        Call Show_Match()

        If Seconds_Left = 0 Then
            Call Next_Turn()
        End If

    End Sub

    ''' <summary>
    ''' The archer up has shot: the other archer's 20 seconds start at once, or, when both have shot
    ''' ArrowsPerEnd arrows, the end closes and the next one waits for START.
    ''' </summary>
    Private Sub Next_Turn()

        Arrows_Shot = Arrows_Shot + 1
        Seconds_Left = Seconds_Per_Arrow

        If Arrows_Shot < ArrowsPerEnd * 2 Then
            Archer_Up = Other_Archer(Archer_Up)
        Else
            Match_Timer.Enabled = False
            Buzzer(3)
            Me.BackColor = Red
            Match_End = Match_End + 1
            Arrows_Shot = 0
            First_Up = Other_Archer(First_Up)
            Archer_Up = First_Up
        End If

        Call Show_Match()

    End Sub

    Private Function Other_Archer(ByVal Archer As String) As String

        If Archer = "A" Then
            Return "B"
        Else
            Return "A"
        End If

    End Function

    Private Sub Show_Match()

        End_Label.Text = "END " & Match_End
        Archer_Label.Text = "ARCHER " & Archer_Up
        DisplayedTime = TimeSerial(0, 0, Seconds_Left)
        Match_Time_Display.Text = Format(Minute(DisplayedTime), "0") & ":" & Format(Second(DisplayedTime), "00")

    End Sub

    Private Sub Exit_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exit_Button.Click

        Match_Timer.Enabled = False
        Form1.Show()
        Me.Close()

    End Sub

End Class
