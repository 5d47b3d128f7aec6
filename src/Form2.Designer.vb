<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.Line_Display = New System.Windows.Forms.Label()
        Me.Makeup_Time_Display = New System.Windows.Forms.Label()
        Me.Makeup_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Line_Display
        '
        Me.Line_Display.BackColor = System.Drawing.Color.Transparent
        Me.Line_Display.Font = New System.Drawing.Font("Arial Narrow", 75.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line_Display.Location = New System.Drawing.Point(8, 0)
        Me.Line_Display.Name = "Line_Display"
        Me.Line_Display.Size = New System.Drawing.Size(1000, 119)
        Me.Line_Display.Text = "ARROWS - 1"
        Me.Line_Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Makeup_Time_Display
        '
        Me.Makeup_Time_Display.BackColor = System.Drawing.Color.Transparent
        Me.Makeup_Time_Display.Font = New System.Drawing.Font("Archery Timer", 440.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Makeup_Time_Display.Location = New System.Drawing.Point(-336, 64)
        Me.Makeup_Time_Display.Name = "Makeup_Time_Display"
        Me.Makeup_Time_Display.Size = New System.Drawing.Size(1744, 829)
        Me.Makeup_Time_Display.Text = "0:00"
        Me.Makeup_Time_Display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Makeup_Timer
        '
        Me.Makeup_Timer.Interval = 1000
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.ControlBox = False
        Me.Controls.Add(Me.Line_Display)
        Me.Controls.Add(Me.Makeup_Time_Display)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MAKEUP END"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Line_Display As System.Windows.Forms.Label
    Friend WithEvents Makeup_Time_Display As System.Windows.Forms.Label
    Friend WithEvents Makeup_Timer As System.Windows.Forms.Timer
End Class
