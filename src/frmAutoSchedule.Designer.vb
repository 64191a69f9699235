<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutoSchedule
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoSchedule))
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.SaveTextList = New System.Windows.Forms.Button()
        Me.CancelTextList = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.autoName = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.autoActive = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckSun = New System.Windows.Forms.CheckBox()
        Me.CheckSat = New System.Windows.Forms.CheckBox()
        Me.CheckFri = New System.Windows.Forms.CheckBox()
        Me.CheckThu = New System.Windows.Forms.CheckBox()
        Me.CheckWed = New System.Windows.Forms.CheckBox()
        Me.CheckTue = New System.Windows.Forms.CheckBox()
        Me.CheckMon = New System.Windows.Forms.CheckBox()
        Me.autoTime = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.drawType = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PrizeList = New System.Windows.Forms.Label()
        Me.Theme = New System.Windows.Forms.Label()
        Me.DeleteTextList = New System.Windows.Forms.Button()
        Me.copyToBTN = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TotTickets = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.validSettings = New System.Windows.Forms.Label()
        Me.copyFromBTN = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Club Raffle Auto-Schedule"
        Me.NotifyIcon1.Visible = True
        '
        'SaveTextList
        '
        Me.SaveTextList.Image = My.Resources.Resources.tick
        Me.SaveTextList.Location = New System.Drawing.Point(416, 387)
        Me.SaveTextList.Name = "SaveTextList"
        Me.SaveTextList.Size = New System.Drawing.Size(80, 40)
        Me.SaveTextList.TabIndex = 12
        Me.SaveTextList.UseVisualStyleBackColor = True
        '
        'CancelTextList
        '
        Me.CancelTextList.Image = My.Resources.Resources.cross
        Me.CancelTextList.Location = New System.Drawing.Point(330, 387)
        Me.CancelTextList.Name = "CancelTextList"
        Me.CancelTextList.Size = New System.Drawing.Size(80, 40)
        Me.CancelTextList.TabIndex = 11
        Me.CancelTextList.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label8)
        Me.GroupBox14.Controls.Add(Me.autoName)
        Me.GroupBox14.Controls.Add(Me.Label18)
        Me.GroupBox14.Controls.Add(Me.autoActive)
        Me.GroupBox14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox14.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(484, 63)
        Me.GroupBox14.TabIndex = 13
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Draw"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label8.Location = New System.Drawing.Point(65, 20)
        Me.Label8.MaximumSize = New System.Drawing.Size(450, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Name:"
        '
        'autoName
        '
        Me.autoName.Location = New System.Drawing.Point(105, 17)
        Me.autoName.Name = "autoName"
        Me.autoName.Size = New System.Drawing.Size(143, 20)
        Me.autoName.TabIndex = 3
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label18.Location = New System.Drawing.Point(3, 39)
        Me.Label18.MaximumSize = New System.Drawing.Size(450, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(412, 13)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Choose if your scheduled draw is active and provide a descriptive name for your d" & _
    "raw."
        '
        'autoActive
        '
        Me.autoActive.AutoSize = True
        Me.autoActive.Location = New System.Drawing.Point(6, 19)
        Me.autoActive.Name = "autoActive"
        Me.autoActive.Size = New System.Drawing.Size(56, 17)
        Me.autoActive.TabIndex = 0
        Me.autoActive.Text = "Active"
        Me.autoActive.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckSun)
        Me.GroupBox1.Controls.Add(Me.CheckSat)
        Me.GroupBox1.Controls.Add(Me.CheckFri)
        Me.GroupBox1.Controls.Add(Me.CheckThu)
        Me.GroupBox1.Controls.Add(Me.CheckWed)
        Me.GroupBox1.Controls.Add(Me.CheckTue)
        Me.GroupBox1.Controls.Add(Me.CheckMon)
        Me.GroupBox1.Controls.Add(Me.autoTime)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(12, 206)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(484, 79)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Schedule"
        '
        'CheckSun
        '
        Me.CheckSun.AutoSize = True
        Me.CheckSun.Location = New System.Drawing.Point(377, 24)
        Me.CheckSun.Name = "CheckSun"
        Me.CheckSun.Size = New System.Drawing.Size(45, 17)
        Me.CheckSun.TabIndex = 22
        Me.CheckSun.Text = "Sun"
        Me.CheckSun.UseVisualStyleBackColor = True
        '
        'CheckSat
        '
        Me.CheckSat.AutoSize = True
        Me.CheckSat.Location = New System.Drawing.Point(329, 24)
        Me.CheckSat.Name = "CheckSat"
        Me.CheckSat.Size = New System.Drawing.Size(42, 17)
        Me.CheckSat.TabIndex = 21
        Me.CheckSat.Text = "Sat"
        Me.CheckSat.UseVisualStyleBackColor = True
        '
        'CheckFri
        '
        Me.CheckFri.AutoSize = True
        Me.CheckFri.Location = New System.Drawing.Point(286, 24)
        Me.CheckFri.Name = "CheckFri"
        Me.CheckFri.Size = New System.Drawing.Size(37, 17)
        Me.CheckFri.TabIndex = 20
        Me.CheckFri.Text = "Fri"
        Me.CheckFri.UseVisualStyleBackColor = True
        '
        'CheckThu
        '
        Me.CheckThu.AutoSize = True
        Me.CheckThu.Location = New System.Drawing.Point(235, 24)
        Me.CheckThu.Name = "CheckThu"
        Me.CheckThu.Size = New System.Drawing.Size(45, 17)
        Me.CheckThu.TabIndex = 19
        Me.CheckThu.Text = "Thu"
        Me.CheckThu.UseVisualStyleBackColor = True
        '
        'CheckWed
        '
        Me.CheckWed.AutoSize = True
        Me.CheckWed.Location = New System.Drawing.Point(180, 24)
        Me.CheckWed.Name = "CheckWed"
        Me.CheckWed.Size = New System.Drawing.Size(49, 17)
        Me.CheckWed.TabIndex = 18
        Me.CheckWed.Text = "Wed"
        Me.CheckWed.UseVisualStyleBackColor = True
        '
        'CheckTue
        '
        Me.CheckTue.AutoSize = True
        Me.CheckTue.Location = New System.Drawing.Point(129, 24)
        Me.CheckTue.Name = "CheckTue"
        Me.CheckTue.Size = New System.Drawing.Size(45, 17)
        Me.CheckTue.TabIndex = 17
        Me.CheckTue.Text = "Tue"
        Me.CheckTue.UseVisualStyleBackColor = True
        '
        'CheckMon
        '
        Me.CheckMon.AutoSize = True
        Me.CheckMon.Location = New System.Drawing.Point(76, 24)
        Me.CheckMon.Name = "CheckMon"
        Me.CheckMon.Size = New System.Drawing.Size(47, 17)
        Me.CheckMon.TabIndex = 5
        Me.CheckMon.Text = "Mon"
        Me.CheckMon.UseVisualStyleBackColor = True
        '
        'autoTime
        '
        Me.autoTime.CustomFormat = "HH:mm"
        Me.autoTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.autoTime.Location = New System.Drawing.Point(6, 21)
        Me.autoTime.Name = "autoTime"
        Me.autoTime.ShowUpDown = True
        Me.autoTime.Size = New System.Drawing.Size(56, 20)
        Me.autoTime.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(6, 55)
        Me.Label1.MaximumSize = New System.Drawing.Size(400, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(347, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Set the time (in 24hr format) and the day(s) of the week to run your draw."
        '
        'drawType
        '
        Me.drawType.AutoSize = True
        Me.drawType.Location = New System.Drawing.Point(79, 16)
        Me.drawType.Name = "drawType"
        Me.drawType.Size = New System.Drawing.Size(59, 13)
        Me.drawType.TabIndex = 4
        Me.drawType.Text = "Draw Type"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label3.Location = New System.Drawing.Point(18, 16)
        Me.Label3.MaximumSize = New System.Drawing.Size(450, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Draw Type:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label4.Location = New System.Drawing.Point(28, 36)
        Me.Label4.MaximumSize = New System.Drawing.Size(450, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Prize List:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label5.Location = New System.Drawing.Point(37, 75)
        Me.Label5.MaximumSize = New System.Drawing.Size(450, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Theme:"
        '
        'PrizeList
        '
        Me.PrizeList.AutoSize = True
        Me.PrizeList.Location = New System.Drawing.Point(79, 36)
        Me.PrizeList.Name = "PrizeList"
        Me.PrizeList.Size = New System.Drawing.Size(49, 13)
        Me.PrizeList.TabIndex = 8
        Me.PrizeList.Text = "Prize List"
        '
        'Theme
        '
        Me.Theme.AutoSize = True
        Me.Theme.Location = New System.Drawing.Point(79, 75)
        Me.Theme.Name = "Theme"
        Me.Theme.Size = New System.Drawing.Size(40, 13)
        Me.Theme.TabIndex = 9
        Me.Theme.Text = "Theme"
        '
        'DeleteTextList
        '
        Me.DeleteTextList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteTextList.ForeColor = System.Drawing.SystemColors.Highlight
        Me.DeleteTextList.Image = My.Resources.Resources.eraser
        Me.DeleteTextList.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteTextList.Location = New System.Drawing.Point(12, 387)
        Me.DeleteTextList.Name = "DeleteTextList"
        Me.DeleteTextList.Size = New System.Drawing.Size(123, 40)
        Me.DeleteTextList.TabIndex = 16
        Me.DeleteTextList.Text = "Erase Draw"
        Me.DeleteTextList.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DeleteTextList.UseVisualStyleBackColor = True
        '
        'copyToBTN
        '
        Me.copyToBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.copyToBTN.ForeColor = System.Drawing.SystemColors.Highlight
        Me.copyToBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.copyToBTN.Location = New System.Drawing.Point(172, 67)
        Me.copyToBTN.Name = "copyToBTN"
        Me.copyToBTN.Size = New System.Drawing.Size(124, 40)
        Me.copyToBTN.TabIndex = 17
        Me.copyToBTN.Text = "Copy TO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Active Settings"
        Me.copyToBTN.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(6, 16)
        Me.Label2.MaximumSize = New System.Drawing.Size(465, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(463, 65)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(12, 291)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(484, 90)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Important Information"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TotTickets)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.validSettings)
        Me.GroupBox3.Controls.Add(Me.copyFromBTN)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.copyToBTN)
        Me.GroupBox3.Controls.Add(Me.Theme)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.PrizeList)
        Me.GroupBox3.Controls.Add(Me.drawType)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Location = New System.Drawing.Point(12, 81)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(484, 119)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Settings"
        '
        'TotTickets
        '
        Me.TotTickets.AutoSize = True
        Me.TotTickets.Location = New System.Drawing.Point(79, 55)
        Me.TotTickets.Name = "TotTickets"
        Me.TotTickets.Size = New System.Drawing.Size(61, 13)
        Me.TotTickets.TabIndex = 23
        Me.TotTickets.Text = "Tot Tickets"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label9.Location = New System.Drawing.Point(15, 55)
        Me.Label9.MaximumSize = New System.Drawing.Size(450, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "No. Tickets:"
        '
        'validSettings
        '
        Me.validSettings.AutoSize = True
        Me.validSettings.Location = New System.Drawing.Point(79, 94)
        Me.validSettings.Name = "validSettings"
        Me.validSettings.Size = New System.Drawing.Size(38, 13)
        Me.validSettings.TabIndex = 19
        Me.validSettings.Text = "Invalid"
        '
        'copyFromBTN
        '
        Me.copyFromBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.copyFromBTN.ForeColor = System.Drawing.SystemColors.Highlight
        Me.copyFromBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.copyFromBTN.Location = New System.Drawing.Point(172, 15)
        Me.copyFromBTN.Name = "copyFromBTN"
        Me.copyFromBTN.Size = New System.Drawing.Size(124, 40)
        Me.copyFromBTN.TabIndex = 18
        Me.copyFromBTN.Text = "Copy FROM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Active Settings"
        Me.copyFromBTN.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label6.Location = New System.Drawing.Point(3, 94)
        Me.Label6.MaximumSize = New System.Drawing.Size(450, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Other Settings:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label14.Location = New System.Drawing.Point(302, 16)
        Me.Label14.MaximumSize = New System.Drawing.Size(180, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(176, 91)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = resources.GetString("Label14.Text")
        '
        'frmAutoSchedule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(506, 438)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DeleteTextList)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.SaveTextList)
        Me.Controls.Add(Me.CancelTextList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAutoSchedule"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configure your Auto-Scheduled Draw"
        Me.TopMost = True
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SaveTextList As System.Windows.Forms.Button
    Friend WithEvents CancelTextList As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents autoActive As System.Windows.Forms.CheckBox
    Friend WithEvents drawType As System.Windows.Forms.Label
    Friend WithEvents autoName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents autoTime As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents CheckSun As CheckBox
    Friend WithEvents CheckSat As CheckBox
    Friend WithEvents CheckFri As CheckBox
    Friend WithEvents CheckThu As CheckBox
    Friend WithEvents CheckWed As CheckBox
    Friend WithEvents CheckTue As CheckBox
    Friend WithEvents CheckMon As CheckBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Theme As Label
    Friend WithEvents PrizeList As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents DeleteTextList As Button
    Friend WithEvents copyToBTN As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents validSettings As Label
    Friend WithEvents copyFromBTN As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents TotTickets As Label
    Friend WithEvents Label9 As Label
End Class
