<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBannerText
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBannerText))
        Me.DeleteTextList = New System.Windows.Forms.Button()
        Me.SaveTextList = New System.Windows.Forms.Button()
        Me.CancelTextList = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BannerDelay = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.displayRaffleWins = New System.Windows.Forms.ComboBox()
        Me.displayMemberWins = New System.Windows.Forms.ComboBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.BannerTextColour = New System.Windows.Forms.Button()
        Me.BannerBackColour = New System.Windows.Forms.Button()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.BannerFont = New System.Windows.Forms.Button()
        Me.BannerSample = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RestoreDefault = New System.Windows.Forms.Button()
        CType(Me.BannerDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'DeleteTextList
        '
        Me.DeleteTextList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteTextList.ForeColor = System.Drawing.SystemColors.Highlight
        Me.DeleteTextList.Image = Global.ClubRaffle.My.Resources.Resources.eraser
        Me.DeleteTextList.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteTextList.Location = New System.Drawing.Point(528, 17)
        Me.DeleteTextList.Name = "DeleteTextList"
        Me.DeleteTextList.Size = New System.Drawing.Size(80, 40)
        Me.DeleteTextList.TabIndex = 11
        Me.DeleteTextList.Text = "Erase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "List"
        Me.DeleteTextList.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DeleteTextList.UseVisualStyleBackColor = True
        '
        'SaveTextList
        '
        Me.SaveTextList.Image = Global.ClubRaffle.My.Resources.Resources.tick
        Me.SaveTextList.Location = New System.Drawing.Point(528, 465)
        Me.SaveTextList.Name = "SaveTextList"
        Me.SaveTextList.Size = New System.Drawing.Size(80, 40)
        Me.SaveTextList.TabIndex = 10
        Me.SaveTextList.UseVisualStyleBackColor = True
        '
        'CancelTextList
        '
        Me.CancelTextList.Image = Global.ClubRaffle.My.Resources.Resources.cross
        Me.CancelTextList.Location = New System.Drawing.Point(442, 465)
        Me.CancelTextList.Name = "CancelTextList"
        Me.CancelTextList.Size = New System.Drawing.Size(80, 40)
        Me.CancelTextList.TabIndex = 9
        Me.CancelTextList.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 68)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(596, 20)
        Me.TextBox1.TabIndex = 12
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(12, 90)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(596, 20)
        Me.TextBox2.TabIndex = 13
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(12, 112)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(596, 20)
        Me.TextBox3.TabIndex = 14
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(12, 134)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(596, 20)
        Me.TextBox4.TabIndex = 15
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(12, 156)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(596, 20)
        Me.TextBox5.TabIndex = 16
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(12, 178)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(596, 20)
        Me.TextBox6.TabIndex = 17
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(12, 200)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(596, 20)
        Me.TextBox7.TabIndex = 18
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(12, 222)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(596, 20)
        Me.TextBox8.TabIndex = 19
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(12, 244)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(596, 20)
        Me.TextBox9.TabIndex = 20
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(12, 266)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(596, 20)
        Me.TextBox10.TabIndex = 21
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(9, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(501, 48)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'BannerDelay
        '
        Me.BannerDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BannerDelay.Location = New System.Drawing.Point(509, 295)
        Me.BannerDelay.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.BannerDelay.Name = "BannerDelay"
        Me.BannerDelay.Size = New System.Drawing.Size(58, 20)
        Me.BannerDelay.TabIndex = 23
        Me.BannerDelay.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Location = New System.Drawing.Point(12, 296)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(491, 16)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "How long would you like each line of text to be displayed. (In seconds)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label3.Location = New System.Drawing.Point(6, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Raffle Draw"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label4.Location = New System.Drawing.Point(188, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Members Draw"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(384, 16)
        Me.Label5.MaximumSize = New System.Drawing.Size(230, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(206, 26)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Eg. ""The winner of our Members Draw on 20/01/2016 was Fred Bloggs"""
        '
        'displayRaffleWins
        '
        Me.displayRaffleWins.DropDownWidth = 110
        Me.displayRaffleWins.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.displayRaffleWins.FormattingEnabled = True
        Me.displayRaffleWins.Items.AddRange(New Object() {"None", "Last Draw", "Last 2 Draws"})
        Me.displayRaffleWins.Location = New System.Drawing.Point(70, 21)
        Me.displayRaffleWins.Name = "displayRaffleWins"
        Me.displayRaffleWins.Size = New System.Drawing.Size(106, 21)
        Me.displayRaffleWins.TabIndex = 35
        Me.displayRaffleWins.Text = "None"
        '
        'displayMemberWins
        '
        Me.displayMemberWins.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.displayMemberWins.FormattingEnabled = True
        Me.displayMemberWins.Items.AddRange(New Object() {"None", "Last Draw", "Last 2 Draws"})
        Me.displayMemberWins.Location = New System.Drawing.Point(268, 21)
        Me.displayMemberWins.Name = "displayMemberWins"
        Me.displayMemberWins.Size = New System.Drawing.Size(106, 21)
        Me.displayMemberWins.TabIndex = 36
        Me.displayMemberWins.Text = "None"
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.SolidColorOnly = True
        '
        'BannerTextColour
        '
        Me.BannerTextColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BannerTextColour.Image = Global.ClubRaffle.My.Resources.Resources.color_swatch
        Me.BannerTextColour.Location = New System.Drawing.Point(114, 49)
        Me.BannerTextColour.Name = "BannerTextColour"
        Me.BannerTextColour.Size = New System.Drawing.Size(33, 31)
        Me.BannerTextColour.TabIndex = 39
        Me.BannerTextColour.UseVisualStyleBackColor = True
        '
        'BannerBackColour
        '
        Me.BannerBackColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BannerBackColour.Image = Global.ClubRaffle.My.Resources.Resources.color_swatch
        Me.BannerBackColour.Location = New System.Drawing.Point(114, 12)
        Me.BannerBackColour.Name = "BannerBackColour"
        Me.BannerBackColour.Size = New System.Drawing.Size(33, 31)
        Me.BannerBackColour.TabIndex = 40
        Me.BannerBackColour.UseVisualStyleBackColor = True
        '
        'BannerFont
        '
        Me.BannerFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BannerFont.Image = Global.ClubRaffle.My.Resources.Resources.document
        Me.BannerFont.Location = New System.Drawing.Point(114, 86)
        Me.BannerFont.Name = "BannerFont"
        Me.BannerFont.Size = New System.Drawing.Size(33, 31)
        Me.BannerFont.TabIndex = 41
        Me.BannerFont.UseVisualStyleBackColor = True
        '
        'BannerSample
        '
        Me.BannerSample.BackColor = System.Drawing.Color.Black
        Me.BannerSample.FlatAppearance.BorderColor = System.Drawing.Color.Wheat
        Me.BannerSample.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.BannerSample.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.BannerSample.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BannerSample.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BannerSample.ForeColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.BannerSample.Location = New System.Drawing.Point(8, 19)
        Me.BannerSample.Name = "BannerSample"
        Me.BannerSample.Size = New System.Drawing.Size(419, 50)
        Me.BannerSample.TabIndex = 42
        Me.BannerSample.Text = "Sample Text"
        Me.BannerSample.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.BannerFont)
        Me.GroupBox1.Controls.Add(Me.BannerTextColour)
        Me.GroupBox1.Controls.Add(Me.BannerBackColour)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 376)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(157, 129)
        Me.GroupBox1.TabIndex = 43
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Font Settings"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label14.Location = New System.Drawing.Point(8, 21)
        Me.Label14.MaximumSize = New System.Drawing.Size(315, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(101, 13)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "Background Colour:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label8.Location = New System.Drawing.Point(43, 56)
        Me.Label8.MaximumSize = New System.Drawing.Size(315, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 13)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "Text Colour:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label7.Location = New System.Drawing.Point(50, 95)
        Me.Label7.MaximumSize = New System.Drawing.Size(315, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "Font Style:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BannerSample)
        Me.GroupBox2.Location = New System.Drawing.Point(175, 376)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(433, 79)
        Me.GroupBox2.TabIndex = 44
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sample"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.displayRaffleWins)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.displayMemberWins)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 318)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(596, 52)
        Me.GroupBox3.TabIndex = 45
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Display Previous Winners"
        '
        'RestoreDefault
        '
        Me.RestoreDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestoreDefault.ForeColor = System.Drawing.SystemColors.Highlight
        Me.RestoreDefault.Image = Global.ClubRaffle.My.Resources.Resources.lifebuoy
        Me.RestoreDefault.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RestoreDefault.Location = New System.Drawing.Point(270, 465)
        Me.RestoreDefault.Name = "RestoreDefault"
        Me.RestoreDefault.Size = New System.Drawing.Size(166, 40)
        Me.RestoreDefault.TabIndex = 49
        Me.RestoreDefault.Text = "Restore Defaults"
        Me.RestoreDefault.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RestoreDefault.UseVisualStyleBackColor = True
        '
        'frmBannerText
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(615, 513)
        Me.ControlBox = False
        Me.Controls.Add(Me.RestoreDefault)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BannerDelay)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DeleteTextList)
        Me.Controls.Add(Me.SaveTextList)
        Me.Controls.Add(Me.CancelTextList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmBannerText"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configure your Text Banners"
        Me.TopMost = True
        CType(Me.BannerDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DeleteTextList As System.Windows.Forms.Button
    Friend WithEvents SaveTextList As System.Windows.Forms.Button
    Friend WithEvents CancelTextList As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BannerDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents displayRaffleWins As System.Windows.Forms.ComboBox
    Friend WithEvents displayMemberWins As System.Windows.Forms.ComboBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents BannerTextColour As System.Windows.Forms.Button
    Friend WithEvents BannerBackColour As System.Windows.Forms.Button
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents BannerFont As System.Windows.Forms.Button
    Friend WithEvents BannerSample As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RestoreDefault As Button
End Class
