<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmRandom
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRandom))
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.GoTestRnd = New System.Windows.Forms.Button()
        Me.entries = New System.Windows.Forms.NumericUpDown()
        Me.iterations = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.entries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iterations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(12, 92)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(776, 227)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'GoTestRnd
        '
        Me.GoTestRnd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.GoTestRnd.Location = New System.Drawing.Point(601, 50)
        Me.GoTestRnd.Name = "GoTestRnd"
        Me.GoTestRnd.Size = New System.Drawing.Size(83, 26)
        Me.GoTestRnd.TabIndex = 1
        Me.GoTestRnd.Text = "Go"
        Me.GoTestRnd.UseVisualStyleBackColor = True
        '
        'entries
        '
        Me.entries.Location = New System.Drawing.Point(206, 55)
        Me.entries.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.entries.Name = "entries"
        Me.entries.Size = New System.Drawing.Size(50, 20)
        Me.entries.TabIndex = 3
        Me.entries.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.entries.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'iterations
        '
        Me.iterations.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.iterations.Location = New System.Drawing.Point(489, 55)
        Me.iterations.Maximum = New Decimal(New Integer() {1000000000, 0, 0, 0})
        Me.iterations.Name = "iterations"
        Me.iterations.Size = New System.Drawing.Size(91, 20)
        Me.iterations.TabIndex = 4
        Me.iterations.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.iterations.Value = New Decimal(New Integer() {1000000, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "How many entries to test (Max 5,000)?"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(274, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(209, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "How many iterations (Max 1,000,000,000)?"
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(705, 50)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 26)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(720, 26)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'frmRandom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 334)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.iterations)
        Me.Controls.Add(Me.entries)
        Me.Controls.Add(Me.GoTestRnd)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmRandom"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Random Check"
        CType(Me.entries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iterations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents GoTestRnd As Button
    Friend WithEvents entries As NumericUpDown
    Friend WithEvents iterations As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Label3 As Label
End Class
