<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScreenSaverSettings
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
        Me.BackgroundColourGroup = New System.Windows.Forms.GroupBox()
        Me.ScreenSaverBackColour = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ScreenSaverFileGroup = New System.Windows.Forms.GroupBox()
        Me.ImageFilePath = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.SampleColour = New System.Windows.Forms.PictureBox()
        Me.ScreenSaverSettingsSave = New System.Windows.Forms.Button()
        Me.ScreenSaverSettingsCancel = New System.Windows.Forms.Button()
        Me.BackgroundColourGroup.SuspendLayout()
        Me.ScreenSaverFileGroup.SuspendLayout()
        CType(Me.SampleColour, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BackgroundColourGroup
        '
        Me.BackgroundColourGroup.Controls.Add(Me.SampleColour)
        Me.BackgroundColourGroup.Controls.Add(Me.ScreenSaverBackColour)
        Me.BackgroundColourGroup.Controls.Add(Me.Label14)
        Me.BackgroundColourGroup.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BackgroundColourGroup.Location = New System.Drawing.Point(8, 113)
        Me.BackgroundColourGroup.Name = "BackgroundColourGroup"
        Me.BackgroundColourGroup.Size = New System.Drawing.Size(457, 50)
        Me.BackgroundColourGroup.TabIndex = 29
        Me.BackgroundColourGroup.TabStop = False
        Me.BackgroundColourGroup.Text = "Background Colour"
        '
        'ScreenSaverBackColour
        '
        Me.ScreenSaverBackColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenSaverBackColour.Image = My.Resources.Resources.color_swatch
        Me.ScreenSaverBackColour.Location = New System.Drawing.Point(243, 12)
        Me.ScreenSaverBackColour.Name = "ScreenSaverBackColour"
        Me.ScreenSaverBackColour.Size = New System.Drawing.Size(33, 31)
        Me.ScreenSaverBackColour.TabIndex = 41
        Me.ScreenSaverBackColour.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label14.Location = New System.Drawing.Point(6, 21)
        Me.Label14.MaximumSize = New System.Drawing.Size(315, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(233, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Select the Screen Saver background colour."
        '
        'ScreenSaverFileGroup
        '
        Me.ScreenSaverFileGroup.Controls.Add(Me.ImageFilePath)
        Me.ScreenSaverFileGroup.Controls.Add(Me.Label7)
        Me.ScreenSaverFileGroup.Controls.Add(Me.Button2)
        Me.ScreenSaverFileGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScreenSaverFileGroup.Location = New System.Drawing.Point(8, 10)
        Me.ScreenSaverFileGroup.Name = "ScreenSaverFileGroup"
        Me.ScreenSaverFileGroup.Size = New System.Drawing.Size(457, 97)
        Me.ScreenSaverFileGroup.TabIndex = 25
        Me.ScreenSaverFileGroup.TabStop = False
        Me.ScreenSaverFileGroup.Text = "Screen Saver Image"
        '
        'ImageFilePath
        '
        Me.ImageFilePath.Location = New System.Drawing.Point(6, 67)
        Me.ImageFilePath.Name = "ImageFilePath"
        Me.ImageFilePath.Size = New System.Drawing.Size(440, 20)
        Me.ImageFilePath.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label7.Location = New System.Drawing.Point(56, 20)
        Me.Label7.MaximumSize = New System.Drawing.Size(380, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(240, 26)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Select the image file for the Club Raffle Screen Saver."
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.image
        Me.Button2.Location = New System.Drawing.Point(6, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(44, 42)
        Me.Button2.TabIndex = 18
        Me.Button2.UseVisualStyleBackColor = True
        '
        'SampleColour
        '
        Me.SampleColour.Location = New System.Drawing.Point(288, 13)
        Me.SampleColour.Name = "SampleColour"
        Me.SampleColour.Size = New System.Drawing.Size(154, 30)
        Me.SampleColour.TabIndex = 30
        Me.SampleColour.TabStop = False
        '
        'ScreenSaverSettingsSave
        '
        Me.ScreenSaverSettingsSave.Image = My.Resources.Resources.tick
        Me.ScreenSaverSettingsSave.Location = New System.Drawing.Point(385, 169)
        Me.ScreenSaverSettingsSave.Name = "ScreenSaverSettingsSave"
        Me.ScreenSaverSettingsSave.Size = New System.Drawing.Size(80, 40)
        Me.ScreenSaverSettingsSave.TabIndex = 24
        Me.ScreenSaverSettingsSave.UseVisualStyleBackColor = True
        '
        'ScreenSaverSettingsCancel
        '
        Me.ScreenSaverSettingsCancel.Image = My.Resources.Resources.cross
        Me.ScreenSaverSettingsCancel.Location = New System.Drawing.Point(299, 169)
        Me.ScreenSaverSettingsCancel.Name = "ScreenSaverSettingsCancel"
        Me.ScreenSaverSettingsCancel.Size = New System.Drawing.Size(80, 40)
        Me.ScreenSaverSettingsCancel.TabIndex = 23
        Me.ScreenSaverSettingsCancel.UseVisualStyleBackColor = True
        '
        'frmScreenSaverSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(474, 218)
        Me.ControlBox = False
        Me.Controls.Add(Me.BackgroundColourGroup)
        Me.Controls.Add(Me.ScreenSaverFileGroup)
        Me.Controls.Add(Me.ScreenSaverSettingsSave)
        Me.Controls.Add(Me.ScreenSaverSettingsCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmScreenSaverSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configure your Screen Saver Settings"
        Me.BackgroundColourGroup.ResumeLayout(False)
        Me.BackgroundColourGroup.PerformLayout()
        Me.ScreenSaverFileGroup.ResumeLayout(False)
        Me.ScreenSaverFileGroup.PerformLayout()
        CType(Me.SampleColour, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BackgroundColourGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ScreenSaverFileGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ScreenSaverSettingsSave As System.Windows.Forms.Button
    Friend WithEvents ScreenSaverSettingsCancel As System.Windows.Forms.Button
    Friend WithEvents ImageFilePath As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ScreenSaverBackColour As System.Windows.Forms.Button
    Friend WithEvents SampleColour As System.Windows.Forms.PictureBox
End Class
