<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.AnalogMeter1 = New JalnoTia.AnalogMeter
        Me.SuspendLayout()
        '
        'AnalogMeter1
        '
        Me.AnalogMeter1.BackColor = System.Drawing.Color.Beige
        Me.AnalogMeter1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AnalogMeter1.FramePadding = New System.Windows.Forms.Padding(10)
        Me.AnalogMeter1.LinearScale = False
        Me.AnalogMeter1.MaxValue = 100.0!
        Me.AnalogMeter1.MinValue = 0.01!
        Me.AnalogMeter1.Name = "AnalogMeter1"
        Me.AnalogMeter1.PointerColor = System.Drawing.Color.Red
        Me.AnalogMeter1.ScaleFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.AnalogMeter1.ScaleText = "uS/h"
        '
        'Form2
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(300, 170)
        Me.Controls.Add(Me.AnalogMeter1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "Form2"
        Me.Text = "JalnoTia - Analog gauge"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AnalogMeter1 As JalnoTia.AnalogMeter
End Class
