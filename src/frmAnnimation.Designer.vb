<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnnimation
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.annimation1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.AnnimationTimer = New System.Windows.Forms.Timer(Me.components)
        Me.FrameTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'annimation1
        '
        Me.annimation1.BackColor = System.Drawing.Color.Transparent
        Me.annimation1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.annimation1.Name = "annimation1"
        Me.annimation1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.annimation1.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabStop = False
        '
        'AnnimationTimer
        '
        Me.AnnimationTimer.Interval = 100
        '
        'FrameTimer
        '
        Me.FrameTimer.Interval = 200
        '
        'frmAnnimation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.annimation1)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Name = "frmAnnimation"
        Me.Text = "frmAnnimation"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents annimation1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents AnnimationTimer As System.Windows.Forms.Timer
    Friend WithEvents FrameTimer As System.Windows.Forms.Timer

End Class
