<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_Incoming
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.New_Button = New System.Windows.Forms.Button()
        Me.Change_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.SaveChanges_Button = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.myId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.myDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.myAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.myRemark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyIncomingItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SimplyHomeDBDataSet = New SimplyHome.SimplyHomeDBDataSet()
        Me.MyIncomingItemsTableAdapter = New SimplyHome.SimplyHomeDBDataSetTableAdapters.myIncomingItemsTableAdapter()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyIncomingItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimplyHomeDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.TableLayoutPanel1.TabIndex = 2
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
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(276, 44)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'SaveChanges_Button
        '
        Me.SaveChanges_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SaveChanges_Button.Enabled = False
        Me.SaveChanges_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveChanges_Button.Location = New System.Drawing.Point(5, 4)
        Me.SaveChanges_Button.Name = "SaveChanges_Button"
        Me.SaveChanges_Button.Size = New System.Drawing.Size(256, 35)
        Me.SaveChanges_Button.TabIndex = 0
        Me.SaveChanges_Button.Text = "WIJZIGINGEN OPSLAAN"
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.myId, Me.myDate, Me.myAmount, Me.myRemark})
        Me.DataGridView1.DataSource = Me.MyIncomingItemsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 13)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(668, 391)
        Me.DataGridView1.TabIndex = 4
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
        'myRemark
        '
        Me.myRemark.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.myRemark.DataPropertyName = "myRemark"
        Me.myRemark.HeaderText = "Remark"
        Me.myRemark.Name = "myRemark"
        '
        'MyIncomingItemsBindingSource
        '
        Me.MyIncomingItemsBindingSource.DataMember = "myIncomingItems"
        Me.MyIncomingItemsBindingSource.DataSource = Me.SimplyHomeDBDataSet
        '
        'SimplyHomeDBDataSet
        '
        Me.SimplyHomeDBDataSet.DataSetName = "SimplyHomeDBDataSet"
        Me.SimplyHomeDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MyIncomingItemsTableAdapter
        '
        Me.MyIncomingItemsTableAdapter.ClearBeforeFill = True
        '
        'f_Incoming
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 466)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "f_Incoming"
        Me.Text = "f_Incoming"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyIncomingItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimplyHomeDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents New_Button As System.Windows.Forms.Button
    Friend WithEvents Change_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SaveChanges_Button As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents SimplyHomeDBDataSet As SimplyHome.SimplyHomeDBDataSet
    Friend WithEvents MyIncomingItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MyIncomingItemsTableAdapter As SimplyHome.SimplyHomeDBDataSetTableAdapters.myIncomingItemsTableAdapter
    Friend WithEvents myId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents myDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents myAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents myRemark As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
