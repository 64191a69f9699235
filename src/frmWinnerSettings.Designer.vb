<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWinnerSettings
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
        Me.SaveWinnerSettings = New System.Windows.Forms.Button()
        Me.CancelWinnerSettings = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.WinnerColour1 = New System.Windows.Forms.Button()
        Me.WinnerColour2 = New System.Windows.Forms.Button()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.WinnerFont = New System.Windows.Forms.Button()
        Me.WinnerSample1 = New System.Windows.Forms.Button()
        Me.WinnerSample2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RestoreDefault = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SaveWinnerSettings
        '
        Me.SaveWinnerSettings.Image = Global.ClubRaffle.My.Resources.Resources.tick
        Me.SaveWinnerSettings.Location = New System.Drawing.Point(368, 147)
        Me.SaveWinnerSettings.Name = "SaveWinnerSettings"
        Me.SaveWinnerSettings.Size = New System.Drawing.Size(80, 40)
        Me.SaveWinnerSettings.TabIndex = 10
        Me.SaveWinnerSettings.UseVisualStyleBackColor = True
        '
        'CancelWinnerSettings
        '
        Me.CancelWinnerSettings.Image = Global.ClubRaffle.My.Resources.Resources.cross
        Me.CancelWinnerSettings.Location = New System.Drawing.Point(282, 147)
        Me.CancelWinnerSettings.Name = "CancelWinnerSettings"
        Me.CancelWinnerSettings.Size = New System.Drawing.Size(80, 40)
        Me.CancelWinnerSettings.TabIndex = 9
        Me.CancelWinnerSettings.UseVisualStyleBackColor = True
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.SolidColorOnly = True
        '
        'WinnerColour1
        '
        Me.WinnerColour1.Image = Global.ClubRaffle.My.Resources.Resources.color_swatch
        Me.WinnerColour1.Location = New System.Drawing.Point(114, 12)
        Me.WinnerColour1.Name = "WinnerColour1"
        Me.WinnerColour1.Size = New System.Drawing.Size(33, 31)
        Me.WinnerColour1.TabIndex = 39
        Me.WinnerColour1.UseVisualStyleBackColor = True
        '
        'WinnerColour2
        '
        Me.WinnerColour2.Image = Global.ClubRaffle.My.Resources.Resources.color_swatch
        Me.WinnerColour2.Location = New System.Drawing.Point(114, 49)
        Me.WinnerColour2.Name = "WinnerColour2"
        Me.WinnerColour2.Size = New System.Drawing.Size(33, 31)
        Me.WinnerColour2.TabIndex = 40
        Me.WinnerColour2.UseVisualStyleBackColor = True
        '
        'WinnerFont
        '
        Me.WinnerFont.Image = Global.ClubRaffle.My.Resources.Resources.document
        Me.WinnerFont.Location = New System.Drawing.Point(114, 86)
        Me.WinnerFont.Name = "WinnerFont"
        Me.WinnerFont.Size = New System.Drawing.Size(33, 31)
        Me.WinnerFont.TabIndex = 41
        Me.WinnerFont.UseVisualStyleBackColor = True
        '
        'WinnerSample1
        '
        Me.WinnerSample1.BackColor = System.Drawing.Color.Black
        Me.WinnerSample1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.WinnerSample1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.WinnerSample1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinnerSample1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinnerSample1.ForeColor = System.Drawing.Color.LawnGreen
        Me.WinnerSample1.Location = New System.Drawing.Point(8, 19)
        Me.WinnerSample1.Name = "WinnerSample1"
        Me.WinnerSample1.Size = New System.Drawing.Size(257, 50)
        Me.WinnerSample1.TabIndex = 42
        Me.WinnerSample1.Text = "Sample Winner"
        Me.WinnerSample1.UseVisualStyleBackColor = False
        '
        'WinnerSample2
        '
        Me.WinnerSample2.BackColor = System.Drawing.Color.Black
        Me.WinnerSample2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.WinnerSample2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.WinnerSample2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinnerSample2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinnerSample2.ForeColor = System.Drawing.Color.Gold
        Me.WinnerSample2.Location = New System.Drawing.Point(8, 73)
        Me.WinnerSample2.Name = "WinnerSample2"
        Me.WinnerSample2.Size = New System.Drawing.Size(257, 50)
        Me.WinnerSample2.TabIndex = 43
        Me.WinnerSample2.Text = "Sample Winner"
        Me.WinnerSample2.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.WinnerFont)
        Me.GroupBox1.Controls.Add(Me.WinnerColour2)
        Me.GroupBox1.Controls.Add(Me.WinnerColour1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(157, 129)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Font Settings"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label14.Location = New System.Drawing.Point(40, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 13)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "First Colour:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label8.Location = New System.Drawing.Point(22, 58)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 13)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "Second Colour:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label7.Location = New System.Drawing.Point(50, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "Font Style:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.WinnerSample2)
        Me.GroupBox2.Controls.Add(Me.WinnerSample1)
        Me.GroupBox2.Location = New System.Drawing.Point(175, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(273, 129)
        Me.GroupBox2.TabIndex = 45
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sample"
        '
        'RestoreDefault
        '
        Me.RestoreDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestoreDefault.ForeColor = System.Drawing.SystemColors.Highlight
        Me.RestoreDefault.Image = Global.ClubRaffle.My.Resources.Resources.lifebuoy
        Me.RestoreDefault.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RestoreDefault.Location = New System.Drawing.Point(110, 147)
        Me.RestoreDefault.Name = "RestoreDefault"
        Me.RestoreDefault.Size = New System.Drawing.Size(166, 40)
        Me.RestoreDefault.TabIndex = 46
        Me.RestoreDefault.Text = "Restore Defaults"
        Me.RestoreDefault.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RestoreDefault.UseVisualStyleBackColor = True
        '
        'frmWinnerSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(460, 195)
        Me.ControlBox = False
        Me.Controls.Add(Me.RestoreDefault)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.SaveWinnerSettings)
        Me.Controls.Add(Me.CancelWinnerSettings)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmWinnerSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Winner Settings"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SaveWinnerSettings As System.Windows.Forms.Button
    Friend WithEvents CancelWinnerSettings As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents WinnerColour1 As System.Windows.Forms.Button
    Friend WithEvents WinnerColour2 As System.Windows.Forms.Button
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents WinnerFont As System.Windows.Forms.Button
    Friend WithEvents WinnerSample1 As System.Windows.Forms.Button
    Friend WithEvents WinnerSample2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RestoreDefault As Button
End Class
