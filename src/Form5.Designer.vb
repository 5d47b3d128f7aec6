<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Me.Break_Label = New System.Windows.Forms.Label()
        Me.Break_Time_Display = New System.Windows.Forms.Label()
        Me.Return_Button = New System.Windows.Forms.Button()
        Me.Break_Count_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Break_Label
        '
        Me.Break_Label.BackColor = System.Drawing.Color.Transparent
        Me.Break_Label.Font = New System.Drawing.Font("Arial Narrow", 75.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Break_Label.Location = New System.Drawing.Point(8, 0)
        Me.Break_Label.Name = "Break_Label"
        Me.Break_Label.Size = New System.Drawing.Size(1000, 119)
        Me.Break_Label.Text = "BREAK"
        Me.Break_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Break_Time_Display
        '
        Me.Break_Time_Display.BackColor = System.Drawing.Color.Transparent
        Me.Break_Time_Display.Font = New System.Drawing.Font("Archery Timer", 440.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Break_Time_Display.Location = New System.Drawing.Point(-336, 64)
        Me.Break_Time_Display.Name = "Break_Time_Display"
        Me.Break_Time_Display.Size = New System.Drawing.Size(1744, 829)
        Me.Break_Time_Display.Text = "0:00"
        Me.Break_Time_Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Return_Button
        '
        Me.Return_Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Return_Button.Location = New System.Drawing.Point(16, 728)
        Me.Return_Button.Name = "Return_Button"
        Me.Return_Button.Size = New System.Drawing.Size(122, 24)
        Me.Return_Button.Text = "RETURN (R)"
        Me.Return_Button.UseVisualStyleBackColor = False
        '
        'Break_Count_Timer
        '
        Me.Break_Count_Timer.Interval = 1000
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.ControlBox = False
        Me.Controls.Add(Me.Return_Button)
        Me.Controls.Add(Me.Break_Label)
        Me.Controls.Add(Me.Break_Time_Display)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BREAK"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Break_Label As System.Windows.Forms.Label
    Friend WithEvents Break_Time_Display As System.Windows.Forms.Label
    Friend WithEvents Return_Button As System.Windows.Forms.Button
    Friend WithEvents Break_Count_Timer As System.Windows.Forms.Timer
End Class
