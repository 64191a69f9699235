<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmThemeSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmThemeSettings))
        Me.DIYThemeFileGroup = New System.Windows.Forms.GroupBox()
        Me.ThemeDIYFilePath = New System.Windows.Forms.TextBox()
        Me.ThemeDIYFolderSelectBtn = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ThemeSettingsSave = New System.Windows.Forms.Button()
        Me.ThemeSettingsCancel = New System.Windows.Forms.Button()
        Me.BasicThemeRates = New System.Windows.Forms.GroupBox()
        Me.ThemeDIYRate = New System.Windows.Forms.NumericUpDown()
        Me.ThemeBOWRate = New System.Windows.Forms.NumericUpDown()
        Me.ThemeSCIRate = New System.Windows.Forms.NumericUpDown()
        Me.ThemeJAZRate = New System.Windows.Forms.NumericUpDown()
        Me.ThemeGOLRate = New System.Windows.Forms.NumericUpDown()
        Me.ThemeCHRRate = New System.Windows.Forms.NumericUpDown()
        Me.ThemeBASRate = New System.Windows.Forms.NumericUpDown()
        Me.ThemeAUSRate = New System.Windows.Forms.NumericUpDown()
        Me.ThemeRAIRate = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ThemeHALRate = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ThemeGOLBackPath = New System.Windows.Forms.TextBox()
        Me.ThemeBOWBackPath = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ThemeGOLFileSelectBtn = New System.Windows.Forms.Button()
        Me.ThemeBOWFileSelectBtn = New System.Windows.Forms.Button()
        Me.ThemeBASFileSelectBtn = New System.Windows.Forms.Button()
        Me.ThemeBASBackPath = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ThemeAUSBackPath = New System.Windows.Forms.TextBox()
        Me.ThemeAUSFileSelectBtn = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DIYThemeFileGroup.SuspendLayout()
        Me.BasicThemeRates.SuspendLayout()
        CType(Me.ThemeDIYRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThemeBOWRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThemeSCIRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThemeJAZRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThemeGOLRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThemeCHRRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThemeBASRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThemeAUSRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThemeRAIRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThemeHALRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DIYThemeFileGroup
        '
        Me.DIYThemeFileGroup.Controls.Add(Me.ThemeDIYFilePath)
        Me.DIYThemeFileGroup.Controls.Add(Me.ThemeDIYFolderSelectBtn)
        Me.DIYThemeFileGroup.Controls.Add(Me.Label2)
        Me.DIYThemeFileGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DIYThemeFileGroup.Location = New System.Drawing.Point(12, 12)
        Me.DIYThemeFileGroup.Name = "DIYThemeFileGroup"
        Me.DIYThemeFileGroup.Size = New System.Drawing.Size(583, 149)
        Me.DIYThemeFileGroup.TabIndex = 36
        Me.DIYThemeFileGroup.TabStop = False
        Me.DIYThemeFileGroup.Text = "DIY Theme"
        '
        'ThemeDIYFilePath
        '
        Me.ThemeDIYFilePath.Location = New System.Drawing.Point(6, 114)
        Me.ThemeDIYFilePath.Name = "ThemeDIYFilePath"
        Me.ThemeDIYFilePath.Size = New System.Drawing.Size(527, 20)
        Me.ThemeDIYFilePath.TabIndex = 19
        '
        'ThemeDIYFolderSelectBtn
        '
        Me.ThemeDIYFolderSelectBtn.Image = My.Resources.Resources.folder_horizontal
        Me.ThemeDIYFolderSelectBtn.Location = New System.Drawing.Point(539, 107)
        Me.ThemeDIYFolderSelectBtn.Name = "ThemeDIYFolderSelectBtn"
        Me.ThemeDIYFolderSelectBtn.Size = New System.Drawing.Size(33, 32)
        Me.ThemeDIYFolderSelectBtn.TabIndex = 33
        Me.ThemeDIYFolderSelectBtn.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Location = New System.Drawing.Point(6, 16)
        Me.Label2.MaximumSize = New System.Drawing.Size(560, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(559, 91)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'ThemeSettingsSave
        '
        Me.ThemeSettingsSave.Image = My.Resources.Resources.tick
        Me.ThemeSettingsSave.Location = New System.Drawing.Point(515, 495)
        Me.ThemeSettingsSave.Name = "ThemeSettingsSave"
        Me.ThemeSettingsSave.Size = New System.Drawing.Size(80, 40)
        Me.ThemeSettingsSave.TabIndex = 38
        Me.ThemeSettingsSave.UseVisualStyleBackColor = True
        '
        'ThemeSettingsCancel
        '
        Me.ThemeSettingsCancel.Image = My.Resources.Resources.cross
        Me.ThemeSettingsCancel.Location = New System.Drawing.Point(515, 449)
        Me.ThemeSettingsCancel.Name = "ThemeSettingsCancel"
        Me.ThemeSettingsCancel.Size = New System.Drawing.Size(80, 40)
        Me.ThemeSettingsCancel.TabIndex = 37
        Me.ThemeSettingsCancel.UseVisualStyleBackColor = True
        '
        'BasicThemeRates
        '
        Me.BasicThemeRates.Controls.Add(Me.ThemeDIYRate)
        Me.BasicThemeRates.Controls.Add(Me.ThemeBOWRate)
        Me.BasicThemeRates.Controls.Add(Me.ThemeSCIRate)
        Me.BasicThemeRates.Controls.Add(Me.ThemeJAZRate)
        Me.BasicThemeRates.Controls.Add(Me.ThemeGOLRate)
        Me.BasicThemeRates.Controls.Add(Me.ThemeCHRRate)
        Me.BasicThemeRates.Controls.Add(Me.ThemeBASRate)
        Me.BasicThemeRates.Controls.Add(Me.ThemeAUSRate)
        Me.BasicThemeRates.Controls.Add(Me.ThemeRAIRate)
        Me.BasicThemeRates.Controls.Add(Me.Label11)
        Me.BasicThemeRates.Controls.Add(Me.Label10)
        Me.BasicThemeRates.Controls.Add(Me.Label9)
        Me.BasicThemeRates.Controls.Add(Me.Label8)
        Me.BasicThemeRates.Controls.Add(Me.Label7)
        Me.BasicThemeRates.Controls.Add(Me.Label6)
        Me.BasicThemeRates.Controls.Add(Me.Label5)
        Me.BasicThemeRates.Controls.Add(Me.Label4)
        Me.BasicThemeRates.Controls.Add(Me.Label3)
        Me.BasicThemeRates.Controls.Add(Me.Label1)
        Me.BasicThemeRates.Controls.Add(Me.Label17)
        Me.BasicThemeRates.Controls.Add(Me.ThemeHALRate)
        Me.BasicThemeRates.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BasicThemeRates.Location = New System.Drawing.Point(12, 380)
        Me.BasicThemeRates.Name = "BasicThemeRates"
        Me.BasicThemeRates.Size = New System.Drawing.Size(496, 155)
        Me.BasicThemeRates.TabIndex = 42
        Me.BasicThemeRates.TabStop = False
        Me.BasicThemeRates.Text = "Annimation Frame Rates"
        '
        'ThemeDIYRate
        '
        Me.ThemeDIYRate.Location = New System.Drawing.Point(422, 123)
        Me.ThemeDIYRate.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.ThemeDIYRate.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ThemeDIYRate.Name = "ThemeDIYRate"
        Me.ThemeDIYRate.Size = New System.Drawing.Size(59, 20)
        Me.ThemeDIYRate.TabIndex = 20
        Me.ThemeDIYRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ThemeDIYRate.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'ThemeBOWRate
        '
        Me.ThemeBOWRate.Location = New System.Drawing.Point(263, 123)
        Me.ThemeBOWRate.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.ThemeBOWRate.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ThemeBOWRate.Name = "ThemeBOWRate"
        Me.ThemeBOWRate.Size = New System.Drawing.Size(59, 20)
        Me.ThemeBOWRate.TabIndex = 19
        Me.ThemeBOWRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ThemeBOWRate.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'ThemeSCIRate
        '
        Me.ThemeSCIRate.Location = New System.Drawing.Point(422, 97)
        Me.ThemeSCIRate.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.ThemeSCIRate.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ThemeSCIRate.Name = "ThemeSCIRate"
        Me.ThemeSCIRate.Size = New System.Drawing.Size(59, 20)
        Me.ThemeSCIRate.TabIndex = 18
        Me.ThemeSCIRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ThemeSCIRate.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'ThemeJAZRate
        '
        Me.ThemeJAZRate.Location = New System.Drawing.Point(422, 71)
        Me.ThemeJAZRate.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.ThemeJAZRate.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ThemeJAZRate.Name = "ThemeJAZRate"
        Me.ThemeJAZRate.Size = New System.Drawing.Size(59, 20)
        Me.ThemeJAZRate.TabIndex = 17
        Me.ThemeJAZRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ThemeJAZRate.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'ThemeGOLRate
        '
        Me.ThemeGOLRate.Location = New System.Drawing.Point(422, 45)
        Me.ThemeGOLRate.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.ThemeGOLRate.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ThemeGOLRate.Name = "ThemeGOLRate"
        Me.ThemeGOLRate.Size = New System.Drawing.Size(59, 20)
        Me.ThemeGOLRate.TabIndex = 16
        Me.ThemeGOLRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ThemeGOLRate.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'ThemeCHRRate
        '
        Me.ThemeCHRRate.Location = New System.Drawing.Point(422, 19)
        Me.ThemeCHRRate.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.ThemeCHRRate.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ThemeCHRRate.Name = "ThemeCHRRate"
        Me.ThemeCHRRate.Size = New System.Drawing.Size(59, 20)
        Me.ThemeCHRRate.TabIndex = 15
        Me.ThemeCHRRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ThemeCHRRate.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ThemeBASRate
        '
        Me.ThemeBASRate.Location = New System.Drawing.Point(263, 97)
        Me.ThemeBASRate.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.ThemeBASRate.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ThemeBASRate.Name = "ThemeBASRate"
        Me.ThemeBASRate.Size = New System.Drawing.Size(59, 20)
        Me.ThemeBASRate.TabIndex = 14
        Me.ThemeBASRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ThemeBASRate.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ThemeAUSRate
        '
        Me.ThemeAUSRate.Location = New System.Drawing.Point(263, 71)
        Me.ThemeAUSRate.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.ThemeAUSRate.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ThemeAUSRate.Name = "ThemeAUSRate"
        Me.ThemeAUSRate.Size = New System.Drawing.Size(59, 20)
        Me.ThemeAUSRate.TabIndex = 13
        Me.ThemeAUSRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ThemeAUSRate.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'ThemeRAIRate
        '
        Me.ThemeRAIRate.Location = New System.Drawing.Point(263, 45)
        Me.ThemeRAIRate.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.ThemeRAIRate.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ThemeRAIRate.Name = "ThemeRAIRate"
        Me.ThemeRAIRate.Size = New System.Drawing.Size(59, 20)
        Me.ThemeRAIRate.TabIndex = 12
        Me.ThemeRAIRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ThemeRAIRate.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label11.Location = New System.Drawing.Point(346, 125)
        Me.Label11.MaximumSize = New System.Drawing.Size(120, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "DIY Theme"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label10.Location = New System.Drawing.Point(346, 73)
        Me.Label10.MaximumSize = New System.Drawing.Size(120, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Jazz"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label9.Location = New System.Drawing.Point(346, 47)
        Me.Label9.MaximumSize = New System.Drawing.Size(120, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Golf"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label8.Location = New System.Drawing.Point(346, 21)
        Me.Label8.MaximumSize = New System.Drawing.Size(120, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Christmas"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label7.Location = New System.Drawing.Point(346, 99)
        Me.Label7.MaximumSize = New System.Drawing.Size(120, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Sci-Fi"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label6.Location = New System.Drawing.Point(189, 125)
        Me.Label6.MaximumSize = New System.Drawing.Size(120, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Bowls"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label5.Location = New System.Drawing.Point(189, 99)
        Me.Label5.MaximumSize = New System.Drawing.Size(120, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Baseball"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label4.Location = New System.Drawing.Point(189, 73)
        Me.Label4.MaximumSize = New System.Drawing.Size(120, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Aussie Rules"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label3.Location = New System.Drawing.Point(189, 47)
        Me.Label3.MaximumSize = New System.Drawing.Size(120, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Rainbow"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(189, 21)
        Me.Label1.MaximumSize = New System.Drawing.Size(120, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Halloween"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label17.Location = New System.Drawing.Point(6, 16)
        Me.Label17.MaximumSize = New System.Drawing.Size(160, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(160, 130)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = resources.GetString("Label17.Text")
        '
        'ThemeHALRate
        '
        Me.ThemeHALRate.Location = New System.Drawing.Point(263, 19)
        Me.ThemeHALRate.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.ThemeHALRate.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ThemeHALRate.Name = "ThemeHALRate"
        Me.ThemeHALRate.Size = New System.Drawing.Size(59, 20)
        Me.ThemeHALRate.TabIndex = 0
        Me.ThemeHALRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ThemeHALRate.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ThemeGOLBackPath)
        Me.GroupBox1.Controls.Add(Me.ThemeBOWBackPath)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.ThemeGOLFileSelectBtn)
        Me.GroupBox1.Controls.Add(Me.ThemeBOWFileSelectBtn)
        Me.GroupBox1.Controls.Add(Me.ThemeBASFileSelectBtn)
        Me.GroupBox1.Controls.Add(Me.ThemeBASBackPath)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.ThemeAUSBackPath)
        Me.GroupBox1.Controls.Add(Me.ThemeAUSFileSelectBtn)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(12, 165)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(582, 209)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Custom Background"
        '
        'ThemeGOLBackPath
        '
        Me.ThemeGOLBackPath.Location = New System.Drawing.Point(136, 174)
        Me.ThemeGOLBackPath.Name = "ThemeGOLBackPath"
        Me.ThemeGOLBackPath.Size = New System.Drawing.Size(398, 20)
        Me.ThemeGOLBackPath.TabIndex = 43
        '
        'ThemeBOWBackPath
        '
        Me.ThemeBOWBackPath.Location = New System.Drawing.Point(136, 136)
        Me.ThemeBOWBackPath.Name = "ThemeBOWBackPath"
        Me.ThemeBOWBackPath.Size = New System.Drawing.Size(398, 20)
        Me.ThemeBOWBackPath.TabIndex = 42
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label16.Location = New System.Drawing.Point(6, 177)
        Me.Label16.MaximumSize = New System.Drawing.Size(120, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 13)
        Me.Label16.TabIndex = 41
        Me.Label16.Text = "Golf (1024x768)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label15.Location = New System.Drawing.Point(6, 139)
        Me.Label15.MaximumSize = New System.Drawing.Size(120, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 13)
        Me.Label15.TabIndex = 40
        Me.Label15.Text = "Bowls (1024x768)"
        '
        'ThemeGOLFileSelectBtn
        '
        Me.ThemeGOLFileSelectBtn.Image = My.Resources.Resources.folder_horizontal
        Me.ThemeGOLFileSelectBtn.Location = New System.Drawing.Point(539, 167)
        Me.ThemeGOLFileSelectBtn.Name = "ThemeGOLFileSelectBtn"
        Me.ThemeGOLFileSelectBtn.Size = New System.Drawing.Size(33, 32)
        Me.ThemeGOLFileSelectBtn.TabIndex = 39
        Me.ThemeGOLFileSelectBtn.UseVisualStyleBackColor = True
        '
        'ThemeBOWFileSelectBtn
        '
        Me.ThemeBOWFileSelectBtn.Image = My.Resources.Resources.folder_horizontal
        Me.ThemeBOWFileSelectBtn.Location = New System.Drawing.Point(539, 129)
        Me.ThemeBOWFileSelectBtn.Name = "ThemeBOWFileSelectBtn"
        Me.ThemeBOWFileSelectBtn.Size = New System.Drawing.Size(33, 32)
        Me.ThemeBOWFileSelectBtn.TabIndex = 38
        Me.ThemeBOWFileSelectBtn.UseVisualStyleBackColor = True
        '
        'ThemeBASFileSelectBtn
        '
        Me.ThemeBASFileSelectBtn.Image = My.Resources.Resources.folder_horizontal
        Me.ThemeBASFileSelectBtn.Location = New System.Drawing.Point(539, 91)
        Me.ThemeBASFileSelectBtn.Name = "ThemeBASFileSelectBtn"
        Me.ThemeBASFileSelectBtn.Size = New System.Drawing.Size(33, 32)
        Me.ThemeBASFileSelectBtn.TabIndex = 37
        Me.ThemeBASFileSelectBtn.UseVisualStyleBackColor = True
        '
        'ThemeBASBackPath
        '
        Me.ThemeBASBackPath.Location = New System.Drawing.Point(136, 98)
        Me.ThemeBASBackPath.Name = "ThemeBASBackPath"
        Me.ThemeBASBackPath.Size = New System.Drawing.Size(397, 20)
        Me.ThemeBASBackPath.TabIndex = 36
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label14.Location = New System.Drawing.Point(6, 101)
        Me.Label14.MaximumSize = New System.Drawing.Size(120, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(109, 13)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Baseball (1620x1080)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label13.Location = New System.Drawing.Point(6, 63)
        Me.Label13.MaximumSize = New System.Drawing.Size(300, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(124, 13)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "Aussie Rules (1024x768)"
        '
        'ThemeAUSBackPath
        '
        Me.ThemeAUSBackPath.Location = New System.Drawing.Point(136, 60)
        Me.ThemeAUSBackPath.Name = "ThemeAUSBackPath"
        Me.ThemeAUSBackPath.Size = New System.Drawing.Size(397, 20)
        Me.ThemeAUSBackPath.TabIndex = 19
        '
        'ThemeAUSFileSelectBtn
        '
        Me.ThemeAUSFileSelectBtn.Image = My.Resources.Resources.folder_horizontal
        Me.ThemeAUSFileSelectBtn.Location = New System.Drawing.Point(539, 53)
        Me.ThemeAUSFileSelectBtn.Name = "ThemeAUSFileSelectBtn"
        Me.ThemeAUSFileSelectBtn.Size = New System.Drawing.Size(33, 32)
        Me.ThemeAUSFileSelectBtn.TabIndex = 33
        Me.ThemeAUSFileSelectBtn.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label12.Location = New System.Drawing.Point(6, 16)
        Me.Label12.MaximumSize = New System.Drawing.Size(560, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(548, 39)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = resources.GetString("Label12.Text")
        '
        'frmThemeSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(602, 543)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BasicThemeRates)
        Me.Controls.Add(Me.ThemeSettingsSave)
        Me.Controls.Add(Me.ThemeSettingsCancel)
        Me.Controls.Add(Me.DIYThemeFileGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmThemeSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Theme Settings"
        Me.DIYThemeFileGroup.ResumeLayout(False)
        Me.DIYThemeFileGroup.PerformLayout()
        Me.BasicThemeRates.ResumeLayout(False)
        Me.BasicThemeRates.PerformLayout()
        CType(Me.ThemeDIYRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThemeBOWRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThemeSCIRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThemeJAZRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThemeGOLRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThemeCHRRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThemeBASRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThemeAUSRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThemeRAIRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThemeHALRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DIYThemeFileGroup As GroupBox
    Friend WithEvents ThemeDIYFilePath As TextBox
    Friend WithEvents ThemeDIYFolderSelectBtn As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents ThemeSettingsSave As Button
    Friend WithEvents ThemeSettingsCancel As Button
    Friend WithEvents BasicThemeRates As GroupBox
    Friend WithEvents Label17 As Label
    Friend WithEvents ThemeHALRate As NumericUpDown
    Friend WithEvents ThemeDIYRate As NumericUpDown
    Friend WithEvents ThemeBOWRate As NumericUpDown
    Friend WithEvents ThemeSCIRate As NumericUpDown
    Friend WithEvents ThemeJAZRate As NumericUpDown
    Friend WithEvents ThemeGOLRate As NumericUpDown
    Friend WithEvents ThemeCHRRate As NumericUpDown
    Friend WithEvents ThemeBASRate As NumericUpDown
    Friend WithEvents ThemeAUSRate As NumericUpDown
    Friend WithEvents ThemeRAIRate As NumericUpDown
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ThemeGOLBackPath As TextBox
    Friend WithEvents ThemeBOWBackPath As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents ThemeGOLFileSelectBtn As Button
    Friend WithEvents ThemeBOWFileSelectBtn As Button
    Friend WithEvents ThemeBASFileSelectBtn As Button
    Friend WithEvents ThemeBASBackPath As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents ThemeAUSBackPath As TextBox
    Friend WithEvents ThemeAUSFileSelectBtn As Button
    Friend WithEvents Label12 As Label
End Class
