<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBigBoard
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
        Me.BigBoardFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Ticket1 = New System.Windows.Forms.Button()
        Me.BigBoardFlowPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'BigBoardFlowPanel
        '
        Me.BigBoardFlowPanel.BackColor = System.Drawing.Color.Transparent
        Me.BigBoardFlowPanel.Controls.Add(Me.Ticket1)
        Me.BigBoardFlowPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.BigBoardFlowPanel.Location = New System.Drawing.Point(242, 0)
        Me.BigBoardFlowPanel.Name = "BigBoardFlowPanel"
        Me.BigBoardFlowPanel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BigBoardFlowPanel.Size = New System.Drawing.Size(646, 400)
        Me.BigBoardFlowPanel.TabIndex = 1
        '
        'Ticket1
        '
        Me.Ticket1.BackColor = System.Drawing.Color.Black
        Me.Ticket1.FlatAppearance.BorderColor = System.Drawing.Color.Wheat
        Me.Ticket1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.Ticket1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Ticket1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.Ticket1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ticket1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ticket1.ForeColor = System.Drawing.Color.White
        Me.Ticket1.Location = New System.Drawing.Point(0, 0)
        Me.Ticket1.Margin = New System.Windows.Forms.Padding(0)
        Me.Ticket1.Name = "Ticket1"
        Me.Ticket1.Size = New System.Drawing.Size(254, 44)
        Me.Ticket1.TabIndex = 9
        Me.Ticket1.TabStop = False
        Me.Ticket1.Text = "ticket"
        Me.Ticket1.UseCompatibleTextRendering = True
        Me.Ticket1.UseVisualStyleBackColor = False
        '
        'frmBigBoard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(888, 400)
        Me.Controls.Add(Me.BigBoardFlowPanel)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmBigBoard"
        Me.Text = "frmBigBoard"
        Me.TopMost = True
        Me.BigBoardFlowPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BigBoardFlowPanel As FlowLayoutPanel
    Friend WithEvents Ticket1 As Button
End Class
