<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHireNR
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim MCLabel As System.Windows.Forms.Label
        Dim PriceLabel As System.Windows.Forms.Label
        Dim JLDWLabel As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim SLLabel As System.Windows.Forms.Label
        Dim GuiGLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.HWXX1DataGridView = New System.Windows.Forms.DataGridView()
        Me.BHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPLXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPMCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GuiGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TXMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JLDWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HWXX1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet2 = New RentalInventory.drabeDexDataSet2()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BMTextBox = New System.Windows.Forms.TextBox()
        Me.MCTextBox = New System.Windows.Forms.TextBox()
        Me.SLTextBox = New System.Windows.Forms.TextBox()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.GuiGTextBox = New System.Windows.Forms.TextBox()
        Me.JLDWTextBox = New System.Windows.Forms.TextBox()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.HWXX1TableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.HWXX1TableAdapter()
        Me.HireNRTableAdapter1 = New RentalInventory.drabeDexDataSet2TableAdapters.HireNRTableAdapter()
        Me.DrabeDexDataSet21 = New RentalInventory.drabeDexDataSet2()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.QCLBKIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CK = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet11 = New RentalInventory.drabeDexDataSet11()
        Me.DataTable1TableAdapter = New RentalInventory.drabeDexDataSet11TableAdapters.DataTable1TableAdapter()
        Me.HireNR2TableAdapter1 = New RentalInventory.drabeDexDataSet2TableAdapters.HireNR2TableAdapter()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        MCLabel = New System.Windows.Forms.Label()
        PriceLabel = New System.Windows.Forms.Label()
        JLDWLabel = New System.Windows.Forms.Label()
        BMLabel = New System.Windows.Forms.Label()
        SLLabel = New System.Windows.Forms.Label()
        GuiGLabel = New System.Windows.Forms.Label()
        DescriLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.HWXX1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HWXX1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DrabeDexDataSet21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MCLabel
        '
        MCLabel.AutoSize = True
        MCLabel.Location = New System.Drawing.Point(329, 425)
        MCLabel.Name = "MCLabel"
        MCLabel.Size = New System.Drawing.Size(29, 12)
        MCLabel.TabIndex = 164
        MCLabel.Text = "名称"
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Location = New System.Drawing.Point(329, 452)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(29, 12)
        PriceLabel.TabIndex = 165
        PriceLabel.Text = "单价"
        '
        'JLDWLabel
        '
        JLDWLabel.AutoSize = True
        JLDWLabel.Location = New System.Drawing.Point(305, 479)
        JLDWLabel.Name = "JLDWLabel"
        JLDWLabel.Size = New System.Drawing.Size(53, 12)
        JLDWLabel.TabIndex = 166
        JLDWLabel.Text = "计量单位"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(26, 398)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(29, 12)
        BMLabel.TabIndex = 171
        BMLabel.Text = "编码"
        '
        'SLLabel
        '
        SLLabel.AutoSize = True
        SLLabel.Location = New System.Drawing.Point(13, 452)
        SLLabel.Name = "SLLabel"
        SLLabel.Size = New System.Drawing.Size(41, 12)
        SLLabel.TabIndex = 172
        SLLabel.Text = "序列号"
        '
        'GuiGLabel
        '
        GuiGLabel.AutoSize = True
        GuiGLabel.Location = New System.Drawing.Point(26, 479)
        GuiGLabel.Name = "GuiGLabel"
        GuiGLabel.Size = New System.Drawing.Size(29, 12)
        GuiGLabel.TabIndex = 173
        GuiGLabel.Text = "规格"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(26, 506)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 174
        DescriLabel.Text = "备注"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(26, 425)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(29, 12)
        Label1.TabIndex = 176
        Label1.Text = "类型"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(6, 222)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(77, 12)
        Label2.TabIndex = 178
        Label2.Text = "当前可用器材"
        '
        'HWXX1DataGridView
        '
        Me.HWXX1DataGridView.AllowUserToAddRows = False
        Me.HWXX1DataGridView.AutoGenerateColumns = False
        Me.HWXX1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HWXX1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BHDataGridViewTextBoxColumn, Me.CPLXDataGridViewTextBoxColumn, Me.CPMCDataGridViewTextBoxColumn, Me.GuiGDataGridViewTextBoxColumn, Me.TXMDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.JLDWDataGridViewTextBoxColumn})
        Me.HWXX1DataGridView.DataSource = Me.HWXX1BindingSource
        Me.HWXX1DataGridView.Location = New System.Drawing.Point(0, 51)
        Me.HWXX1DataGridView.Name = "HWXX1DataGridView"
        Me.HWXX1DataGridView.ReadOnly = True
        Me.HWXX1DataGridView.RowHeadersWidth = 51
        Me.HWXX1DataGridView.RowTemplate.Height = 23
        Me.HWXX1DataGridView.Size = New System.Drawing.Size(558, 159)
        Me.HWXX1DataGridView.TabIndex = 169
        '
        'BHDataGridViewTextBoxColumn
        '
        Me.BHDataGridViewTextBoxColumn.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn.HeaderText = "编码"
        Me.BHDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.BHDataGridViewTextBoxColumn.Name = "BHDataGridViewTextBoxColumn"
        Me.BHDataGridViewTextBoxColumn.ReadOnly = True
        Me.BHDataGridViewTextBoxColumn.Width = 80
        '
        'CPLXDataGridViewTextBoxColumn
        '
        Me.CPLXDataGridViewTextBoxColumn.DataPropertyName = "CPLX"
        Me.CPLXDataGridViewTextBoxColumn.HeaderText = "类型"
        Me.CPLXDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CPLXDataGridViewTextBoxColumn.Name = "CPLXDataGridViewTextBoxColumn"
        Me.CPLXDataGridViewTextBoxColumn.ReadOnly = True
        Me.CPLXDataGridViewTextBoxColumn.Width = 80
        '
        'CPMCDataGridViewTextBoxColumn
        '
        Me.CPMCDataGridViewTextBoxColumn.DataPropertyName = "CPMC"
        Me.CPMCDataGridViewTextBoxColumn.HeaderText = "名称"
        Me.CPMCDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CPMCDataGridViewTextBoxColumn.Name = "CPMCDataGridViewTextBoxColumn"
        Me.CPMCDataGridViewTextBoxColumn.ReadOnly = True
        Me.CPMCDataGridViewTextBoxColumn.Width = 80
        '
        'GuiGDataGridViewTextBoxColumn
        '
        Me.GuiGDataGridViewTextBoxColumn.DataPropertyName = "GuiG"
        Me.GuiGDataGridViewTextBoxColumn.HeaderText = "规格"
        Me.GuiGDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.GuiGDataGridViewTextBoxColumn.Name = "GuiGDataGridViewTextBoxColumn"
        Me.GuiGDataGridViewTextBoxColumn.ReadOnly = True
        Me.GuiGDataGridViewTextBoxColumn.Width = 70
        '
        'TXMDataGridViewTextBoxColumn
        '
        Me.TXMDataGridViewTextBoxColumn.DataPropertyName = "TXM"
        Me.TXMDataGridViewTextBoxColumn.HeaderText = "拼音简码"
        Me.TXMDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.TXMDataGridViewTextBoxColumn.Name = "TXMDataGridViewTextBoxColumn"
        Me.TXMDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "租金"
        Me.PriceDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        Me.PriceDataGridViewTextBoxColumn.ReadOnly = True
        Me.PriceDataGridViewTextBoxColumn.Width = 70
        '
        'JLDWDataGridViewTextBoxColumn
        '
        Me.JLDWDataGridViewTextBoxColumn.DataPropertyName = "JLDW"
        Me.JLDWDataGridViewTextBoxColumn.HeaderText = "计量单位"
        Me.JLDWDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.JLDWDataGridViewTextBoxColumn.Name = "JLDWDataGridViewTextBoxColumn"
        Me.JLDWDataGridViewTextBoxColumn.ReadOnly = True
        Me.JLDWDataGridViewTextBoxColumn.Width = 125
        '
        'HWXX1BindingSource
        '
        Me.HWXX1BindingSource.DataMember = "HWXX1"
        Me.HWXX1BindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'DrabeDexDataSet2
        '
        Me.DrabeDexDataSet2.DataSetName = "drabeDexDataSet2"
        Me.DrabeDexDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(568, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 170
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 45)
        Me.ToolStripLabel1.Text = "查询条件"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "物品类型", "物品名称", "计量单位"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(101, 48)
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox2.DropDownWidth = 55
        Me.ToolStripComboBox2.Items.AddRange(New Object() {">", ">=", "=", "<", "<="})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(75, 48)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 48)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.Sherlock
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources.appico
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton9.Text = "关闭"
        Me.ToolStripButton9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(369, 532)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 167
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(455, 532)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 168
        Me.Button2.Text = "关闭"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'BMTextBox
        '
        Me.BMTextBox.Enabled = False
        Me.BMTextBox.Location = New System.Drawing.Point(62, 395)
        Me.BMTextBox.Name = "BMTextBox"
        Me.BMTextBox.Size = New System.Drawing.Size(222, 21)
        Me.BMTextBox.TabIndex = 157
        '
        'MCTextBox
        '
        Me.MCTextBox.Enabled = False
        Me.MCTextBox.Location = New System.Drawing.Point(365, 422)
        Me.MCTextBox.Name = "MCTextBox"
        Me.MCTextBox.Size = New System.Drawing.Size(185, 21)
        Me.MCTextBox.TabIndex = 158
        '
        'SLTextBox
        '
        Me.SLTextBox.Enabled = False
        Me.SLTextBox.Location = New System.Drawing.Point(62, 449)
        Me.SLTextBox.Name = "SLTextBox"
        Me.SLTextBox.Size = New System.Drawing.Size(222, 21)
        Me.SLTextBox.TabIndex = 159
        '
        'PriceTextBox
        '
        Me.PriceTextBox.Location = New System.Drawing.Point(365, 449)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(185, 21)
        Me.PriceTextBox.TabIndex = 160
        '
        'GuiGTextBox
        '
        Me.GuiGTextBox.Enabled = False
        Me.GuiGTextBox.Location = New System.Drawing.Point(62, 476)
        Me.GuiGTextBox.Name = "GuiGTextBox"
        Me.GuiGTextBox.Size = New System.Drawing.Size(222, 21)
        Me.GuiGTextBox.TabIndex = 161
        '
        'JLDWTextBox
        '
        Me.JLDWTextBox.Enabled = False
        Me.JLDWTextBox.Location = New System.Drawing.Point(364, 476)
        Me.JLDWTextBox.Name = "JLDWTextBox"
        Me.JLDWTextBox.Size = New System.Drawing.Size(185, 21)
        Me.JLDWTextBox.TabIndex = 162
        '
        'DescriTextBox
        '
        Me.DescriTextBox.Location = New System.Drawing.Point(63, 503)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(487, 21)
        Me.DescriTextBox.TabIndex = 163
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(62, 422)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(222, 21)
        Me.TextBox1.TabIndex = 175
        '
        'HWXX1TableAdapter
        '
        Me.HWXX1TableAdapter.ClearBeforeFill = True
        '
        'HireNRTableAdapter1
        '
        Me.HireNRTableAdapter1.ClearBeforeFill = True
        '
        'DrabeDexDataSet21
        '
        Me.DrabeDexDataSet21.DataSetName = "drabeDexDataSet2"
        Me.DrabeDexDataSet21.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.QCLBKIDDataGridViewTextBoxColumn, Me.SerialNumberDataGridViewTextBoxColumn, Me.CK, Me.StatusDataGridViewTextBoxColumn, Me.DescriDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.DataTable1BindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(0, 247)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 51
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(558, 125)
        Me.DataGridView1.TabIndex = 177
        '
        'QCLBKIDDataGridViewTextBoxColumn
        '
        Me.QCLBKIDDataGridViewTextBoxColumn.DataPropertyName = "QCLBKID"
        Me.QCLBKIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.QCLBKIDDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QCLBKIDDataGridViewTextBoxColumn.Name = "QCLBKIDDataGridViewTextBoxColumn"
        Me.QCLBKIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.QCLBKIDDataGridViewTextBoxColumn.Width = 50
        '
        'SerialNumberDataGridViewTextBoxColumn
        '
        Me.SerialNumberDataGridViewTextBoxColumn.DataPropertyName = "SerialNumber"
        Me.SerialNumberDataGridViewTextBoxColumn.HeaderText = "序列号"
        Me.SerialNumberDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SerialNumberDataGridViewTextBoxColumn.Name = "SerialNumberDataGridViewTextBoxColumn"
        Me.SerialNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.SerialNumberDataGridViewTextBoxColumn.Width = 125
        '
        'CK
        '
        Me.CK.DataPropertyName = "CK"
        Me.CK.HeaderText = "仓库"
        Me.CK.MinimumWidth = 6
        Me.CK.Name = "CK"
        Me.CK.ReadOnly = True
        Me.CK.Width = 125
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "当前状态"
        Me.StatusDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        Me.StatusDataGridViewTextBoxColumn.Width = 125
        '
        'DescriDataGridViewTextBoxColumn
        '
        Me.DescriDataGridViewTextBoxColumn.DataPropertyName = "Descri"
        Me.DescriDataGridViewTextBoxColumn.HeaderText = "备注"
        Me.DescriDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DescriDataGridViewTextBoxColumn.Name = "DescriDataGridViewTextBoxColumn"
        Me.DescriDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescriDataGridViewTextBoxColumn.Width = 125
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.DrabeDexDataSet11
        '
        'DrabeDexDataSet11
        '
        Me.DrabeDexDataSet11.DataSetName = "drabeDexDataSet11"
        Me.DrabeDexDataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'HireNR2TableAdapter1
        '
        Me.HireNR2TableAdapter1.ClearBeforeFill = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "HireNR2"
        Me.BindingSource1.DataSource = Me.DrabeDexDataSet2
        '
        'frmHireNR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(568, 565)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(BMLabel)
        Me.Controls.Add(SLLabel)
        Me.Controls.Add(GuiGLabel)
        Me.Controls.Add(DescriLabel)
        Me.Controls.Add(Me.HWXX1DataGridView)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(MCLabel)
        Me.Controls.Add(PriceLabel)
        Me.Controls.Add(JLDWLabel)
        Me.Controls.Add(Me.BMTextBox)
        Me.Controls.Add(Me.MCTextBox)
        Me.Controls.Add(Me.SLTextBox)
        Me.Controls.Add(Me.PriceTextBox)
        Me.Controls.Add(Me.GuiGTextBox)
        Me.Controls.Add(Me.JLDWTextBox)
        Me.Controls.Add(Me.DescriTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHireNR"
        Me.ShowIcon = False
        Me.Text = "添加"
        CType(Me.HWXX1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HWXX1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DrabeDexDataSet21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HWXX1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GuiGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JLDWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DrabeDexDataSet2 As RentalInventory.drabeDexDataSet2
    Friend WithEvents HWXX1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HWXX1TableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.HWXX1TableAdapter
    Friend WithEvents HireNRTableAdapter1 As RentalInventory.drabeDexDataSet2TableAdapters.HireNRTableAdapter
    Friend WithEvents DrabeDexDataSet21 As RentalInventory.drabeDexDataSet2
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataTable1TableAdapter As RentalInventory.drabeDexDataSet11TableAdapters.DataTable1TableAdapter
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrabeDexDataSet11 As RentalInventory.drabeDexDataSet11
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents QCLBKIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CK As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CPLXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CPMCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GuiGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JLDWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HireNR2TableAdapter1 As RentalInventory.drabeDexDataSet2TableAdapters.HireNR2TableAdapter
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
End Class
