<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSponsorSettings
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
        Me.SponsorImageFolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.SponsorImagePath = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.AdvertisingPanelSave = New System.Windows.Forms.Button()
        Me.AdvertisingPanelCancel = New System.Windows.Forms.Button()
        Me.SponsorFolderGroup = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SponsorImageSeqGroup = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SponsorRndButton = New System.Windows.Forms.RadioButton()
        Me.SponsorSeqButton = New System.Windows.Forms.RadioButton()
        Me.SponsorImageWidthGroup = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Sponsor300pxBtn = New System.Windows.Forms.RadioButton()
        Me.Sponsor200pxBtn = New System.Windows.Forms.RadioButton()
        Me.SponsorScreenPositionGroup = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SponsorScreenPositionRightBtn = New System.Windows.Forms.RadioButton()
        Me.SponsorScreenPositionLeftBtn = New System.Windows.Forms.RadioButton()
        Me.SponsorRotationGroup = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SponsorTimer = New System.Windows.Forms.NumericUpDown()
        Me.SponsorFolderGroup.SuspendLayout()
        Me.SponsorImageSeqGroup.SuspendLayout()
        Me.SponsorImageWidthGroup.SuspendLayout()
        Me.SponsorScreenPositionGroup.SuspendLayout()
        Me.SponsorRotationGroup.SuspendLayout()
        CType(Me.SponsorTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SponsorImageFolderDialog
        '
        Me.SponsorImageFolderDialog.Description = "Select that folder that contains your images."
        '
        'SponsorImagePath
        '
        Me.SponsorImagePath.Location = New System.Drawing.Point(6, 72)
        Me.SponsorImagePath.Name = "SponsorImagePath"
        Me.SponsorImagePath.Size = New System.Drawing.Size(397, 20)
        Me.SponsorImagePath.TabIndex = 16
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.folder_horizontal
        Me.Button1.Location = New System.Drawing.Point(6, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(44, 30)
        Me.Button1.TabIndex = 15
        Me.Button1.UseVisualStyleBackColor = True
        '
        'AdvertisingPanelSave
        '
        Me.AdvertisingPanelSave.Image = My.Resources.Resources.tick
        Me.AdvertisingPanelSave.Location = New System.Drawing.Point(768, 220)
        Me.AdvertisingPanelSave.Name = "AdvertisingPanelSave"
        Me.AdvertisingPanelSave.Size = New System.Drawing.Size(80, 40)
        Me.AdvertisingPanelSave.TabIndex = 14
        Me.AdvertisingPanelSave.UseVisualStyleBackColor = True
        '
        'AdvertisingPanelCancel
        '
        Me.AdvertisingPanelCancel.Image = My.Resources.Resources.cross
        Me.AdvertisingPanelCancel.Location = New System.Drawing.Point(682, 220)
        Me.AdvertisingPanelCancel.Name = "AdvertisingPanelCancel"
        Me.AdvertisingPanelCancel.Size = New System.Drawing.Size(80, 40)
        Me.AdvertisingPanelCancel.TabIndex = 13
        Me.AdvertisingPanelCancel.UseVisualStyleBackColor = True
        '
        'SponsorFolderGroup
        '
        Me.SponsorFolderGroup.Controls.Add(Me.Label7)
        Me.SponsorFolderGroup.Controls.Add(Me.Button1)
        Me.SponsorFolderGroup.Controls.Add(Me.SponsorImagePath)
        Me.SponsorFolderGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SponsorFolderGroup.Location = New System.Drawing.Point(12, 12)
        Me.SponsorFolderGroup.Name = "SponsorFolderGroup"
        Me.SponsorFolderGroup.Size = New System.Drawing.Size(415, 108)
        Me.SponsorFolderGroup.TabIndex = 18
        Me.SponsorFolderGroup.TabStop = False
        Me.SponsorFolderGroup.Text = "Image Folder"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label7.Location = New System.Drawing.Point(56, 21)
        Me.Label7.MaximumSize = New System.Drawing.Size(350, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(350, 39)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Select the folder that contains your sponsor images. Images can be .bmp, .png or " & _
    ".jpg files. For best results please keep your files sizes small. Images larger th" & _
    "an 500KB will be ignored."
        '
        'SponsorImageSeqGroup
        '
        Me.SponsorImageSeqGroup.Controls.Add(Me.Label12)
        Me.SponsorImageSeqGroup.Controls.Add(Me.SponsorRndButton)
        Me.SponsorImageSeqGroup.Controls.Add(Me.SponsorSeqButton)
        Me.SponsorImageSeqGroup.Location = New System.Drawing.Point(12, 140)
        Me.SponsorImageSeqGroup.Name = "SponsorImageSeqGroup"
        Me.SponsorImageSeqGroup.Size = New System.Drawing.Size(415, 65)
        Me.SponsorImageSeqGroup.TabIndex = 19
        Me.SponsorImageSeqGroup.TabStop = False
        Me.SponsorImageSeqGroup.Text = "Image Selection"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label12.Location = New System.Drawing.Point(90, 16)
        Me.Label12.MaximumSize = New System.Drawing.Size(315, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(302, 39)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Choose how you would prefer your images to be selected for display. Sequential wi" & _
    "ll read images in alphanumeric order from your chosen folder. Random will select" & _
    " images at random."
        '
        'SponsorRndButton
        '
        Me.SponsorRndButton.AutoSize = True
        Me.SponsorRndButton.Location = New System.Drawing.Point(6, 42)
        Me.SponsorRndButton.Name = "SponsorRndButton"
        Me.SponsorRndButton.Size = New System.Drawing.Size(65, 17)
        Me.SponsorRndButton.TabIndex = 1
        Me.SponsorRndButton.Text = "Random"
        Me.SponsorRndButton.UseVisualStyleBackColor = True
        '
        'SponsorSeqButton
        '
        Me.SponsorSeqButton.AutoSize = True
        Me.SponsorSeqButton.Checked = True
        Me.SponsorSeqButton.Location = New System.Drawing.Point(6, 19)
        Me.SponsorSeqButton.Name = "SponsorSeqButton"
        Me.SponsorSeqButton.Size = New System.Drawing.Size(75, 17)
        Me.SponsorSeqButton.TabIndex = 0
        Me.SponsorSeqButton.TabStop = True
        Me.SponsorSeqButton.Text = "Sequential"
        Me.SponsorSeqButton.UseVisualStyleBackColor = True
        '
        'SponsorImageWidthGroup
        '
        Me.SponsorImageWidthGroup.Controls.Add(Me.Label1)
        Me.SponsorImageWidthGroup.Controls.Add(Me.Sponsor300pxBtn)
        Me.SponsorImageWidthGroup.Controls.Add(Me.Sponsor200pxBtn)
        Me.SponsorImageWidthGroup.Location = New System.Drawing.Point(433, 12)
        Me.SponsorImageWidthGroup.Name = "SponsorImageWidthGroup"
        Me.SponsorImageWidthGroup.Size = New System.Drawing.Size(415, 66)
        Me.SponsorImageWidthGroup.TabIndex = 20
        Me.SponsorImageWidthGroup.TabStop = False
        Me.SponsorImageWidthGroup.Text = "Image Width"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(87, 21)
        Me.Label1.MaximumSize = New System.Drawing.Size(315, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 26)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Choose how wide you would like your advertising panel to be, 200 or 300 pixels."
        '
        'Sponsor300pxBtn
        '
        Me.Sponsor300pxBtn.AutoSize = True
        Me.Sponsor300pxBtn.Location = New System.Drawing.Point(6, 42)
        Me.Sponsor300pxBtn.Name = "Sponsor300pxBtn"
        Me.Sponsor300pxBtn.Size = New System.Drawing.Size(54, 17)
        Me.Sponsor300pxBtn.TabIndex = 1
        Me.Sponsor300pxBtn.Text = "300px"
        Me.Sponsor300pxBtn.UseVisualStyleBackColor = True
        '
        'Sponsor200pxBtn
        '
        Me.Sponsor200pxBtn.AutoSize = True
        Me.Sponsor200pxBtn.Checked = True
        Me.Sponsor200pxBtn.Location = New System.Drawing.Point(6, 19)
        Me.Sponsor200pxBtn.Name = "Sponsor200pxBtn"
        Me.Sponsor200pxBtn.Size = New System.Drawing.Size(54, 17)
        Me.Sponsor200pxBtn.TabIndex = 0
        Me.Sponsor200pxBtn.TabStop = True
        Me.Sponsor200pxBtn.Text = "200px"
        Me.Sponsor200pxBtn.UseVisualStyleBackColor = True
        '
        'SponsorScreenPositionGroup
        '
        Me.SponsorScreenPositionGroup.Controls.Add(Me.Label2)
        Me.SponsorScreenPositionGroup.Controls.Add(Me.SponsorScreenPositionRightBtn)
        Me.SponsorScreenPositionGroup.Controls.Add(Me.SponsorScreenPositionLeftBtn)
        Me.SponsorScreenPositionGroup.Location = New System.Drawing.Point(433, 84)
        Me.SponsorScreenPositionGroup.Name = "SponsorScreenPositionGroup"
        Me.SponsorScreenPositionGroup.Size = New System.Drawing.Size(415, 66)
        Me.SponsorScreenPositionGroup.TabIndex = 21
        Me.SponsorScreenPositionGroup.TabStop = False
        Me.SponsorScreenPositionGroup.Text = "Screen Position"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Location = New System.Drawing.Point(87, 21)
        Me.Label2.MaximumSize = New System.Drawing.Size(315, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(288, 26)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Choose where you would like to have the advertising panel displayed. On the left " & _
    "or right side of the screen."
        '
        'SponsorScreenPositionRightBtn
        '
        Me.SponsorScreenPositionRightBtn.AutoSize = True
        Me.SponsorScreenPositionRightBtn.Location = New System.Drawing.Point(6, 42)
        Me.SponsorScreenPositionRightBtn.Name = "SponsorScreenPositionRightBtn"
        Me.SponsorScreenPositionRightBtn.Size = New System.Drawing.Size(50, 17)
        Me.SponsorScreenPositionRightBtn.TabIndex = 1
        Me.SponsorScreenPositionRightBtn.Text = "Right"
        Me.SponsorScreenPositionRightBtn.UseVisualStyleBackColor = True
        '
        'SponsorScreenPositionLeftBtn
        '
        Me.SponsorScreenPositionLeftBtn.AutoSize = True
        Me.SponsorScreenPositionLeftBtn.Checked = True
        Me.SponsorScreenPositionLeftBtn.Location = New System.Drawing.Point(6, 19)
        Me.SponsorScreenPositionLeftBtn.Name = "SponsorScreenPositionLeftBtn"
        Me.SponsorScreenPositionLeftBtn.Size = New System.Drawing.Size(43, 17)
        Me.SponsorScreenPositionLeftBtn.TabIndex = 0
        Me.SponsorScreenPositionLeftBtn.TabStop = True
        Me.SponsorScreenPositionLeftBtn.Text = "Left"
        Me.SponsorScreenPositionLeftBtn.UseVisualStyleBackColor = True
        '
        'SponsorRotationGroup
        '
        Me.SponsorRotationGroup.Controls.Add(Me.Label14)
        Me.SponsorRotationGroup.Controls.Add(Me.SponsorTimer)
        Me.SponsorRotationGroup.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SponsorRotationGroup.Location = New System.Drawing.Point(433, 156)
        Me.SponsorRotationGroup.Name = "SponsorRotationGroup"
        Me.SponsorRotationGroup.Size = New System.Drawing.Size(415, 49)
        Me.SponsorRotationGroup.TabIndex = 22
        Me.SponsorRotationGroup.TabStop = False
        Me.SponsorRotationGroup.Text = "Rotation Timer"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label14.Location = New System.Drawing.Point(87, 21)
        Me.Label14.MaximumSize = New System.Drawing.Size(315, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(275, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Choose how long (in seconds) before images are rotated."
        '
        'SponsorTimer
        '
        Me.SponsorTimer.Location = New System.Drawing.Point(6, 19)
        Me.SponsorTimer.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.SponsorTimer.Name = "SponsorTimer"
        Me.SponsorTimer.Size = New System.Drawing.Size(75, 20)
        Me.SponsorTimer.TabIndex = 0
        Me.SponsorTimer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SponsorTimer.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'frmSponsorSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(860, 273)
        Me.ControlBox = False
        Me.Controls.Add(Me.SponsorRotationGroup)
        Me.Controls.Add(Me.SponsorScreenPositionGroup)
        Me.Controls.Add(Me.SponsorImageWidthGroup)
        Me.Controls.Add(Me.SponsorImageSeqGroup)
        Me.Controls.Add(Me.SponsorFolderGroup)
        Me.Controls.Add(Me.AdvertisingPanelSave)
        Me.Controls.Add(Me.AdvertisingPanelCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmSponsorSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configure your Avertising Panel"
        Me.SponsorFolderGroup.ResumeLayout(False)
        Me.SponsorFolderGroup.PerformLayout()
        Me.SponsorImageSeqGroup.ResumeLayout(False)
        Me.SponsorImageSeqGroup.PerformLayout()
        Me.SponsorImageWidthGroup.ResumeLayout(False)
        Me.SponsorImageWidthGroup.PerformLayout()
        Me.SponsorScreenPositionGroup.ResumeLayout(False)
        Me.SponsorScreenPositionGroup.PerformLayout()
        Me.SponsorRotationGroup.ResumeLayout(False)
        Me.SponsorRotationGroup.PerformLayout()
        CType(Me.SponsorTimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AdvertisingPanelSave As System.Windows.Forms.Button
    Friend WithEvents AdvertisingPanelCancel As System.Windows.Forms.Button
    Friend WithEvents SponsorImageFolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SponsorImagePath As System.Windows.Forms.TextBox
    Friend WithEvents SponsorFolderGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SponsorImageSeqGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents SponsorRndButton As System.Windows.Forms.RadioButton
    Friend WithEvents SponsorSeqButton As System.Windows.Forms.RadioButton
    Friend WithEvents SponsorImageWidthGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Sponsor300pxBtn As System.Windows.Forms.RadioButton
    Friend WithEvents Sponsor200pxBtn As System.Windows.Forms.RadioButton
    Friend WithEvents SponsorScreenPositionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SponsorScreenPositionRightBtn As System.Windows.Forms.RadioButton
    Friend WithEvents SponsorScreenPositionLeftBtn As System.Windows.Forms.RadioButton
    Friend WithEvents SponsorRotationGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents SponsorTimer As System.Windows.Forms.NumericUpDown
End Class
