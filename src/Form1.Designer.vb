<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Stop_Timer_Button = New System.Windows.Forms.Button()
        Me.Shooting_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Online_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.AorB_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Beep_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Start_Shoot_Countdown = New System.Windows.Forms.Button()
        Me.TTS_Countdown_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.How_Many_Ends = New System.Windows.Forms.Label()
        Me.ComboBox_Ends = New System.Windows.Forms.ComboBox()
        Me.Custom_Settings = New System.Windows.Forms.GroupBox()
        Me.ComboBox_OnlineTime = New System.Windows.Forms.ComboBox()
        Me.Online_Time_Label = New System.Windows.Forms.Label()
        Me.AorBup_ComboBox = New System.Windows.Forms.ComboBox()
        Me.AorBUpLabel = New System.Windows.Forms.Label()
        Me.ComboBox_Warning = New System.Windows.Forms.ComboBox()
        Me.Warning_Label = New System.Windows.Forms.Label()
        Me.ComboBox_Starting_Line = New System.Windows.Forms.ComboBox()
        Me.Start_Line = New System.Windows.Forms.Label()
        Me.ComboBox_Single_Line = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox_Starting_End = New System.Windows.Forms.ComboBox()
        Me.Start_End = New System.Windows.Forms.Label()
        Me.ComboBox_Practice_YN = New System.Windows.Forms.ComboBox()
        Me.Practice_YN = New System.Windows.Forms.Label()
        Me.ComboBox_AB12 = New System.Windows.Forms.ComboBox()
        Me.Lines = New System.Windows.Forms.Label()
        Me.ComboBox_Alternate = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox_Practice = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox_Minutes = New System.Windows.Forms.ComboBox()
        Me.Time_Per_End = New System.Windows.Forms.Label()
        Me.ComboBox_Arrows = New System.Windows.Forms.ComboBox()
        Me.Arrows = New System.Windows.Forms.Label()
        Me.Volume_Test_Button = New System.Windows.Forms.Button()
        Me.ComboBox_Voice = New System.Windows.Forms.ComboBox()
        Me.VoiceYN = New System.Windows.Forms.Label()
        Me.Combobox_Beeps = New System.Windows.Forms.ComboBox()
        Me.BeepYN = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox_Greeting = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Save_Location = New System.Windows.Forms.ComboBox()
        Me.Greeting_6 = New System.Windows.Forms.RadioButton()
        Me.Save_Greeting_Label = New System.Windows.Forms.Label()
        Me.Save_Greetings = New System.Windows.Forms.Button()
        Me.Clear_Greeting_Textbox = New System.Windows.Forms.Button()
        Me.Greeting_5 = New System.Windows.Forms.RadioButton()
        Me.GREETING_4 = New System.Windows.Forms.RadioButton()
        Me.GREETING_3 = New System.Windows.Forms.RadioButton()
        Me.GREETING_2 = New System.Windows.Forms.RadioButton()
        Me.GREETING_1 = New System.Windows.Forms.RadioButton()
        Me.Greeting_Textbox = New System.Windows.Forms.RichTextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ShowGreetingYesNoComboBox = New System.Windows.Forms.ComboBox()
        Me.GreetingsOnOff = New System.Windows.Forms.Label()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.ComboBox_Greeting_Seconds = New System.Windows.Forms.ComboBox()
        Me.Scroll_Greetings_Time = New System.Windows.Forms.Label()
        Me.Calculated_TTS_Label = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Greet_Scroll_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.SETUP = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MatchRoundButton = New System.Windows.Forms.Button()
        Me.Radio_Fita_Indoor = New System.Windows.Forms.RadioButton()
        Me.Radio_Practice = New System.Windows.Forms.RadioButton()
        Me.NFAA_RadioButton = New System.Windows.Forms.RadioButton()
        Me.FITA_INDOOR_MATCH = New System.Windows.Forms.RadioButton()
        Me.GroupBox_Auto = New System.Windows.Forms.GroupBox()
        Me.RESTORE_LAST_SETUP = New System.Windows.Forms.RadioButton()
        Me.BigScreenSwapTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox_TTS2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox_Buzzer = New System.Windows.Forms.GroupBox()
        Me.Custom_Settings.SuspendLayout()
        Me.GroupBox_Greeting.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox_Auto.SuspendLayout()
        Me.GroupBox_TTS2.SuspendLayout()
        Me.GroupBox_Buzzer.SuspendLayout()
        Me.SuspendLayout()
        '
        'Stop_Timer_Button
        '
        Me.Stop_Timer_Button.AutoSize = True
        Me.Stop_Timer_Button.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Stop_Timer_Button.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stop_Timer_Button.Location = New System.Drawing.Point(32, 112)
        Me.Stop_Timer_Button.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Stop_Timer_Button.Name = "Stop_Timer_Button"
        Me.Stop_Timer_Button.Size = New System.Drawing.Size(200, 29)
        Me.Stop_Timer_Button.TabIndex = 3
        Me.Stop_Timer_Button.Text = "EXIT TIMER  PROGRAM"
        Me.Stop_Timer_Button.UseVisualStyleBackColor = True
        '
        'Shooting_Timer
        '
        Me.Shooting_Timer.Interval = 1000
        '
        'Online_Timer
        '
        Me.Online_Timer.Interval = 1000
        '
        'AorB_Timer
        '
        Me.AorB_Timer.Interval = 1000
        '
        'Beep_Timer
        '
        Me.Beep_Timer.Interval = 1000
        '
        'Start_Shoot_Countdown
        '
        Me.Start_Shoot_Countdown.AutoSize = True
        Me.Start_Shoot_Countdown.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Start_Shoot_Countdown.Location = New System.Drawing.Point(18, 130)
        Me.Start_Shoot_Countdown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Start_Shoot_Countdown.Name = "Start_Shoot_Countdown"
        Me.Start_Shoot_Countdown.Size = New System.Drawing.Size(240, 29)
        Me.Start_Shoot_Countdown.TabIndex = 18
        Me.Start_Shoot_Countdown.Text = "START COUNTDOWN TIMER"
        Me.Start_Shoot_Countdown.UseVisualStyleBackColor = True
        '
        'TTS_Countdown_Timer
        '
        Me.TTS_Countdown_Timer.Interval = 1000
        '
        'How_Many_Ends
        '
        Me.How_Many_Ends.AutoSize = True
        Me.How_Many_Ends.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.How_Many_Ends.Location = New System.Drawing.Point(16, 34)
        Me.How_Many_Ends.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.How_Many_Ends.Name = "How_Many_Ends"
        Me.How_Many_Ends.Size = New System.Drawing.Size(203, 19)
        Me.How_Many_Ends.TabIndex = 1
        Me.How_Many_Ends.Text = "NUMBER OF ENDS (1-25)"
        '
        'ComboBox_Ends
        '
        Me.ComboBox_Ends.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Ends.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Ends.FormattingEnabled = True
        Me.ComboBox_Ends.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.ComboBox_Ends.Location = New System.Drawing.Point(240, 32)
        Me.ComboBox_Ends.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_Ends.Name = "ComboBox_Ends"
        Me.ComboBox_Ends.Size = New System.Drawing.Size(64, 28)
        Me.ComboBox_Ends.TabIndex = 0
        '
        'Custom_Settings
        '
        Me.Custom_Settings.Controls.Add(Me.ComboBox_OnlineTime)
        Me.Custom_Settings.Controls.Add(Me.Online_Time_Label)
        Me.Custom_Settings.Controls.Add(Me.AorBup_ComboBox)
        Me.Custom_Settings.Controls.Add(Me.AorBUpLabel)
        Me.Custom_Settings.Controls.Add(Me.ComboBox_Warning)
        Me.Custom_Settings.Controls.Add(Me.Warning_Label)
        Me.Custom_Settings.Controls.Add(Me.ComboBox_Starting_Line)
        Me.Custom_Settings.Controls.Add(Me.Start_Line)
        Me.Custom_Settings.Controls.Add(Me.ComboBox_Single_Line)
        Me.Custom_Settings.Controls.Add(Me.Label4)
        Me.Custom_Settings.Controls.Add(Me.ComboBox_Starting_End)
        Me.Custom_Settings.Controls.Add(Me.Start_End)
        Me.Custom_Settings.Controls.Add(Me.ComboBox_Practice_YN)
        Me.Custom_Settings.Controls.Add(Me.Practice_YN)
        Me.Custom_Settings.Controls.Add(Me.ComboBox_AB12)
        Me.Custom_Settings.Controls.Add(Me.Lines)
        Me.Custom_Settings.Controls.Add(Me.ComboBox_Alternate)
        Me.Custom_Settings.Controls.Add(Me.Label2)
        Me.Custom_Settings.Controls.Add(Me.ComboBox_Practice)
        Me.Custom_Settings.Controls.Add(Me.Label1)
        Me.Custom_Settings.Controls.Add(Me.ComboBox_Minutes)
        Me.Custom_Settings.Controls.Add(Me.Time_Per_End)
        Me.Custom_Settings.Controls.Add(Me.ComboBox_Arrows)
        Me.Custom_Settings.Controls.Add(Me.Arrows)
        Me.Custom_Settings.Controls.Add(Me.How_Many_Ends)
        Me.Custom_Settings.Controls.Add(Me.ComboBox_Ends)
        Me.Custom_Settings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom_Settings.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom_Settings.Location = New System.Drawing.Point(312, 24)
        Me.Custom_Settings.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Custom_Settings.Name = "Custom_Settings"
        Me.Custom_Settings.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Custom_Settings.Size = New System.Drawing.Size(320, 552)
        Me.Custom_Settings.TabIndex = 23
        Me.Custom_Settings.TabStop = False
        Me.Custom_Settings.Text = "MANUAL SETUP"
        Me.ToolTip1.SetToolTip(Me.Custom_Settings, resources.GetString("Custom_Settings.ToolTip"))
        '
        'ComboBox_OnlineTime
        '
        Me.ComboBox_OnlineTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_OnlineTime.FormattingEnabled = True
        Me.ComboBox_OnlineTime.Items.AddRange(New Object() {"10", "15", "20", "30"})
        Me.ComboBox_OnlineTime.Location = New System.Drawing.Point(240, 232)
        Me.ComboBox_OnlineTime.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_OnlineTime.Name = "ComboBox_OnlineTime"
        Me.ComboBox_OnlineTime.Size = New System.Drawing.Size(64, 27)
        Me.ComboBox_OnlineTime.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.ComboBox_OnlineTime, "This is the time in seconds that archers" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "have to come to the shooting line")
        '
        'Online_Time_Label
        '
        Me.Online_Time_Label.AutoSize = True
        Me.Online_Time_Label.Location = New System.Drawing.Point(16, 232)
        Me.Online_Time_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Online_Time_Label.Name = "Online_Time_Label"
        Me.Online_Time_Label.Size = New System.Drawing.Size(155, 19)
        Me.Online_Time_Label.TabIndex = 30
        Me.Online_Time_Label.Text = "ONLINE SECONDS"
        Me.ToolTip1.SetToolTip(Me.Online_Time_Label, "Sets the amount of time the archers are" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "given to come to the shooting line.")
        '
        'AorBup_ComboBox
        '
        Me.AorBup_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AorBup_ComboBox.FormattingEnabled = True
        Me.AorBup_ComboBox.Items.AddRange(New Object() {"A / 1 / T", "B / 2 / B"})
        Me.AorBup_ComboBox.Location = New System.Drawing.Point(216, 432)
        Me.AorBup_ComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.AorBup_ComboBox.Name = "AorBup_ComboBox"
        Me.AorBup_ComboBox.Size = New System.Drawing.Size(88, 27)
        Me.AorBup_ComboBox.TabIndex = 29
        '
        'AorBUpLabel
        '
        Me.AorBUpLabel.AutoSize = True
        Me.AorBUpLabel.Location = New System.Drawing.Point(16, 432)
        Me.AorBUpLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AorBUpLabel.Name = "AorBUpLabel"
        Me.AorBUpLabel.Size = New System.Drawing.Size(196, 19)
        Me.AorBUpLabel.TabIndex = 28
        Me.AorBUpLabel.Text = "LINE ALWAYS UP FIRST"
        Me.ToolTip1.SetToolTip(Me.AorBUpLabel, "When ALTERNATE LINES is"" NO"" then this sets " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "whether A/1 or B/2 lines are always shot first")
        '
        'ComboBox_Warning
        '
        Me.ComboBox_Warning.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Warning.FormattingEnabled = True
        Me.ComboBox_Warning.Items.AddRange(New Object() {"15", "30", "45", "60"})
        Me.ComboBox_Warning.Location = New System.Drawing.Point(240, 272)
        Me.ComboBox_Warning.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_Warning.Name = "ComboBox_Warning"
        Me.ComboBox_Warning.Size = New System.Drawing.Size(64, 27)
        Me.ComboBox_Warning.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.ComboBox_Warning, "This sets whether the YELLOW warning is displayed with 30 or 60 seconds left to sh" & _
        "oot")
        '
        'Warning_Label
        '
        Me.Warning_Label.AutoSize = True
        Me.Warning_Label.Location = New System.Drawing.Point(16, 272)
        Me.Warning_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Warning_Label.Name = "Warning_Label"
        Me.Warning_Label.Size = New System.Drawing.Size(201, 19)
        Me.Warning_Label.TabIndex = 27
        Me.Warning_Label.Text = "YELLOW WARNING SEC."
        Me.ToolTip1.SetToolTip(Me.Warning_Label, "Sets whether the timer color changes from GREEN " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to YELLOW with 30 or 60 seconds le" & _
        "ft to shoot")
        '
        'ComboBox_Starting_Line
        '
        Me.ComboBox_Starting_Line.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Starting_Line.FormattingEnabled = True
        Me.ComboBox_Starting_Line.Items.AddRange(New Object() {"1st", "2nd"})
        Me.ComboBox_Starting_Line.Location = New System.Drawing.Point(240, 112)
        Me.ComboBox_Starting_Line.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_Starting_Line.Name = "ComboBox_Starting_Line"
        Me.ComboBox_Starting_Line.Size = New System.Drawing.Size(64, 27)
        Me.ComboBox_Starting_Line.TabIndex = 21
        '
        'Start_Line
        '
        Me.Start_Line.AutoSize = True
        Me.Start_Line.Location = New System.Drawing.Point(16, 112)
        Me.Start_Line.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Start_Line.Name = "Start_Line"
        Me.Start_Line.Size = New System.Drawing.Size(132, 19)
        Me.Start_Line.TabIndex = 20
        Me.Start_Line.Text = "STARTING LINE"
        Me.ToolTip1.SetToolTip(Me.Start_Line, resources.GetString("Start_Line.ToolTip"))
        '
        'ComboBox_Single_Line
        '
        Me.ComboBox_Single_Line.AutoCompleteCustomSource.AddRange(New String() {"YES", "NO"})
        Me.ComboBox_Single_Line.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Single_Line.FormattingEnabled = True
        Me.ComboBox_Single_Line.Items.AddRange(New Object() {"NO", "YES"})
        Me.ComboBox_Single_Line.Location = New System.Drawing.Point(240, 312)
        Me.ComboBox_Single_Line.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_Single_Line.Name = "ComboBox_Single_Line"
        Me.ComboBox_Single_Line.Size = New System.Drawing.Size(64, 27)
        Me.ComboBox_Single_Line.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 312)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 19)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "SINGLE LINE ?"
        '
        'ComboBox_Starting_End
        '
        Me.ComboBox_Starting_End.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Starting_End.FormattingEnabled = True
        Me.ComboBox_Starting_End.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.ComboBox_Starting_End.Location = New System.Drawing.Point(240, 72)
        Me.ComboBox_Starting_End.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_Starting_End.Name = "ComboBox_Starting_End"
        Me.ComboBox_Starting_End.Size = New System.Drawing.Size(64, 27)
        Me.ComboBox_Starting_End.TabIndex = 17
        '
        'Start_End
        '
        Me.Start_End.AutoSize = True
        Me.Start_End.Location = New System.Drawing.Point(16, 72)
        Me.Start_End.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Start_End.Name = "Start_End"
        Me.Start_End.Size = New System.Drawing.Size(130, 19)
        Me.Start_End.TabIndex = 16
        Me.Start_End.Text = "STARTING END"
        '
        'ComboBox_Practice_YN
        '
        Me.ComboBox_Practice_YN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Practice_YN.FormattingEnabled = True
        Me.ComboBox_Practice_YN.Items.AddRange(New Object() {"YES", "NO"})
        Me.ComboBox_Practice_YN.Location = New System.Drawing.Point(240, 472)
        Me.ComboBox_Practice_YN.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_Practice_YN.Name = "ComboBox_Practice_YN"
        Me.ComboBox_Practice_YN.Size = New System.Drawing.Size(64, 27)
        Me.ComboBox_Practice_YN.TabIndex = 15
        '
        'Practice_YN
        '
        Me.Practice_YN.AutoSize = True
        Me.Practice_YN.Location = New System.Drawing.Point(16, 472)
        Me.Practice_YN.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Practice_YN.Name = "Practice_YN"
        Me.Practice_YN.Size = New System.Drawing.Size(156, 19)
        Me.Practice_YN.TabIndex = 14
        Me.Practice_YN.Text = "PRACTICE ENDS ?"
        '
        'ComboBox_AB12
        '
        Me.ComboBox_AB12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_AB12.FormattingEnabled = True
        Me.ComboBox_AB12.Items.AddRange(New Object() {"A & B", "AB & CD", "1 & 2", "T & B"})
        Me.ComboBox_AB12.Location = New System.Drawing.Point(211, 350)
        Me.ComboBox_AB12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_AB12.Name = "ComboBox_AB12"
        Me.ComboBox_AB12.Size = New System.Drawing.Size(93, 27)
        Me.ComboBox_AB12.TabIndex = 11
        '
        'Lines
        '
        Me.Lines.AutoSize = True
        Me.Lines.Location = New System.Drawing.Point(16, 351)
        Me.Lines.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lines.Name = "Lines"
        Me.Lines.Size = New System.Drawing.Size(168, 19)
        Me.Lines.TabIndex = 10
        Me.Lines.Text = "LINE DESIGNATORS"
        Me.ToolTip1.SetToolTip(Me.Lines, "Should the one or two lines being shot be referenced " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "as line ""A"" and line ""B"" o" & _
        "r as line ""1"" and line ""2""")
        '
        'ComboBox_Alternate
        '
        Me.ComboBox_Alternate.AutoCompleteCustomSource.AddRange(New String() {"YES", "NO"})
        Me.ComboBox_Alternate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Alternate.FormattingEnabled = True
        Me.ComboBox_Alternate.Items.AddRange(New Object() {"YES", "NO"})
        Me.ComboBox_Alternate.Location = New System.Drawing.Point(240, 390)
        Me.ComboBox_Alternate.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_Alternate.Name = "ComboBox_Alternate"
        Me.ComboBox_Alternate.Size = New System.Drawing.Size(64, 27)
        Me.ComboBox_Alternate.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 390)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(173, 19)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "ALTERNATE LINES ?"
        Me.ToolTip1.SetToolTip(Me.Label2, "Are ""A/1"" and ""B/2"" lines going to be" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "alternated from one end to the nex" & _
        "t")
        '
        'ComboBox_Practice
        '
        Me.ComboBox_Practice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Practice.FormattingEnabled = True
        Me.ComboBox_Practice.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "99"})
        Me.ComboBox_Practice.Location = New System.Drawing.Point(240, 512)
        Me.ComboBox_Practice.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_Practice.Name = "ComboBox_Practice"
        Me.ComboBox_Practice.Size = New System.Drawing.Size(64, 27)
        Me.ComboBox_Practice.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 512)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(181, 19)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "# OF PRACTICE ENDS"
        '
        'ComboBox_Minutes
        '
        Me.ComboBox_Minutes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Minutes.FormattingEnabled = True
        Me.ComboBox_Minutes.Items.AddRange(New Object() {"1:00", "1:30", "2:00", "2:30", "3:00", "3:30", "4:00", "5:00", "6:00"})
        Me.ComboBox_Minutes.Location = New System.Drawing.Point(240, 152)
        Me.ComboBox_Minutes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_Minutes.Name = "ComboBox_Minutes"
        Me.ComboBox_Minutes.Size = New System.Drawing.Size(64, 27)
        Me.ComboBox_Minutes.TabIndex = 5
        '
        'Time_Per_End
        '
        Me.Time_Per_End.AutoSize = True
        Me.Time_Per_End.Location = New System.Drawing.Point(16, 152)
        Me.Time_Per_End.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Time_Per_End.Name = "Time_Per_End"
        Me.Time_Per_End.Size = New System.Drawing.Size(159, 19)
        Me.Time_Per_End.TabIndex = 4
        Me.Time_Per_End.Text = "MINUTES PER END"
        '
        'ComboBox_Arrows
        '
        Me.ComboBox_Arrows.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Arrows.FormattingEnabled = True
        Me.ComboBox_Arrows.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBox_Arrows.Location = New System.Drawing.Point(240, 192)
        Me.ComboBox_Arrows.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_Arrows.Name = "ComboBox_Arrows"
        Me.ComboBox_Arrows.Size = New System.Drawing.Size(64, 27)
        Me.ComboBox_Arrows.TabIndex = 3
        '
        'Arrows
        '
        Me.Arrows.AutoSize = True
        Me.Arrows.Location = New System.Drawing.Point(16, 192)
        Me.Arrows.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Arrows.Name = "Arrows"
        Me.Arrows.Size = New System.Drawing.Size(159, 19)
        Me.Arrows.TabIndex = 2
        Me.Arrows.Text = "ARROWS PER END"
        '
        'Volume_Test_Button
        '
        Me.Volume_Test_Button.AutoSize = True
        Me.Volume_Test_Button.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Volume_Test_Button.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Volume_Test_Button.Location = New System.Drawing.Point(18, 101)
        Me.Volume_Test_Button.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Volume_Test_Button.Name = "Volume_Test_Button"
        Me.Volume_Test_Button.Size = New System.Drawing.Size(202, 29)
        Me.Volume_Test_Button.TabIndex = 34
        Me.Volume_Test_Button.Text = "TEST VOLUME LEVELS"
        Me.Volume_Test_Button.UseVisualStyleBackColor = True
        '
        'ComboBox_Voice
        '
        Me.ComboBox_Voice.DropDownHeight = 120
        Me.ComboBox_Voice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Voice.FormattingEnabled = True
        Me.ComboBox_Voice.IntegralHeight = False
        Me.ComboBox_Voice.Items.AddRange(New Object() {"OFF", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBox_Voice.Location = New System.Drawing.Point(253, 66)
        Me.ComboBox_Voice.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_Voice.Name = "ComboBox_Voice"
        Me.ComboBox_Voice.Size = New System.Drawing.Size(61, 27)
        Me.ComboBox_Voice.TabIndex = 33
        '
        'VoiceYN
        '
        Me.VoiceYN.AutoSize = True
        Me.VoiceYN.Location = New System.Drawing.Point(14, 66)
        Me.VoiceYN.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.VoiceYN.Name = "VoiceYN"
        Me.VoiceYN.Size = New System.Drawing.Size(222, 19)
        Me.VoiceYN.TabIndex = 32
        Me.VoiceYN.Text = "ANNOUNCEMENT VOLUME"
        Me.ToolTip1.SetToolTip(Me.VoiceYN, resources.GetString("VoiceYN.ToolTip"))
        '
        'Combobox_Beeps
        '
        Me.Combobox_Beeps.DropDownHeight = 120
        Me.Combobox_Beeps.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combobox_Beeps.FormattingEnabled = True
        Me.Combobox_Beeps.IntegralHeight = False
        Me.Combobox_Beeps.Items.AddRange(New Object() {"OFF", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.Combobox_Beeps.Location = New System.Drawing.Point(253, 28)
        Me.Combobox_Beeps.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Combobox_Beeps.Name = "Combobox_Beeps"
        Me.Combobox_Beeps.Size = New System.Drawing.Size(61, 27)
        Me.Combobox_Beeps.TabIndex = 13
        '
        'BeepYN
        '
        Me.BeepYN.AutoSize = True
        Me.BeepYN.Location = New System.Drawing.Point(14, 29)
        Me.BeepYN.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BeepYN.Name = "BeepYN"
        Me.BeepYN.Size = New System.Drawing.Size(147, 19)
        Me.BeepYN.TabIndex = 12
        Me.BeepYN.Text = "BUZZER VOLUME"
        Me.ToolTip1.SetToolTip(Me.BeepYN, "Adjusts the Timing Buzzer volume relative to the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Voice Announcement volume. Set the volu" & _
        "me to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """OFF"" to disable the Buzzer. This setting does not change" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the main computer" & _
        " volume setting.")
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteCustomSource.AddRange(New String() {"9:00 AM", "9:30 AM", "10:00 AM", "10:30 AM"})
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"7:00 AM", "7:15 AM", "7:30 AM", "7:45 AM", "8:00 AM", "8:15 AM", "8:30 AM", "8:45 AM", "9:00 AM", "9:15 AM", "9:30 AM", "9:45 AM", "10:00 AM", "10:15 AM", "10:30 AM", "10:45 AM", "11:00 AM", "11:15 AM", "11:30 AM", "11:45 AM", "12:00 PM", "12:15 PM", "12:30 PM", "12:45 PM", "1:00 PM", "1:15 PM", "1:30 PM", "1:45 PM", "2:00 PM", "2:15 PM", "2:30 PM", "2:45 PM", "3:00 PM", "3:15 PM", "3:30 PM", "3:45 PM", "4:00 PM", "4:15 PM", "4:30 PM", "4:45 PM", "5:00 PM", "5:15 PM", "5:30 PM", "5:45 PM", "6:00 PM", "6:15 PM", "6:30 PM", "6:45 PM", "7:00 PM", "7:15 PM", "7:30 PM", "7:45 PM", "8:00 PM", "8:15 PM", "8:30 PM", "8:45 PM", "9:00 PM", "9:15 PM", "9:30 PM", "9:45 PM", "10:00PM", "10:15PM", "10:30PM", "10:45 PM", "11:00 PM", "11:15 PM", "11:30 PM", "11:45 PM"})
        Me.ComboBox1.Location = New System.Drawing.Point(137, 49)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox1.MaxDropDownItems = 16
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(102, 28)
        Me.ComboBox1.TabIndex = 11
        '
        'GroupBox_Greeting
        '
        Me.GroupBox_Greeting.Controls.Add(Me.GroupBox3)
        Me.GroupBox_Greeting.Controls.Add(Me.GroupBox2)
        Me.GroupBox_Greeting.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Greeting.Location = New System.Drawing.Point(648, 24)
        Me.GroupBox_Greeting.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_Greeting.Name = "GroupBox_Greeting"
        Me.GroupBox_Greeting.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_Greeting.Size = New System.Drawing.Size(360, 539)
        Me.GroupBox_Greeting.TabIndex = 25
        Me.GroupBox_Greeting.TabStop = False
        Me.GroupBox_Greeting.Text = "GREETING DISPLAY CONTROL"
        Me.ToolTip1.SetToolTip(Me.GroupBox_Greeting, resources.GetString("GroupBox_Greeting.ToolTip"))
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox_Save_Location)
        Me.GroupBox3.Controls.Add(Me.Greeting_6)
        Me.GroupBox3.Controls.Add(Me.Save_Greeting_Label)
        Me.GroupBox3.Controls.Add(Me.Save_Greetings)
        Me.GroupBox3.Controls.Add(Me.Clear_Greeting_Textbox)
        Me.GroupBox3.Controls.Add(Me.Greeting_5)
        Me.GroupBox3.Controls.Add(Me.GREETING_4)
        Me.GroupBox3.Controls.Add(Me.GREETING_3)
        Me.GroupBox3.Controls.Add(Me.GREETING_2)
        Me.GroupBox3.Controls.Add(Me.GREETING_1)
        Me.GroupBox3.Controls.Add(Me.Greeting_Textbox)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 20)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Size = New System.Drawing.Size(328, 332)
        Me.GroupBox3.TabIndex = 44
        Me.GroupBox3.TabStop = False
        '
        'ComboBox_Save_Location
        '
        Me.ComboBox_Save_Location.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Save_Location.FormattingEnabled = True
        Me.ComboBox_Save_Location.Items.AddRange(New Object() {"GREETING 1", "GREETING 2", "GREETING 3", "GREETING 4", "GREETING 5", "GREETING 6"})
        Me.ComboBox_Save_Location.Location = New System.Drawing.Point(192, 265)
        Me.ComboBox_Save_Location.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_Save_Location.Name = "ComboBox_Save_Location"
        Me.ComboBox_Save_Location.Size = New System.Drawing.Size(128, 27)
        Me.ComboBox_Save_Location.TabIndex = 42
        '
        'Greeting_6
        '
        Me.Greeting_6.AutoSize = True
        Me.Greeting_6.Location = New System.Drawing.Point(160, 64)
        Me.Greeting_6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Greeting_6.Name = "Greeting_6"
        Me.Greeting_6.Size = New System.Drawing.Size(124, 23)
        Me.Greeting_6.TabIndex = 40
        Me.Greeting_6.Text = "GREETING 6"
        Me.Greeting_6.UseVisualStyleBackColor = True
        '
        'Save_Greeting_Label
        '
        Me.Save_Greeting_Label.AutoSize = True
        Me.Save_Greeting_Label.Location = New System.Drawing.Point(16, 266)
        Me.Save_Greeting_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Save_Greeting_Label.Name = "Save_Greeting_Label"
        Me.Save_Greeting_Label.Size = New System.Drawing.Size(171, 19)
        Me.Save_Greeting_Label.TabIndex = 41
        Me.Save_Greeting_Label.Text = "SAVE GREETING IN: "
        '
        'Save_Greetings
        '
        Me.Save_Greetings.AutoSize = True
        Me.Save_Greetings.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Save_Greetings.Location = New System.Drawing.Point(64, 297)
        Me.Save_Greetings.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Save_Greetings.Name = "Save_Greetings"
        Me.Save_Greetings.Size = New System.Drawing.Size(106, 29)
        Me.Save_Greetings.TabIndex = 32
        Me.Save_Greetings.Text = "SAVE NOW"
        Me.Save_Greetings.UseVisualStyleBackColor = True
        '
        'Clear_Greeting_Textbox
        '
        Me.Clear_Greeting_Textbox.AutoSize = True
        Me.Clear_Greeting_Textbox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Clear_Greeting_Textbox.Location = New System.Drawing.Point(32, 224)
        Me.Clear_Greeting_Textbox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Clear_Greeting_Textbox.Name = "Clear_Greeting_Textbox"
        Me.Clear_Greeting_Textbox.Size = New System.Drawing.Size(236, 29)
        Me.Clear_Greeting_Textbox.TabIndex = 34
        Me.Clear_Greeting_Textbox.Text = "CLEAR GREETING DISPLAY"
        Me.Clear_Greeting_Textbox.UseVisualStyleBackColor = True
        '
        'Greeting_5
        '
        Me.Greeting_5.AutoSize = True
        Me.Greeting_5.Location = New System.Drawing.Point(160, 37)
        Me.Greeting_5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Greeting_5.Name = "Greeting_5"
        Me.Greeting_5.Size = New System.Drawing.Size(124, 23)
        Me.Greeting_5.TabIndex = 33
        Me.Greeting_5.Text = "GREETING 5"
        Me.Greeting_5.UseVisualStyleBackColor = True
        '
        'GREETING_4
        '
        Me.GREETING_4.AutoSize = True
        Me.GREETING_4.Location = New System.Drawing.Point(160, 12)
        Me.GREETING_4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GREETING_4.Name = "GREETING_4"
        Me.GREETING_4.Size = New System.Drawing.Size(124, 23)
        Me.GREETING_4.TabIndex = 31
        Me.GREETING_4.Text = "GREETING 4"
        Me.GREETING_4.UseVisualStyleBackColor = True
        '
        'GREETING_3
        '
        Me.GREETING_3.AutoSize = True
        Me.GREETING_3.Location = New System.Drawing.Point(16, 64)
        Me.GREETING_3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GREETING_3.Name = "GREETING_3"
        Me.GREETING_3.Size = New System.Drawing.Size(124, 23)
        Me.GREETING_3.TabIndex = 30
        Me.GREETING_3.Text = "GREETING 3"
        Me.GREETING_3.UseVisualStyleBackColor = True
        '
        'GREETING_2
        '
        Me.GREETING_2.AutoSize = True
        Me.GREETING_2.Location = New System.Drawing.Point(16, 37)
        Me.GREETING_2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GREETING_2.Name = "GREETING_2"
        Me.GREETING_2.Size = New System.Drawing.Size(124, 23)
        Me.GREETING_2.TabIndex = 29
        Me.GREETING_2.Text = "GREETING 2"
        Me.GREETING_2.UseVisualStyleBackColor = True
        '
        'GREETING_1
        '
        Me.GREETING_1.AutoSize = True
        Me.GREETING_1.Location = New System.Drawing.Point(16, 12)
        Me.GREETING_1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GREETING_1.Name = "GREETING_1"
        Me.GREETING_1.Size = New System.Drawing.Size(124, 23)
        Me.GREETING_1.TabIndex = 28
        Me.GREETING_1.Text = "GREETING 1"
        Me.GREETING_1.UseVisualStyleBackColor = True
        '
        'Greeting_Textbox
        '
        Me.Greeting_Textbox.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Greeting_Textbox.Location = New System.Drawing.Point(65, 93)
        Me.Greeting_Textbox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Greeting_Textbox.Name = "Greeting_Textbox"
        Me.Greeting_Textbox.Size = New System.Drawing.Size(185, 118)
        Me.Greeting_Textbox.TabIndex = 27
        Me.Greeting_Textbox.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ShowGreetingYesNoComboBox)
        Me.GroupBox2.Controls.Add(Me.GreetingsOnOff)
        Me.GroupBox2.Controls.Add(Me.CheckedListBox1)
        Me.GroupBox2.Controls.Add(Me.ComboBox_Greeting_Seconds)
        Me.GroupBox2.Controls.Add(Me.Scroll_Greetings_Time)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 351)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(328, 172)
        Me.GroupBox2.TabIndex = 43
        Me.GroupBox2.TabStop = False
        '
        'ShowGreetingYesNoComboBox
        '
        Me.ShowGreetingYesNoComboBox.AutoCompleteCustomSource.AddRange(New String() {"YES", "NO"})
        Me.ShowGreetingYesNoComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShowGreetingYesNoComboBox.FormattingEnabled = True
        Me.ShowGreetingYesNoComboBox.Items.AddRange(New Object() {"YES", "NO"})
        Me.ShowGreetingYesNoComboBox.Location = New System.Drawing.Point(189, 134)
        Me.ShowGreetingYesNoComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ShowGreetingYesNoComboBox.Name = "ShowGreetingYesNoComboBox"
        Me.ShowGreetingYesNoComboBox.Size = New System.Drawing.Size(64, 27)
        Me.ShowGreetingYesNoComboBox.TabIndex = 40
        '
        'GreetingsOnOff
        '
        Me.GreetingsOnOff.AutoSize = True
        Me.GreetingsOnOff.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GreetingsOnOff.Location = New System.Drawing.Point(16, 134)
        Me.GreetingsOnOff.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.GreetingsOnOff.Name = "GreetingsOnOff"
        Me.GreetingsOnOff.Size = New System.Drawing.Size(164, 19)
        Me.GreetingsOnOff.TabIndex = 39
        Me.GreetingsOnOff.Text = "SHOW GREETINGS"
        Me.ToolTip1.SetToolTip(Me.GreetingsOnOff, resources.GetString("GreetingsOnOff.ToolTip"))
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CheckedListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CheckedListBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Items.AddRange(New Object() {"GREETING 1", "GREETING 2", "GREETING 3", "GREETING 4", "GREETING 5", "GREETING 6"})
        Me.CheckedListBox1.Location = New System.Drawing.Point(16, 57)
        Me.CheckedListBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckedListBox1.MultiColumn = True
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(240, 63)
        Me.CheckedListBox1.TabIndex = 27
        '
        'ComboBox_Greeting_Seconds
        '
        Me.ComboBox_Greeting_Seconds.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Greeting_Seconds.FormattingEnabled = True
        Me.ComboBox_Greeting_Seconds.Items.AddRange(New Object() {"10", "15", "30"})
        Me.ComboBox_Greeting_Seconds.Location = New System.Drawing.Point(224, 15)
        Me.ComboBox_Greeting_Seconds.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox_Greeting_Seconds.Name = "ComboBox_Greeting_Seconds"
        Me.ComboBox_Greeting_Seconds.Size = New System.Drawing.Size(64, 27)
        Me.ComboBox_Greeting_Seconds.TabIndex = 38
        '
        'Scroll_Greetings_Time
        '
        Me.Scroll_Greetings_Time.AutoSize = True
        Me.Scroll_Greetings_Time.Location = New System.Drawing.Point(16, 19)
        Me.Scroll_Greetings_Time.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Scroll_Greetings_Time.Name = "Scroll_Greetings_Time"
        Me.Scroll_Greetings_Time.Size = New System.Drawing.Size(203, 19)
        Me.Scroll_Greetings_Time.TabIndex = 37
        Me.Scroll_Greetings_Time.Text = "SCROLL TIME SECONDS"
        '
        'Calculated_TTS_Label
        '
        Me.Calculated_TTS_Label.Location = New System.Drawing.Point(4, 89)
        Me.Calculated_TTS_Label.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Calculated_TTS_Label.Name = "Calculated_TTS_Label"
        Me.Calculated_TTS_Label.Size = New System.Drawing.Size(271, 34)
        Me.Calculated_TTS_Label.TabIndex = 19
        Me.Calculated_TTS_Label.Text = "SHOOT WILL BEGIN IN: "
        Me.Calculated_TTS_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 46)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 38)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "START TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OF NEXT LINE"
        '
        'SETUP
        '
        Me.SETUP.AutoSize = True
        Me.SETUP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SETUP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SETUP.Location = New System.Drawing.Point(32, 32)
        Me.SETUP.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SETUP.Name = "SETUP"
        Me.SETUP.Size = New System.Drawing.Size(204, 29)
        Me.SETUP.TabIndex = 7
        Me.SETUP.Text = "OPEN SHOOTINGTIMER"
        Me.SETUP.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MatchRoundButton)
        Me.GroupBox1.Controls.Add(Me.SETUP)
        Me.GroupBox1.Controls.Add(Me.Stop_Timer_Button)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 507)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(280, 168)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TIMER CONTROL"
        '
        'MatchRoundButton
        '
        Me.MatchRoundButton.AutoSize = True
        Me.MatchRoundButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MatchRoundButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MatchRoundButton.Location = New System.Drawing.Point(32, 72)
        Me.MatchRoundButton.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MatchRoundButton.Name = "MatchRoundButton"
        Me.MatchRoundButton.Size = New System.Drawing.Size(191, 29)
        Me.MatchRoundButton.TabIndex = 8
        Me.MatchRoundButton.Text = "OPEN MATCH ROUND"
        Me.MatchRoundButton.UseVisualStyleBackColor = True
        '
        'Radio_Fita_Indoor
        '
        Me.Radio_Fita_Indoor.AutoSize = True
        Me.Radio_Fita_Indoor.Checked = True
        Me.Radio_Fita_Indoor.Location = New System.Drawing.Point(16, 37)
        Me.Radio_Fita_Indoor.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Radio_Fita_Indoor.Name = "Radio_Fita_Indoor"
        Me.Radio_Fita_Indoor.Size = New System.Drawing.Size(130, 23)
        Me.Radio_Fita_Indoor.TabIndex = 0
        Me.Radio_Fita_Indoor.TabStop = True
        Me.Radio_Fita_Indoor.Text = "FITA INDOOR"
        Me.Radio_Fita_Indoor.UseVisualStyleBackColor = True
        '
        'Radio_Practice
        '
        Me.Radio_Practice.AutoSize = True
        Me.Radio_Practice.Location = New System.Drawing.Point(16, 76)
        Me.Radio_Practice.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Radio_Practice.Name = "Radio_Practice"
        Me.Radio_Practice.Size = New System.Drawing.Size(232, 23)
        Me.Radio_Practice.TabIndex = 1
        Me.Radio_Practice.Text = "TIMED INDOOR PRACTICE"
        Me.Radio_Practice.UseVisualStyleBackColor = True
        '
        'NFAA_RadioButton
        '
        Me.NFAA_RadioButton.Location = New System.Drawing.Point(16, 116)
        Me.NFAA_RadioButton.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NFAA_RadioButton.Name = "NFAA_RadioButton"
        Me.NFAA_RadioButton.Size = New System.Drawing.Size(143, 23)
        Me.NFAA_RadioButton.TabIndex = 2
        Me.NFAA_RadioButton.Text = "NFAA INDOOR "
        Me.NFAA_RadioButton.UseVisualStyleBackColor = True
        '
        'FITA_INDOOR_MATCH
        '
        Me.FITA_INDOOR_MATCH.AutoSize = True
        Me.FITA_INDOOR_MATCH.Location = New System.Drawing.Point(16, 156)
        Me.FITA_INDOOR_MATCH.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.FITA_INDOOR_MATCH.Name = "FITA_INDOOR_MATCH"
        Me.FITA_INDOOR_MATCH.Size = New System.Drawing.Size(153, 23)
        Me.FITA_INDOOR_MATCH.TabIndex = 3
        Me.FITA_INDOOR_MATCH.Text = "FUTURE SETUP"
        Me.FITA_INDOOR_MATCH.UseVisualStyleBackColor = True
        '
        'GroupBox_Auto
        '
        Me.GroupBox_Auto.Controls.Add(Me.RESTORE_LAST_SETUP)
        Me.GroupBox_Auto.Controls.Add(Me.FITA_INDOOR_MATCH)
        Me.GroupBox_Auto.Controls.Add(Me.NFAA_RadioButton)
        Me.GroupBox_Auto.Controls.Add(Me.Radio_Practice)
        Me.GroupBox_Auto.Controls.Add(Me.Radio_Fita_Indoor)
        Me.GroupBox_Auto.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Auto.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox_Auto.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_Auto.Name = "GroupBox_Auto"
        Me.GroupBox_Auto.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_Auto.Size = New System.Drawing.Size(280, 275)
        Me.GroupBox_Auto.TabIndex = 24
        Me.GroupBox_Auto.TabStop = False
        Me.GroupBox_Auto.Text = "AUTOMATIC SETUPS"
        Me.ToolTip1.SetToolTip(Me.GroupBox_Auto, resources.GetString("GroupBox_Auto.ToolTip"))
        '
        'RESTORE_LAST_SETUP
        '
        Me.RESTORE_LAST_SETUP.AutoSize = True
        Me.RESTORE_LAST_SETUP.Location = New System.Drawing.Point(18, 196)
        Me.RESTORE_LAST_SETUP.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RESTORE_LAST_SETUP.Name = "RESTORE_LAST_SETUP"
        Me.RESTORE_LAST_SETUP.Size = New System.Drawing.Size(242, 42)
        Me.RESTORE_LAST_SETUP.TabIndex = 4
        Me.RESTORE_LAST_SETUP.Text = "RESTORE SETTINGS FROM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THE LAST SESSION"
        Me.RESTORE_LAST_SETUP.UseVisualStyleBackColor = True
        '
        'BigScreenSwapTimer
        '
        Me.BigScreenSwapTimer.Interval = 5000
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 30000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'GroupBox_TTS2
        '
        Me.GroupBox_TTS2.Controls.Add(Me.Label3)
        Me.GroupBox_TTS2.Controls.Add(Me.ComboBox1)
        Me.GroupBox_TTS2.Controls.Add(Me.Start_Shoot_Countdown)
        Me.GroupBox_TTS2.Controls.Add(Me.Calculated_TTS_Label)
        Me.GroupBox_TTS2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_TTS2.Location = New System.Drawing.Point(16, 317)
        Me.GroupBox_TTS2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_TTS2.Name = "GroupBox_TTS2"
        Me.GroupBox_TTS2.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_TTS2.Size = New System.Drawing.Size(280, 178)
        Me.GroupBox_TTS2.TabIndex = 28
        Me.GroupBox_TTS2.TabStop = False
        Me.GroupBox_TTS2.Text = "STARTING TIME COUNTDOWN TIMER"
        Me.ToolTip1.SetToolTip(Me.GroupBox_TTS2, resources.GetString("GroupBox_TTS2.ToolTip"))
        '
        'GroupBox_Buzzer
        '
        Me.GroupBox_Buzzer.Controls.Add(Me.ComboBox_Voice)
        Me.GroupBox_Buzzer.Controls.Add(Me.Volume_Test_Button)
        Me.GroupBox_Buzzer.Controls.Add(Me.BeepYN)
        Me.GroupBox_Buzzer.Controls.Add(Me.VoiceYN)
        Me.GroupBox_Buzzer.Controls.Add(Me.Combobox_Beeps)
        Me.GroupBox_Buzzer.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Buzzer.Location = New System.Drawing.Point(648, 569)
        Me.GroupBox_Buzzer.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_Buzzer.Name = "GroupBox_Buzzer"
        Me.GroupBox_Buzzer.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_Buzzer.Size = New System.Drawing.Size(357, 149)
        Me.GroupBox_Buzzer.TabIndex = 27
        Me.GroupBox_Buzzer.TabStop = False
        Me.GroupBox_Buzzer.Text = "SOUND CONTROL"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 730)
        Me.Controls.Add(Me.GroupBox_TTS2)
        Me.Controls.Add(Me.GroupBox_Buzzer)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox_Greeting)
        Me.Controls.Add(Me.GroupBox_Auto)
        Me.Controls.Add(Me.Custom_Settings)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MinimumSize = New System.Drawing.Size(500, 300)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TIMER SETUP MENU"
        Me.Custom_Settings.ResumeLayout(False)
        Me.Custom_Settings.PerformLayout()
        Me.GroupBox_Greeting.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox_Auto.ResumeLayout(False)
        Me.GroupBox_Auto.PerformLayout()
        Me.GroupBox_TTS2.ResumeLayout(False)
        Me.GroupBox_TTS2.PerformLayout()
        Me.GroupBox_Buzzer.ResumeLayout(False)
        Me.GroupBox_Buzzer.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Stop_Timer_Button As System.Windows.Forms.Button
    Friend WithEvents Shooting_Timer As System.Windows.Forms.Timer
    Friend WithEvents Online_Timer As System.Windows.Forms.Timer
    Friend WithEvents AorB_Timer As System.Windows.Forms.Timer
    Friend WithEvents Beep_Timer As System.Windows.Forms.Timer
    Friend WithEvents Start_Shoot_Countdown As System.Windows.Forms.Button
    Friend WithEvents TTS_Countdown_Timer As System.Windows.Forms.Timer
    Friend WithEvents How_Many_Ends As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Ends As System.Windows.Forms.ComboBox
    Friend WithEvents Custom_Settings As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_Arrows As System.Windows.Forms.ComboBox
    Friend WithEvents Arrows As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Minutes As System.Windows.Forms.ComboBox
    Friend WithEvents Time_Per_End As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Practice As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Alternate As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_AB12 As System.Windows.Forms.ComboBox
    Friend WithEvents Lines As System.Windows.Forms.Label
    Friend WithEvents Combobox_Beeps As System.Windows.Forms.ComboBox
    Friend WithEvents BeepYN As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Practice_YN As System.Windows.Forms.ComboBox
    Friend WithEvents Practice_YN As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox_Greeting As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Starting_End As System.Windows.Forms.ComboBox
    Friend WithEvents Start_End As System.Windows.Forms.Label
    Friend WithEvents Calculated_TTS_Label As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Single_Line As System.Windows.Forms.ComboBox
    Friend WithEvents Greeting_Textbox As System.Windows.Forms.RichTextBox
    Friend WithEvents GREETING_4 As System.Windows.Forms.RadioButton
    Friend WithEvents GREETING_3 As System.Windows.Forms.RadioButton
    Friend WithEvents GREETING_2 As System.Windows.Forms.RadioButton
    Friend WithEvents GREETING_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Greeting_5 As System.Windows.Forms.RadioButton
    Friend WithEvents Clear_Greeting_Textbox As System.Windows.Forms.Button
    Friend WithEvents Scroll_Greetings_Time As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Greeting_Seconds As System.Windows.Forms.ComboBox
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Save_Greetings As System.Windows.Forms.Button
    Friend WithEvents Greeting_6 As System.Windows.Forms.RadioButton
    Friend WithEvents Save_Greeting_Label As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Save_Location As System.Windows.Forms.ComboBox
    Friend WithEvents Greet_Scroll_Timer As System.Windows.Forms.Timer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents SETUP As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Radio_Fita_Indoor As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_Practice As System.Windows.Forms.RadioButton
    Friend WithEvents NFAA_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FITA_INDOOR_MATCH As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_Auto As System.Windows.Forms.GroupBox
    Friend WithEvents BigScreenSwapTimer As System.Windows.Forms.Timer
    Friend WithEvents ComboBox_Starting_Line As System.Windows.Forms.ComboBox
    Friend WithEvents Start_Line As System.Windows.Forms.Label
    Friend WithEvents ShowGreetingYesNoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GreetingsOnOff As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Warning As System.Windows.Forms.ComboBox
    Friend WithEvents Warning_Label As System.Windows.Forms.Label
    Friend WithEvents AorBup_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AorBUpLabel As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ComboBox_OnlineTime As System.Windows.Forms.ComboBox
    Friend WithEvents Online_Time_Label As System.Windows.Forms.Label
    Friend WithEvents MatchRoundButton As System.Windows.Forms.Button
    Friend WithEvents VoiceYN As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Voice As System.Windows.Forms.ComboBox
    Friend WithEvents Volume_Test_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox_Buzzer As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_TTS2 As System.Windows.Forms.GroupBox
    Friend WithEvents RESTORE_LAST_SETUP As System.Windows.Forms.RadioButton

End Class
