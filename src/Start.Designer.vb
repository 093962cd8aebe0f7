<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
  Partial Class Start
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
    Me.StatusStrip = New System.Windows.Forms.StatusStrip
    Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
    Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
    Me.RecoverBackup_btn = New System.Windows.Forms.Button
    Me.Report_btn = New System.Windows.Forms.Button
    Me.Outgoing_btn = New System.Windows.Forms.Button
    Me.Incoming_btn = New System.Windows.Forms.Button
    Me.StatusStrip.SuspendLayout()
    Me.SplitContainer1.Panel1.SuspendLayout()
    Me.SplitContainer1.SuspendLayout()
    Me.SuspendLayout()
    '
    'StatusStrip
    '
    Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
    Me.StatusStrip.Location = New System.Drawing.Point(0, 540)
    Me.StatusStrip.Name = "StatusStrip"
    Me.StatusStrip.Size = New System.Drawing.Size(784, 22)
    Me.StatusStrip.TabIndex = 7
    Me.StatusStrip.Text = "StatusStrip"
    '
    'ToolStripStatusLabel
    '
    Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
    Me.ToolStripStatusLabel.Size = New System.Drawing.Size(39, 17)
    Me.ToolStripStatusLabel.Text = "Status"
    '
    'SplitContainer1
    '
    Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
    Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
    Me.SplitContainer1.Name = "SplitContainer1"
    '
    'SplitContainer1.Panel1
    '
    Me.SplitContainer1.Panel1.Controls.Add(Me.RecoverBackup_btn)
    Me.SplitContainer1.Panel1.Controls.Add(Me.Report_btn)
    Me.SplitContainer1.Panel1.Controls.Add(Me.Outgoing_btn)
    Me.SplitContainer1.Panel1.Controls.Add(Me.Incoming_btn)
    Me.SplitContainer1.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SplitContainer1.Size = New System.Drawing.Size(784, 540)
    Me.SplitContainer1.SplitterDistance = 198
    Me.SplitContainer1.TabIndex = 9
    '
    'RecoverBackup_btn
    '
    Me.RecoverBackup_btn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.RecoverBackup_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RecoverBackup_btn.Location = New System.Drawing.Point(8, 479)
    Me.RecoverBackup_btn.Name = "RecoverBackup_btn"
    Me.RecoverBackup_btn.Size = New System.Drawing.Size(183, 58)
    Me.RecoverBackup_btn.TabIndex = 6
    Me.RecoverBackup_btn.Tag = "<Report>"
    Me.RecoverBackup_btn.Text = "Herstel Backup"
    Me.RecoverBackup_btn.UseVisualStyleBackColor = True
    '
    'Report_btn
    '
    Me.Report_btn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Report_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Report_btn.Location = New System.Drawing.Point(8, 253)
    Me.Report_btn.Name = "Report_btn"
    Me.Report_btn.Size = New System.Drawing.Size(183, 58)
    Me.Report_btn.TabIndex = 5
    Me.Report_btn.Tag = "<Report>"
    Me.Report_btn.Text = "Rapport"
    Me.Report_btn.UseVisualStyleBackColor = True
    '
    'Outgoing_btn
    '
    Me.Outgoing_btn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Outgoing_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Outgoing_btn.Location = New System.Drawing.Point(8, 78)
    Me.Outgoing_btn.Name = "Outgoing_btn"
    Me.Outgoing_btn.Size = New System.Drawing.Size(183, 58)
    Me.Outgoing_btn.TabIndex = 4
    Me.Outgoing_btn.Tag = "<Outgoing>"
    Me.Outgoing_btn.Text = "Uitgaand"
    Me.Outgoing_btn.UseVisualStyleBackColor = True
    '
    'Incoming_btn
    '
    Me.Incoming_btn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Incoming_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Incoming_btn.Location = New System.Drawing.Point(8, 14)
    Me.Incoming_btn.Name = "Incoming_btn"
    Me.Incoming_btn.Size = New System.Drawing.Size(183, 58)
    Me.Incoming_btn.TabIndex = 3
    Me.Incoming_btn.Tag = "<Incoming>"
    Me.Incoming_btn.Text = "Inkomend"
    Me.Incoming_btn.UseVisualStyleBackColor = True
    '
    'Start
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(784, 562)
    Me.Controls.Add(Me.SplitContainer1)
    Me.Controls.Add(Me.StatusStrip)
    Me.IsMdiContainer = True
    Me.Name = "Start"
    Me.Text = "Start"
    Me.StatusStrip.ResumeLayout(False)
    Me.StatusStrip.PerformLayout()
    Me.SplitContainer1.Panel1.ResumeLayout(False)
    Me.SplitContainer1.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
  Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
  Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
  Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
  Friend WithEvents Report_btn As System.Windows.Forms.Button
  Friend WithEvents Outgoing_btn As System.Windows.Forms.Button
  Friend WithEvents Incoming_btn As System.Windows.Forms.Button
  Friend WithEvents RecoverBackup_btn As System.Windows.Forms.Button


End Class
