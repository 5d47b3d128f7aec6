''' <summary>
''' A pre-game dialog that confines the mouse pointer to itself while the player picks an arrow
''' count from 1 to 6 and an online-time value from 0 to 20. The radio handlers write the shared
''' MakeupArrows and MakeupMatchOnlineTime values, and the arrow handlers also echo the count into
''' Form2's Line_Display. Start fades the dialog, widens the clip and starts Form2's makeup timer.
''' Return or the X key widens the clip, closes this dialog and Form2, and shows Form4.
''' </summary>
Public Class Makeup_Startup

    Public Dialog_Bounds As Rectangle
    Public Makeup_Screen_Bounds As Rectangle
    Public Screen_Bounds As Rectangle

    Private Sub Makeup_Startup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' S goes through PerformClick so that START_Click runs. Each digit key checks its radio
        ' button, which raises that button's CheckedChanged handler.
        If e.KeyCode = Keys.S Then
            START.PerformClick()
        ElseIf e.KeyCode = Keys.D1 Then
            ArrowsRadioButton1.Checked = True
        ElseIf e.KeyCode = Keys.D2 Then
            ArrowsRadioButton2.Checked = True
        ElseIf e.KeyCode = Keys.D3 Then
            ArrowsRadioButton3.Checked = True
        ElseIf e.KeyCode = Keys.D4 Then
            ArrowsRadioButton4.Checked = True
        ElseIf e.KeyCode = Keys.D5 Then
            ArrowsRadioButton5.Checked = True
        ElseIf e.KeyCode = Keys.D6 Then
            ArrowsRadioButton6.Checked = True
        ElseIf e.KeyCode = Keys.X Then
            ' The clip is widened before Close so the pointer is not left confined to the bounds
            ' of a closed dialog.
            Cursor.Clip = Screen_Bounds
            Me.Close()
            Form4.Show()
            Form2.Close()
        Else
        End If
    End Sub

    Private Sub Makeup_Startup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' KeyPreview passes keys to the form before the focused control gets them, so the
        ' shortcuts work whichever control has focus.
        KeyPreview = True

        ' If the state changes, these assignments raise CheckedChanged and give defaults of 1
        ' arrow (shown as "ARROWS - 1") and an online time of 10.
        ArrowsRadioButton1.Checked = True
        OnlineRadioButton3.Checked = True

        ' Bounds are captured once at Load and Cursor_Clip_Routine reuses Dialog_Bounds, so a
        ' moved dialog keeps the old rectangle.
        Dialog_Bounds.Location = Location
        Makeup_Screen_Bounds.Location = Form2.Location
        Dialog_Bounds.Size = Size
        Makeup_Screen_Bounds.Size = Form2.Size

        ' The Location of Screen_Bounds is never set, so it spans from the screen origin at intX
        ' by intY; assigning it widens the clip that Dialog_Bounds set.
        Screen_Bounds.Size = New Size(intX, intY)

        ' The pointer stays inside the dialog until Start, Return or X replaces the clip with
        ' Screen_Bounds.
        Cursor.Clip = Dialog_Bounds

    End Sub

    Private Sub START_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles START.Click

        ' The fade blocks until it finishes and hides the dialog, so Form2 is already active when
        ' the clip widens and the timer starts.
        Makeup_Fade()
        Cursor.Clip = Screen_Bounds
        Form2.Makeup_Timer_Start()

    End Sub

    Private Sub ReturnButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReturnButton.Click

        Cursor.Clip = Screen_Bounds
        Me.Close()
        Form4.Show()
        Form2.Close()

    End Sub

    Private Sub ArrowsRadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArrowsRadioButton1.CheckedChanged

        ' The handler does not test Checked, so it also runs when this button is unchecked.
        ' WinForms raises the sibling's uncheck first, so the newly checked button's value is the
        ' one that remains.
        MakeupArrows = 1
        Form2.Line_Display.Text = "ARROWS - " & MakeupArrows

    End Sub

    Private Sub ArrowsRadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArrowsRadioButton2.CheckedChanged

        MakeupArrows = 2
        Form2.Line_Display.Text = "ARROWS - " & MakeupArrows

    End Sub

    Private Sub ArrowsRadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArrowsRadioButton3.CheckedChanged

        MakeupArrows = 3
        Form2.Line_Display.Text = "ARROWS - " & MakeupArrows

    End Sub

    Private Sub ArrowsRadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArrowsRadioButton4.CheckedChanged

        MakeupArrows = 4
        Form2.Line_Display.Text = "ARROWS - " & MakeupArrows

    End Sub

    Private Sub ArrowsRadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArrowsRadioButton5.CheckedChanged

        MakeupArrows = 5
        Form2.Line_Display.Text = "ARROWS - " & MakeupArrows

    End Sub

    Private Sub ArrowsRadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArrowsRadioButton6.CheckedChanged

        MakeupArrows = 6
        Form2.Line_Display.Text = "ARROWS - " & MakeupArrows

    End Sub

    Private Sub OnlineRadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineRadioButton1.CheckedChanged

        ' The five buttons map to 0, 5, 10, 15 and 20.
        MakeupMatchOnlineTime = 0

    End Sub

    Private Sub OnlineRadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineRadioButton2.CheckedChanged

        MakeupMatchOnlineTime = 5

    End Sub

    Private Sub OnlineRadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineRadioButton3.CheckedChanged

        MakeupMatchOnlineTime = 10

    End Sub

    Private Sub OnlineRadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineRadioButton4.CheckedChanged

        MakeupMatchOnlineTime = 15

    End Sub

    Private Sub OnlineRadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineRadioButton5.CheckedChanged

        MakeupMatchOnlineTime = 20

    End Sub

    Private Sub Makeup_Fade()

        Dim I As Integer

        ' The loop runs 9 frames, from 0.9 down to 0.1 opacity, 50 ms each, which is about 450 ms
        ' on the UI thread. Refresh repaints each frame because Sleep would otherwise stop
        ' painting.
        For I = 90 To 10 Step -10
            Me.Opacity = I / 100
            Me.Refresh()
            System.Threading.Thread.Sleep(50)
        Next

        ' Form2 is activated before Hide so that it receives focus.
        Form2.Activate()

        Me.Hide()

    End Sub

    Public Sub Cursor_Clip_Routine()

        ' This reapplies the rectangle captured at Load, so other forms can re-confine the pointer
        ' to the dialog.
        Cursor.Clip = Dialog_Bounds

    End Sub

End Class
