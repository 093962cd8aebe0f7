<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MoneyObject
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
        Me.ThisId = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ThisRemark = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ThisNud = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ThisDtp = New System.Windows.Forms.DateTimePicker()
        Me.MoneyObject_gb = New System.Windows.Forms.GroupBox()
        Me.SimplyHomeDBDataSet = New SimplyHome.SimplyHomeDBDataSet()
        Me.MyIncomingItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyIncomingItemsTableAdapter = New SimplyHome.SimplyHomeDBDataSetTableAdapters.myIncomingItemsTableAdapter()
        CType(Me.ThisNud, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.MoneyObject_gb.SuspendLayout()
        CType(Me.SimplyHomeDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyIncomingItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ThisId
        '
        Me.ThisId.Location = New System.Drawing.Point(55, 16)
        Me.ThisId.Name = "ThisId"
        Me.ThisId.ReadOnly = True
        Me.ThisId.Size = New System.Drawing.Size(140, 20)
        Me.ThisId.TabIndex = 14
        Me.ThisId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 20)
        Me.Label4.TabIndex = 13
        Me.Label4.Tag = "<ID>"
        Me.Label4.Text = "ID"
        '
        'ThisRemark
        '
        Me.ThisRemark.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ThisRemark.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThisRemark.Location = New System.Drawing.Point(136, 100)
        Me.ThisRemark.Multiline = True
        Me.ThisRemark.Name = "ThisRemark"
        Me.ThisRemark.Size = New System.Drawing.Size(585, 75)
        Me.ThisRemark.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(314, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 26)
        Me.Label3.TabIndex = 11
        Me.Label3.Tag = "<€>"
        Me.Label3.Text = "€"
        '
        'ThisNud
        '
        Me.ThisNud.DecimalPlaces = 2
        Me.ThisNud.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThisNud.Location = New System.Drawing.Point(136, 62)
        Me.ThisNud.Maximum = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.ThisNud.Minimum = New Decimal(New Integer() {1215752191, 23, 0, -2147352576})
        Me.ThisNud.Name = "ThisNud"
        Me.ThisNud.Size = New System.Drawing.Size(172, 32)
        Me.ThisNud.TabIndex = 10
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(465, 256)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(286, 44)
        Me.TableLayoutPanel1.TabIndex = 19
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_Button.Location = New System.Drawing.Point(11, 4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(120, 35)
        Me.OK_Button.TabIndex = 20
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel_Button.Location = New System.Drawing.Point(154, 4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(121, 35)
        Me.Cancel_Button.TabIndex = 25
        Me.Cancel_Button.Text = "Annuleer"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 26)
        Me.Label2.TabIndex = 9
        Me.Label2.Tag = "<Remark>"
        Me.Label2.Text = "Opmerking"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 26)
        Me.Label1.TabIndex = 8
        Me.Label1.Tag = "<Amount>"
        Me.Label1.Text = "Bedrag"
        '
        'ThisDtp
        '
        Me.ThisDtp.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThisDtp.Location = New System.Drawing.Point(349, 19)
        Me.ThisDtp.Name = "ThisDtp"
        Me.ThisDtp.Size = New System.Drawing.Size(372, 32)
        Me.ThisDtp.TabIndex = 5
        '
        'MoneyObject_gb
        '
        Me.MoneyObject_gb.Controls.Add(Me.ThisId)
        Me.MoneyObject_gb.Controls.Add(Me.Label4)
        Me.MoneyObject_gb.Controls.Add(Me.ThisRemark)
        Me.MoneyObject_gb.Controls.Add(Me.Label3)
        Me.MoneyObject_gb.Controls.Add(Me.ThisNud)
        Me.MoneyObject_gb.Controls.Add(Me.Label2)
        Me.MoneyObject_gb.Controls.Add(Me.Label1)
        Me.MoneyObject_gb.Controls.Add(Me.ThisDtp)
        Me.MoneyObject_gb.Location = New System.Drawing.Point(12, 12)
        Me.MoneyObject_gb.Name = "MoneyObject_gb"
        Me.MoneyObject_gb.Size = New System.Drawing.Size(738, 226)
        Me.MoneyObject_gb.TabIndex = 4
        Me.MoneyObject_gb.TabStop = False
        Me.MoneyObject_gb.Text = "Object"
        '
        'SimplyHomeDBDataSet
        '
        Me.SimplyHomeDBDataSet.DataSetName = "SimplyHomeDBDataSet"
        Me.SimplyHomeDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MyIncomingItemsBindingSource
        '
        Me.MyIncomingItemsBindingSource.DataMember = "myIncomingItems"
        Me.MyIncomingItemsBindingSource.DataSource = Me.SimplyHomeDBDataSet
        '
        'MyIncomingItemsTableAdapter
        '
        Me.MyIncomingItemsTableAdapter.ClearBeforeFill = True
        '
        'MoneyObject
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(763, 312)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.MoneyObject_gb)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MoneyObject"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Inkomend"
        CType(Me.ThisNud, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.MoneyObject_gb.ResumeLayout(False)
        Me.MoneyObject_gb.PerformLayout()
        CType(Me.SimplyHomeDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyIncomingItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ThisId As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ThisRemark As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ThisNud As System.Windows.Forms.NumericUpDown
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ThisDtp As System.Windows.Forms.DateTimePicker
    Friend WithEvents MoneyObject_gb As System.Windows.Forms.GroupBox
    Friend WithEvents SimplyHomeDBDataSet As SimplyHome.SimplyHomeDBDataSet
    Friend WithEvents MyIncomingItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MyIncomingItemsTableAdapter As SimplyHome.SimplyHomeDBDataSetTableAdapters.myIncomingItemsTableAdapter
End Class
