<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.Shoot_Label = New System.Windows.Forms.Label()
        Me.Countdown_Display = New System.Windows.Forms.Label()
        Me.Greeting_Display = New System.Windows.Forms.Label()
        Me.Countdown_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Shoot_Label
        '
        Me.Shoot_Label.BackColor = System.Drawing.Color.Transparent
        Me.Shoot_Label.Font = New System.Drawing.Font("Arial Narrow", 75.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shoot_Label.Location = New System.Drawing.Point(8, 0)
        Me.Shoot_Label.Name = "Shoot_Label"
        Me.Shoot_Label.Size = New System.Drawing.Size(1000, 119)
        Me.Shoot_Label.Text = "SHOOT WILL BEGIN IN"
        Me.Shoot_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Countdown_Display
        '
        Me.Countdown_Display.BackColor = System.Drawing.Color.Transparent
        Me.Countdown_Display.Font = New System.Drawing.Font("Archery Timer", 150.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Countdown_Display.Location = New System.Drawing.Point(8, 119)
        Me.Countdown_Display.Name = "Countdown_Display"
        Me.Countdown_Display.Size = New System.Drawing.Size(1000, 400)
        Me.Countdown_Display.Text = "0:00:00"
        Me.Countdown_Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Greeting_Display
        '
        Me.Greeting_Display.BackColor = System.Drawing.Color.Transparent
        Me.Greeting_Display.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Greeting_Display.Location = New System.Drawing.Point(8, 519)
        Me.Greeting_Display.Name = "Greeting_Display"
        Me.Greeting_Display.Size = New System.Drawing.Size(1000, 240)
        Me.Greeting_Display.Text = ""
        Me.Greeting_Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Countdown_Timer
        '
        Me.Countdown_Timer.Interval = 1000
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.Greeting_Display)
        Me.Controls.Add(Me.Countdown_Display)
        Me.Controls.Add(Me.Shoot_Label)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "STARTING TIME COUNTDOWN"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Shoot_Label As System.Windows.Forms.Label
    Friend WithEvents Countdown_Display As System.Windows.Forms.Label
    Friend WithEvents Greeting_Display As System.Windows.Forms.Label
    Friend WithEvents Countdown_Timer As System.Windows.Forms.Timer
End Class
