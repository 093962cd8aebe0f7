<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_Outgoing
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
        Me.components = New System.ComponentModel.Container
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.myId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.myDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.myAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.myOwner = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.myRemark = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MyOutgoingItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SimplyHomeDBDataSet = New SimplyHome.SimplyHomeDBDataSet
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.SaveChanges_Button = New System.Windows.Forms.Button
        Me.New_Button = New System.Windows.Forms.Button
        Me.Change_Button = New System.Windows.Forms.Button
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.MyOutgoingItemsTableAdapter = New SimplyHome.SimplyHomeDBDataSetTableAdapters.myOutgoingItemsTableAdapter
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyOutgoingItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimplyHomeDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.myId, Me.myDate, Me.myAmount, Me.myOwner, Me.myRemark})
        Me.DataGridView1.DataSource = Me.MyOutgoingItemsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 13)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(668, 391)
        Me.DataGridView1.TabIndex = 7
        '
        'myId
        '
        Me.myId.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.myId.DataPropertyName = "myId"
        Me.myId.FillWeight = 30.0!
        Me.myId.HeaderText = "ID"
        Me.myId.Name = "myId"
        Me.myId.ReadOnly = True
        '
        'myDate
        '
        Me.myDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.myDate.DataPropertyName = "myDate"
        Me.myDate.FillWeight = 60.0!
        Me.myDate.HeaderText = "Date"
        Me.myDate.Name = "myDate"
        '
        'myAmount
        '
        Me.myAmount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.myAmount.DataPropertyName = "myAmount"
        Me.myAmount.FillWeight = 60.0!
        Me.myAmount.HeaderText = "Amount"
        Me.myAmount.Name = "myAmount"
        '
        'myOwner
        '
        Me.myOwner.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.myOwner.DataPropertyName = "myOwner"
        Me.myOwner.FillWeight = 60.0!
        Me.myOwner.HeaderText = "Owner"
        Me.myOwner.Name = "myOwner"
        '
        'myRemark
        '
        Me.myRemark.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.myRemark.DataPropertyName = "myRemark"
        Me.myRemark.HeaderText = "Remark"
        Me.myRemark.Name = "myRemark"
        '
        'MyOutgoingItemsBindingSource
        '
        Me.MyOutgoingItemsBindingSource.DataMember = "myOutgoingItems"
        Me.MyOutgoingItemsBindingSource.DataSource = Me.SimplyHomeDBDataSet
        '
        'SimplyHomeDBDataSet
        '
        Me.SimplyHomeDBDataSet.DataSetName = "SimplyHomeDBDataSet"
        Me.SimplyHomeDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 96.50349!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.496504!))
        Me.TableLayoutPanel2.Controls.Add(Me.SaveChanges_Button, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(12, 410)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(282, 44)
        Me.TableLayoutPanel2.TabIndex = 6
        '
        'SaveChanges_Button
        '
        Me.SaveChanges_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SaveChanges_Button.Enabled = False
        Me.SaveChanges_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveChanges_Button.Location = New System.Drawing.Point(5, 4)
        Me.SaveChanges_Button.Name = "SaveChanges_Button"
        Me.SaveChanges_Button.Size = New System.Drawing.Size(262, 35)
        Me.SaveChanges_Button.TabIndex = 0
        Me.SaveChanges_Button.Text = "WIJZIGINGEN OPSLAAN"
        '
        'New_Button
        '
        Me.New_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.New_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.New_Button.Location = New System.Drawing.Point(11, 4)
        Me.New_Button.Name = "New_Button"
        Me.New_Button.Size = New System.Drawing.Size(120, 35)
        Me.New_Button.TabIndex = 0
        Me.New_Button.Text = "NIEUW"
        '
        'Change_Button
        '
        Me.Change_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Change_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Change_Button.Location = New System.Drawing.Point(154, 4)
        Me.Change_Button.Name = "Change_Button"
        Me.Change_Button.Size = New System.Drawing.Size(120, 35)
        Me.Change_Button.TabIndex = 1
        Me.Change_Button.Text = "WIJZIG"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.New_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Change_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(394, 410)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(286, 44)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'MyOutgoingItemsTableAdapter
        '
        Me.MyOutgoingItemsTableAdapter.ClearBeforeFill = True
        '
        'f_Outgoing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 466)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "f_Outgoing"
        Me.Text = "f_Outgoing"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyOutgoingItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimplyHomeDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SaveChanges_Button As System.Windows.Forms.Button
    Friend WithEvents New_Button As System.Windows.Forms.Button
    Friend WithEvents Change_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SimplyHomeDBDataSet As SimplyHome.SimplyHomeDBDataSet
    Friend WithEvents MyOutgoingItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MyOutgoingItemsTableAdapter As SimplyHome.SimplyHomeDBDataSetTableAdapters.myOutgoingItemsTableAdapter
    Friend WithEvents myId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents myDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents myAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents myOwner As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents myRemark As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
