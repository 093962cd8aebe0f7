<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportForm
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.outgoing_rb = New System.Windows.Forms.RadioButton
        Me.Incoming_rb = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rb_yearly = New System.Windows.Forms.RadioButton
        Me.rb_monthly = New System.Windows.Forms.RadioButton
        Me.Go_Button = New System.Windows.Forms.Button
        Me.Year_groupbox = New System.Windows.Forms.GroupBox
        Me.Year_combo = New System.Windows.Forms.ComboBox
        Me.Month_groupbox = New System.Windows.Forms.GroupBox
        Me.Month_combo = New System.Windows.Forms.ComboBox
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.SimplyHomeDBDataSet = New SimplyHome.SimplyHomeDBDataSet
        Me.MyOutgoingItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyOutgoingItemsTableAdapter = New SimplyHome.SimplyHomeDBDataSetTableAdapters.myOutgoingItemsTableAdapter
        Me.MyIncomingItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyIncomingItemsTableAdapter = New SimplyHome.SimplyHomeDBDataSetTableAdapters.myIncomingItemsTableAdapter
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Year_groupbox.SuspendLayout()
        Me.Month_groupbox.SuspendLayout()
        CType(Me.SimplyHomeDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyOutgoingItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyIncomingItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer1)
        Me.SplitContainer1.Size = New System.Drawing.Size(691, 560)
        Me.SplitContainer1.SplitterDistance = 207
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Go_Button)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Year_groupbox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Month_groupbox)
        Me.SplitContainer2.Size = New System.Drawing.Size(207, 560)
        Me.SplitContainer2.SplitterDistance = 273
        Me.SplitContainer2.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.outgoing_rb)
        Me.GroupBox2.Controls.Add(Me.Incoming_rb)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 15)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(183, 101)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'outgoing_rb
        '
        Me.outgoing_rb.AutoSize = True
        Me.outgoing_rb.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.outgoing_rb.Location = New System.Drawing.Point(16, 53)
        Me.outgoing_rb.Name = "outgoing_rb"
        Me.outgoing_rb.Size = New System.Drawing.Size(57, 28)
        Me.outgoing_rb.TabIndex = 1
        Me.outgoing_rb.Text = "UIT"
        Me.outgoing_rb.UseVisualStyleBackColor = True
        '
        'Incoming_rb
        '
        Me.Incoming_rb.AutoSize = True
        Me.Incoming_rb.Checked = True
        Me.Incoming_rb.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Incoming_rb.Location = New System.Drawing.Point(16, 19)
        Me.Incoming_rb.Name = "Incoming_rb"
        Me.Incoming_rb.Size = New System.Drawing.Size(46, 28)
        Me.Incoming_rb.TabIndex = 0
        Me.Incoming_rb.TabStop = True
        Me.Incoming_rb.Text = "IN"
        Me.Incoming_rb.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.rb_yearly)
        Me.GroupBox1.Controls.Add(Me.rb_monthly)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 122)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(183, 101)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'rb_yearly
        '
        Me.rb_yearly.AutoSize = True
        Me.rb_yearly.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_yearly.Location = New System.Drawing.Point(16, 53)
        Me.rb_yearly.Name = "rb_yearly"
        Me.rb_yearly.Size = New System.Drawing.Size(93, 28)
        Me.rb_yearly.TabIndex = 1
        Me.rb_yearly.Text = "Jaarlijks"
        Me.rb_yearly.UseVisualStyleBackColor = True
        '
        'rb_monthly
        '
        Me.rb_monthly.AutoSize = True
        Me.rb_monthly.Checked = True
        Me.rb_monthly.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_monthly.Location = New System.Drawing.Point(16, 19)
        Me.rb_monthly.Name = "rb_monthly"
        Me.rb_monthly.Size = New System.Drawing.Size(127, 28)
        Me.rb_monthly.TabIndex = 0
        Me.rb_monthly.TabStop = True
        Me.rb_monthly.Text = "Maandelijks"
        Me.rb_monthly.UseVisualStyleBackColor = True
        '
        'Go_Button
        '
        Me.Go_Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Go_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Go_Button.Location = New System.Drawing.Point(12, 166)
        Me.Go_Button.Name = "Go_Button"
        Me.Go_Button.Size = New System.Drawing.Size(183, 59)
        Me.Go_Button.TabIndex = 2
        Me.Go_Button.Text = "START"
        Me.Go_Button.UseVisualStyleBackColor = True
        '
        'Year_groupbox
        '
        Me.Year_groupbox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Year_groupbox.Controls.Add(Me.Year_combo)
        Me.Year_groupbox.Location = New System.Drawing.Point(12, 87)
        Me.Year_groupbox.Name = "Year_groupbox"
        Me.Year_groupbox.Size = New System.Drawing.Size(183, 66)
        Me.Year_groupbox.TabIndex = 1
        Me.Year_groupbox.TabStop = False
        Me.Year_groupbox.Text = "Jaar"
        '
        'Year_combo
        '
        Me.Year_combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Year_combo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Year_combo.FormattingEnabled = True
        Me.Year_combo.Items.AddRange(New Object() {"1990", "1991", "1992", "1993", "1994", "1995", "1996", "1997", "1998", "1999", "2000", "2001", "2002", "2003", "2004", "2005", "2006", "2007", "2008", "2009", "2010", "2011", "2012", "2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030", "2031", "2032", "2033", "2034", "2035", "2036", "2037", "2038", "2039", "2040", "2041", "2042", "2043", "2044", "2045", "2046", "2047", "2048", "2049", "2050", "2051", "2052", "2053", "2054", "2055", "2056", "2057", "2058", "2059", "2060", "2061", "2062", "2063", "2064", "2065", "2066", "2067", "2068", "2069", "2070", "2071", "2072", "2073", "2074", "2075", "2076", "2077", "2078", "2079", "2080", "2081", "2082", "2083", "2084", "2085", "2086", "2087", "2088", "2089", "2090", "2091", "2092", "2093", "2094", "2095", "2096", "2097", "2098", "2099"})
        Me.Year_combo.Location = New System.Drawing.Point(6, 19)
        Me.Year_combo.Name = "Year_combo"
        Me.Year_combo.Size = New System.Drawing.Size(170, 32)
        Me.Year_combo.TabIndex = 1
        '
        'Month_groupbox
        '
        Me.Month_groupbox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Month_groupbox.Controls.Add(Me.Month_combo)
        Me.Month_groupbox.Location = New System.Drawing.Point(12, 17)
        Me.Month_groupbox.Name = "Month_groupbox"
        Me.Month_groupbox.Size = New System.Drawing.Size(183, 64)
        Me.Month_groupbox.TabIndex = 0
        Me.Month_groupbox.TabStop = False
        Me.Month_groupbox.Text = "Maand"
        '
        'Month_combo
        '
        Me.Month_combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Month_combo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Month_combo.FormattingEnabled = True
        Me.Month_combo.Items.AddRange(New Object() {"JANUARI", "FEBRUARI", "MAART", "APRIL", "MEI", "JUNI", "JULI", "AUGUSTUS", "SEPTEMBER", "OKTOBER", "NOVEMBER", "DECEMBER"})
        Me.Month_combo.Location = New System.Drawing.Point(6, 19)
        Me.Month_combo.Name = "Month_combo"
        Me.Month_combo.Size = New System.Drawing.Size(170, 32)
        Me.Month_combo.TabIndex = 0
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(480, 560)
        Me.ReportViewer1.TabIndex = 0
        '
        'SimplyHomeDBDataSet
        '
        Me.SimplyHomeDBDataSet.DataSetName = "SimplyHomeDBDataSet"
        Me.SimplyHomeDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MyOutgoingItemsBindingSource
        '
        Me.MyOutgoingItemsBindingSource.DataMember = "myOutgoingItems"
        Me.MyOutgoingItemsBindingSource.DataSource = Me.SimplyHomeDBDataSet
        '
        'MyOutgoingItemsTableAdapter
        '
        Me.MyOutgoingItemsTableAdapter.ClearBeforeFill = True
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
        'ReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(691, 560)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "ReportForm"
        Me.Text = "Rapport"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Year_groupbox.ResumeLayout(False)
        Me.Month_groupbox.ResumeLayout(False)
        CType(Me.SimplyHomeDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyOutgoingItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyIncomingItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rb_yearly As System.Windows.Forms.RadioButton
    Friend WithEvents rb_monthly As System.Windows.Forms.RadioButton
    Friend WithEvents Go_Button As System.Windows.Forms.Button
    Friend WithEvents Year_groupbox As System.Windows.Forms.GroupBox
    Friend WithEvents Month_groupbox As System.Windows.Forms.GroupBox
    Friend WithEvents Year_combo As System.Windows.Forms.ComboBox
    Friend WithEvents Month_combo As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents outgoing_rb As System.Windows.Forms.RadioButton
    Friend WithEvents Incoming_rb As System.Windows.Forms.RadioButton
    Friend WithEvents SimplyHomeDBDataSet As SimplyHome.SimplyHomeDBDataSet
    Friend WithEvents MyOutgoingItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MyOutgoingItemsTableAdapter As SimplyHome.SimplyHomeDBDataSetTableAdapters.myOutgoingItemsTableAdapter
    Friend WithEvents MyIncomingItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MyIncomingItemsTableAdapter As SimplyHome.SimplyHomeDBDataSetTableAdapters.myIncomingItemsTableAdapter
End Class
