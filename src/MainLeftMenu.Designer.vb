<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainLeftMenu
  Inherits System.Windows.Forms.UserControl

  'UserControl overrides dispose to clean up the component list.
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
    Me.Incoming_btn = New System.Windows.Forms.Button
    Me.Outgoing_btn = New System.Windows.Forms.Button
    Me.Report_btn = New System.Windows.Forms.Button
    Me.SuspendLayout()
    '
    'Incoming_btn
    '
    Me.Incoming_btn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Incoming_btn.Location = New System.Drawing.Point(14, 17)
    Me.Incoming_btn.Name = "Incoming_btn"
    Me.Incoming_btn.Size = New System.Drawing.Size(182, 58)
    Me.Incoming_btn.TabIndex = 0
    Me.Incoming_btn.Tag = "<Incoming>"
    Me.Incoming_btn.Text = "Incoming"
    Me.Incoming_btn.UseVisualStyleBackColor = True
    '
    'Outgoing_btn
    '
    Me.Outgoing_btn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Outgoing_btn.Location = New System.Drawing.Point(14, 81)
    Me.Outgoing_btn.Name = "Outgoing_btn"
    Me.Outgoing_btn.Size = New System.Drawing.Size(182, 58)
    Me.Outgoing_btn.TabIndex = 1
    Me.Outgoing_btn.Tag = "<Outgoing>"
    Me.Outgoing_btn.Text = "Outgoing"
    Me.Outgoing_btn.UseVisualStyleBackColor = True
    '
    'Report_btn
    '
    Me.Report_btn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Report_btn.Location = New System.Drawing.Point(14, 192)
    Me.Report_btn.Name = "Report_btn"
    Me.Report_btn.Size = New System.Drawing.Size(182, 58)
    Me.Report_btn.TabIndex = 2
    Me.Report_btn.Tag = "<Report>"
    Me.Report_btn.Text = "Report"
    Me.Report_btn.UseVisualStyleBackColor = True
    '
    'MainLeftMenu
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.Report_btn)
    Me.Controls.Add(Me.Outgoing_btn)
    Me.Controls.Add(Me.Incoming_btn)
    Me.Name = "MainLeftMenu"
    Me.Size = New System.Drawing.Size(210, 442)
    Me.ResumeLayout(False)

  End Sub

  Friend WithEvents Incoming_btn As System.Windows.Forms.Button
  Friend WithEvents Outgoing_btn As System.Windows.Forms.Button
  Friend WithEvents Report_btn As System.Windows.Forms.Button

End Class
