<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Match_Round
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
        Me.End_Label = New System.Windows.Forms.Label()
        Me.Archer_Label = New System.Windows.Forms.Label()
        Me.Match_Time_Display = New System.Windows.Forms.Label()
        Me.Start_Button = New System.Windows.Forms.Button()
        Me.Next_Button = New System.Windows.Forms.Button()
        Me.Exit_Button = New System.Windows.Forms.Button()
        Me.Match_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'End_Label
        '
        Me.End_Label.BackColor = System.Drawing.Color.Transparent
        Me.End_Label.Font = New System.Drawing.Font("Arial Narrow", 75.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.End_Label.Location = New System.Drawing.Point(16, 0)
        Me.End_Label.Name = "End_Label"
        Me.End_Label.Size = New System.Drawing.Size(352, 119)
        Me.End_Label.Text = "END 1"
        Me.End_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Archer_Label
        '
        Me.Archer_Label.BackColor = System.Drawing.Color.Transparent
        Me.Archer_Label.Font = New System.Drawing.Font("Arial Narrow", 75.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Archer_Label.Location = New System.Drawing.Point(432, 0)
        Me.Archer_Label.Name = "Archer_Label"
        Me.Archer_Label.Size = New System.Drawing.Size(576, 119)
        Me.Archer_Label.Text = "ARCHER A"
        Me.Archer_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Match_Time_Display
        '
        Me.Match_Time_Display.BackColor = System.Drawing.Color.Transparent
        Me.Match_Time_Display.Font = New System.Drawing.Font("Archery Timer", 440.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Match_Time_Display.Location = New System.Drawing.Point(-336, 64)
        Me.Match_Time_Display.Name = "Match_Time_Display"
        Me.Match_Time_Display.Size = New System.Drawing.Size(1744, 829)
        Me.Match_Time_Display.Text = "0:20"
        Me.Match_Time_Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Start_Button
        '
        Me.Start_Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start_Button.Location = New System.Drawing.Point(16, 728)
        Me.Start_Button.Name = "Start_Button"
        Me.Start_Button.Size = New System.Drawing.Size(122, 24)
        Me.Start_Button.Text = "START (S)"
        Me.Start_Button.UseVisualStyleBackColor = False
        '
        'Next_Button
        '
        Me.Next_Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Next_Button.Location = New System.Drawing.Point(160, 728)
        Me.Next_Button.Name = "Next_Button"
        Me.Next_Button.Size = New System.Drawing.Size(152, 24)
        Me.Next_Button.Text = "NEXT (N)"
        Me.Next_Button.UseVisualStyleBackColor = False
        '
        'Exit_Button
        '
        Me.Exit_Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Exit_Button.Location = New System.Drawing.Point(922, 728)
        Me.Exit_Button.Name = "Exit_Button"
        Me.Exit_Button.Size = New System.Drawing.Size(86, 24)
        Me.Exit_Button.Text = "EXIT (X)"
        Me.Exit_Button.UseVisualStyleBackColor = False
        '
        'Match_Timer
        '
        Me.Match_Timer.Interval = 1000
        '
        'Match_Round
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.ControlBox = False
        Me.Controls.Add(Me.Exit_Button)
        Me.Controls.Add(Me.Next_Button)
        Me.Controls.Add(Me.Start_Button)
        Me.Controls.Add(Me.Archer_Label)
        Me.Controls.Add(Me.End_Label)
        Me.Controls.Add(Me.Match_Time_Display)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Match_Round"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MATCH ROUND"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents End_Label As System.Windows.Forms.Label
    Friend WithEvents Archer_Label As System.Windows.Forms.Label
    Friend WithEvents Match_Time_Display As System.Windows.Forms.Label
    Friend WithEvents Start_Button As System.Windows.Forms.Button
    Friend WithEvents Next_Button As System.Windows.Forms.Button
    Friend WithEvents Exit_Button As System.Windows.Forms.Button
    Friend WithEvents Match_Timer As System.Windows.Forms.Timer
End Class
