<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Hauptfenster
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'Hauptfenster
        '
        Me.ClientSize = New System.Drawing.Size(720, 560)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "Hauptfenster"
        Me.Text = "Mivovel"
        Me.ResumeLayout(False)

    End Sub

End Class
