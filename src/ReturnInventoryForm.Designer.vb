<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReturnInventoryForm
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
        Dim Label1 As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim SLLabel As System.Windows.Forms.Label
        Dim GuiGLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim MCLabel As System.Windows.Forms.Label
        Dim JLDWLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim CKLabel As System.Windows.Forms.Label
        Dim JBRLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.HireTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.HireTableAdapter()
        Me.DrabeDexDataSet2 = New RentalInventory.drabeDexDataSet2()
        Me.HireBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.HireIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KHMCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JBRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SFZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JFFSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKFSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YaJinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.HireghNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet6 = New RentalInventory.drabeDexDataSet6()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.MCTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.CKComboBox = New System.Windows.Forms.ComboBox()
        Me.JBRComboBox = New System.Windows.Forms.ComboBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.KCZNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet3 = New RentalInventory.drabeDexDataSet3()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.DQKCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.KCZBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BMTextBox = New System.Windows.Forms.TextBox()
        Me.SLTextBox = New System.Windows.Forms.TextBox()
        Me.GuiGTextBox = New System.Windows.Forms.TextBox()
        Me.JLDWTextBox = New System.Windows.Forms.TextBox()
        Me.HireghNRTableAdapter = New RentalInventory.drabeDexDataSet6TableAdapters.HireghNRTableAdapter()
        Me.KCZTableAdapter = New RentalInventory.drabeDexDataSet3TableAdapters.KCZTableAdapter()
        Me.DQKCTableAdapter = New RentalInventory.drabeDexDataSet3TableAdapters.DQKCTableAdapter()
        Me.KCZNRTableAdapter = New RentalInventory.drabeDexDataSet3TableAdapters.KCZNRTableAdapter()
        Me.DgVprint1 = New VBprinter.DGVprint(Me.components)
        Me.HireghNRIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GHSJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockInTimeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descri = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Label1 = New System.Windows.Forms.Label()
        BMLabel = New System.Windows.Forms.Label()
        SLLabel = New System.Windows.Forms.Label()
        GuiGLabel = New System.Windows.Forms.Label()
        DescriLabel = New System.Windows.Forms.Label()
        MCLabel = New System.Windows.Forms.Label()
        JLDWLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CKLabel = New System.Windows.Forms.Label()
        JBRLabel = New System.Windows.Forms.Label()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireghNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KCZNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DQKCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KCZBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(38, 44)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(29, 12)
        Label1.TabIndex = 194
        Label1.Text = "类型"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(38, 17)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(29, 12)
        BMLabel.TabIndex = 189
        BMLabel.Text = "编码"
        '
        'SLLabel
        '
        SLLabel.AutoSize = True
        SLLabel.Location = New System.Drawing.Point(27, 98)
        SLLabel.Name = "SLLabel"
        SLLabel.Size = New System.Drawing.Size(41, 12)
        SLLabel.TabIndex = 190
        SLLabel.Text = "序列号"
        '
        'GuiGLabel
        '
        GuiGLabel.AutoSize = True
        GuiGLabel.Location = New System.Drawing.Point(38, 71)
        GuiGLabel.Name = "GuiGLabel"
        GuiGLabel.Size = New System.Drawing.Size(29, 12)
        GuiGLabel.TabIndex = 191
        GuiGLabel.Text = "规格"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(40, 177)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 192
        DescriLabel.Text = "备注"
        '
        'MCLabel
        '
        MCLabel.AutoSize = True
        MCLabel.Location = New System.Drawing.Point(273, 44)
        MCLabel.Name = "MCLabel"
        MCLabel.Size = New System.Drawing.Size(29, 12)
        MCLabel.TabIndex = 184
        MCLabel.Text = "名称"
        '
        'JLDWLabel
        '
        JLDWLabel.AutoSize = True
        JLDWLabel.Location = New System.Drawing.Point(249, 71)
        JLDWLabel.Name = "JLDWLabel"
        JLDWLabel.Size = New System.Drawing.Size(53, 12)
        JLDWLabel.TabIndex = 186
        JLDWLabel.Text = "计量单位"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(13, 275)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(53, 12)
        Label2.TabIndex = 196
        Label2.Text = "清点数量"
        Label2.Visible = False
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(248, 125)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(53, 12)
        Label3.TabIndex = 197
        Label3.Text = "入库时间"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(16, 125)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(53, 12)
        Label4.TabIndex = 199
        Label4.Text = "归还时间"
        '
        'CKLabel
        '
        CKLabel.AutoSize = True
        CKLabel.Location = New System.Drawing.Point(38, 151)
        CKLabel.Name = "CKLabel"
        CKLabel.Size = New System.Drawing.Size(29, 12)
        CKLabel.TabIndex = 205
        CKLabel.Text = "仓库"
        '
        'JBRLabel
        '
        JBRLabel.AutoSize = True
        JBRLabel.Location = New System.Drawing.Point(260, 151)
        JBRLabel.Name = "JBRLabel"
        JBRLabel.Size = New System.Drawing.Size(41, 12)
        JBRLabel.TabIndex = 206
        JBRLabel.Text = "经办人"
        '
        'HireTableAdapter
        '
        Me.HireTableAdapter.ClearBeforeFill = True
        '
        'DrabeDexDataSet2
        '
        Me.DrabeDexDataSet2.DataSetName = "drabeDexDataSet2"
        Me.DrabeDexDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HireBindingSource
        '
        Me.HireBindingSource.DataMember = "Hire"
        Me.HireBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1188, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 75
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources.Stylewriter_2
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton3.Text = "报表"
        Me.ToolStripButton3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 48)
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
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "合同单编号", "客户名称"})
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
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(60, 48)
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
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 48)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1188, 514)
        Me.SplitContainer1.SplitterDistance = 161
        Me.SplitContainer1.TabIndex = 76
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HireIDDataGridViewTextBoxColumn, Me.BHDataGridViewTextBoxColumn, Me.KHMCDataGridViewTextBoxColumn, Me.JBRDataGridViewTextBoxColumn, Me.SFZDataGridViewTextBoxColumn, Me.PhoneDataGridViewTextBoxColumn, Me.DateOnDataGridViewTextBoxColumn, Me.DateOffDataGridViewTextBoxColumn, Me.JFFSDataGridViewTextBoxColumn, Me.FKFSDataGridViewTextBoxColumn, Me.YaJinDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.DescriDataGridViewTextBoxColumn, Me.CustomerCodeColumn})
        Me.DataGridView1.DataSource = Me.HireBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(1188, 161)
        Me.DataGridView1.TabIndex = 3
        '
        'HireIDDataGridViewTextBoxColumn
        '
        Me.HireIDDataGridViewTextBoxColumn.DataPropertyName = "HireID"
        Me.HireIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.HireIDDataGridViewTextBoxColumn.Name = "HireIDDataGridViewTextBoxColumn"
        Me.HireIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.HireIDDataGridViewTextBoxColumn.Width = 50
        '
        'BHDataGridViewTextBoxColumn
        '
        Me.BHDataGridViewTextBoxColumn.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn.HeaderText = "合同编号"
        Me.BHDataGridViewTextBoxColumn.Name = "BHDataGridViewTextBoxColumn"
        Me.BHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KHMCDataGridViewTextBoxColumn
        '
        Me.KHMCDataGridViewTextBoxColumn.DataPropertyName = "KHMC"
        Me.KHMCDataGridViewTextBoxColumn.HeaderText = "客户名称"
        Me.KHMCDataGridViewTextBoxColumn.Name = "KHMCDataGridViewTextBoxColumn"
        Me.KHMCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JBRDataGridViewTextBoxColumn
        '
        Me.JBRDataGridViewTextBoxColumn.DataPropertyName = "JBR"
        Me.JBRDataGridViewTextBoxColumn.HeaderText = "联系人"
        Me.JBRDataGridViewTextBoxColumn.Name = "JBRDataGridViewTextBoxColumn"
        Me.JBRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SFZDataGridViewTextBoxColumn
        '
        Me.SFZDataGridViewTextBoxColumn.DataPropertyName = "SFZ"
        Me.SFZDataGridViewTextBoxColumn.HeaderText = "证件号码"
        Me.SFZDataGridViewTextBoxColumn.Name = "SFZDataGridViewTextBoxColumn"
        Me.SFZDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PhoneDataGridViewTextBoxColumn
        '
        Me.PhoneDataGridViewTextBoxColumn.DataPropertyName = "Phone"
        Me.PhoneDataGridViewTextBoxColumn.HeaderText = "联系电话"
        Me.PhoneDataGridViewTextBoxColumn.Name = "PhoneDataGridViewTextBoxColumn"
        Me.PhoneDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateOnDataGridViewTextBoxColumn
        '
        Me.DateOnDataGridViewTextBoxColumn.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn.HeaderText = "租赁时间"
        Me.DateOnDataGridViewTextBoxColumn.Name = "DateOnDataGridViewTextBoxColumn"
        Me.DateOnDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateOffDataGridViewTextBoxColumn
        '
        Me.DateOffDataGridViewTextBoxColumn.DataPropertyName = "DateOff"
        Me.DateOffDataGridViewTextBoxColumn.HeaderText = "归还时间"
        Me.DateOffDataGridViewTextBoxColumn.Name = "DateOffDataGridViewTextBoxColumn"
        Me.DateOffDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JFFSDataGridViewTextBoxColumn
        '
        Me.JFFSDataGridViewTextBoxColumn.DataPropertyName = "JFFS"
        Me.JFFSDataGridViewTextBoxColumn.HeaderText = "计费方式"
        Me.JFFSDataGridViewTextBoxColumn.Name = "JFFSDataGridViewTextBoxColumn"
        Me.JFFSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FKFSDataGridViewTextBoxColumn
        '
        Me.FKFSDataGridViewTextBoxColumn.DataPropertyName = "FKFS"
        Me.FKFSDataGridViewTextBoxColumn.HeaderText = "付款方式"
        Me.FKFSDataGridViewTextBoxColumn.Name = "FKFSDataGridViewTextBoxColumn"
        Me.FKFSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'YaJinDataGridViewTextBoxColumn
        '
        Me.YaJinDataGridViewTextBoxColumn.DataPropertyName = "YaJin"
        Me.YaJinDataGridViewTextBoxColumn.HeaderText = "押金"
        Me.YaJinDataGridViewTextBoxColumn.Name = "YaJinDataGridViewTextBoxColumn"
        Me.YaJinDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "日租金"
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        Me.PriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "状态"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DescriDataGridViewTextBoxColumn
        '
        Me.DescriDataGridViewTextBoxColumn.DataPropertyName = "Descri"
        Me.DescriDataGridViewTextBoxColumn.HeaderText = "备注"
        Me.DescriDataGridViewTextBoxColumn.Name = "DescriDataGridViewTextBoxColumn"
        Me.DescriDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CustomerCodeColumn
        '
        Me.CustomerCodeColumn.DataPropertyName = "KHBH"
        Me.CustomerCodeColumn.HeaderText = "客户编号"
        Me.CustomerCodeColumn.Name = "KHBH"
        Me.CustomerCodeColumn.ReadOnly = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.DataGridView2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.DescriTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.MCTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TextBox8)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TextBox7)
        Me.SplitContainer2.Panel2.Controls.Add(Me.CKComboBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.JBRComboBox)
        Me.SplitContainer2.Panel2.Controls.Add(CKLabel)
        Me.SplitContainer2.Panel2.Controls.Add(JBRLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TextBox6)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TextBox5)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TextBox4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TextBox3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.DateTimePicker2)
        Me.SplitContainer2.Panel2.Controls.Add(Label4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.DateTimePicker1)
        Me.SplitContainer2.Panel2.Controls.Add(Label3)
        Me.SplitContainer2.Panel2.Controls.Add(Label2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TextBox2)
        Me.SplitContainer2.Panel2.Controls.Add(Label1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TextBox1)
        Me.SplitContainer2.Panel2.Controls.Add(BMLabel)
        Me.SplitContainer2.Panel2.Controls.Add(SLLabel)
        Me.SplitContainer2.Panel2.Controls.Add(GuiGLabel)
        Me.SplitContainer2.Panel2.Controls.Add(DescriLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button2)
        Me.SplitContainer2.Panel2.Controls.Add(MCLabel)
        Me.SplitContainer2.Panel2.Controls.Add(JLDWLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.BMTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.SLTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.GuiGTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.JLDWTextBox)
        Me.SplitContainer2.Size = New System.Drawing.Size(1188, 349)
        Me.SplitContainer2.SplitterDistance = 669
        Me.SplitContainer2.TabIndex = 0
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HireghNRIDDataGridViewTextBoxColumn, Me.BMDataGridViewTextBoxColumn, Me.LXDataGridViewTextBoxColumn, Me.MCDataGridViewTextBoxColumn, Me.GGDataGridViewTextBoxColumn, Me.DWDataGridViewTextBoxColumn, Me.GHSJDataGridViewTextBoxColumn, Me.SLDataGridViewTextBoxColumn, Me.StockInTimeColumn, Me.Descri})
        Me.DataGridView2.DataSource = Me.HireghNRBindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowTemplate.Height = 23
        Me.DataGridView2.Size = New System.Drawing.Size(669, 349)
        Me.DataGridView2.TabIndex = 0
        '
        'HireghNRBindingSource
        '
        Me.HireghNRBindingSource.DataMember = "HireghNR"
        Me.HireghNRBindingSource.DataSource = Me.DrabeDexDataSet6
        '
        'DrabeDexDataSet6
        '
        Me.DrabeDexDataSet6.DataSetName = "drabeDexDataSet6"
        Me.DrabeDexDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(402, 212)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 24)
        Me.Button4.TabIndex = 237
        Me.Button4.Text = "打印"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'DescriTextBox
        '
        Me.DescriTextBox.Location = New System.Drawing.Point(76, 174)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(418, 21)
        Me.DescriTextBox.TabIndex = 183
        '
        'MCTextBox
        '
        Me.MCTextBox.Enabled = False
        Me.MCTextBox.Location = New System.Drawing.Point(309, 41)
        Me.MCTextBox.Name = "MCTextBox"
        Me.MCTextBox.Size = New System.Drawing.Size(185, 21)
        Me.MCTextBox.TabIndex = 178
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(412, 41)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(65, 21)
        Me.TextBox8.TabIndex = 210
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(198, 174)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(52, 21)
        Me.TextBox7.TabIndex = 209
        '
        'CKComboBox
        '
        Me.CKComboBox.FormattingEnabled = True
        Me.CKComboBox.Location = New System.Drawing.Point(76, 148)
        Me.CKComboBox.Name = "CKComboBox"
        Me.CKComboBox.Size = New System.Drawing.Size(161, 20)
        Me.CKComboBox.TabIndex = 208
        '
        'JBRComboBox
        '
        Me.JBRComboBox.FormattingEnabled = True
        Me.JBRComboBox.Location = New System.Drawing.Point(308, 148)
        Me.JBRComboBox.Name = "JBRComboBox"
        Me.JBRComboBox.Size = New System.Drawing.Size(185, 20)
        Me.JBRComboBox.TabIndex = 207
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KCZNRBindingSource, "BH", True))
        Me.TextBox6.Location = New System.Drawing.Point(250, 174)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(56, 21)
        Me.TextBox6.TabIndex = 204
        '
        'KCZNRBindingSource
        '
        Me.KCZNRBindingSource.DataMember = "KCZNR"
        Me.KCZNRBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'DrabeDexDataSet3
        '
        Me.DrabeDexDataSet3.DataSetName = "drabeDexDataSet3"
        Me.DrabeDexDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DQKCBindingSource, "BH", True))
        Me.TextBox5.Location = New System.Drawing.Point(120, 174)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(59, 21)
        Me.TextBox5.TabIndex = 203
        '
        'DQKCBindingSource
        '
        Me.DQKCBindingSource.DataMember = "DQKC"
        Me.DQKCBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KCZBindingSource, "KCZID", True))
        Me.TextBox4.Location = New System.Drawing.Point(86, 174)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(47, 21)
        Me.TextBox4.TabIndex = 202
        '
        'KCZBindingSource
        '
        Me.KCZBindingSource.DataMember = "KCZ"
        Me.KCZBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(330, 41)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(51, 21)
        Me.TextBox3.TabIndex = 201
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(76, 121)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(160, 21)
        Me.DateTimePicker2.TabIndex = 200
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(308, 121)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(185, 21)
        Me.DateTimePicker1.TabIndex = 198
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(74, 272)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 21)
        Me.TextBox2.TabIndex = 195
        Me.TextBox2.Text = "1"
        Me.TextBox2.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(74, 41)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(162, 21)
        Me.TextBox1.TabIndex = 193
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(231, 212)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 187
        Me.Button1.Text = "清点入库"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(317, 212)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 188
        Me.Button2.Text = "离开"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'BMTextBox
        '
        Me.BMTextBox.Enabled = False
        Me.BMTextBox.Location = New System.Drawing.Point(74, 14)
        Me.BMTextBox.Name = "BMTextBox"
        Me.BMTextBox.Size = New System.Drawing.Size(162, 21)
        Me.BMTextBox.TabIndex = 177
        '
        'SLTextBox
        '
        Me.SLTextBox.Enabled = False
        Me.SLTextBox.Location = New System.Drawing.Point(75, 95)
        Me.SLTextBox.Name = "SLTextBox"
        Me.SLTextBox.Size = New System.Drawing.Size(162, 21)
        Me.SLTextBox.TabIndex = 179
        '
        'GuiGTextBox
        '
        Me.GuiGTextBox.Enabled = False
        Me.GuiGTextBox.Location = New System.Drawing.Point(74, 68)
        Me.GuiGTextBox.Name = "GuiGTextBox"
        Me.GuiGTextBox.Size = New System.Drawing.Size(162, 21)
        Me.GuiGTextBox.TabIndex = 181
        '
        'JLDWTextBox
        '
        Me.JLDWTextBox.Enabled = False
        Me.JLDWTextBox.Location = New System.Drawing.Point(308, 68)
        Me.JLDWTextBox.Name = "JLDWTextBox"
        Me.JLDWTextBox.Size = New System.Drawing.Size(185, 21)
        Me.JLDWTextBox.TabIndex = 182
        '
        'HireghNRTableAdapter
        '
        Me.HireghNRTableAdapter.ClearBeforeFill = True
        '
        'KCZTableAdapter
        '
        Me.KCZTableAdapter.ClearBeforeFill = True
        '
        'DQKCTableAdapter
        '
        Me.DQKCTableAdapter.ClearBeforeFill = True
        '
        'KCZNRTableAdapter
        '
        Me.KCZNRTableAdapter.ClearBeforeFill = True
        '
        'DgVprint1
        '
        Me.DgVprint1.Alignment = System.Drawing.StringAlignment.Center
        Me.DgVprint1.AutoFormat = True
        Me.DgVprint1.AutoResizeRowHeight = False
        Me.DgVprint1.Border = "1111"
        Me.DgVprint1.Columns = 2
        Me.DgVprint1.ColumnSpace = 50.0!
        Me.DgVprint1.DefaultColor = System.Drawing.Color.Black
        Me.DgVprint1.DocuMentName = ""
        Me.DgVprint1.FixedCols = 1
        Me.DgVprint1.GridColor = System.Drawing.Color.Black
        Me.DgVprint1.LastPageMode = True
        Me.DgVprint1.LineSpace = 100.0!
        Me.DgVprint1.MainTitle = "表格主标题"
        Me.DgVprint1.MainTitleFont = New System.Drawing.Font("黑体", 16.0!, System.Drawing.FontStyle.Bold)
        Me.DgVprint1.MinFontSize = 6.0!
        Me.DgVprint1.PageFooterColor = System.Drawing.Color.Black
        Me.DgVprint1.PageFooterFont = New System.Drawing.Font("华文行楷", 9.0!)
        Me.DgVprint1.PageFooterLeft = Nothing
        Me.DgVprint1.PageFooterRight = Nothing
        Me.DgVprint1.PageHeaderColor = System.Drawing.Color.Black
        Me.DgVprint1.PageHeaderFont = New System.Drawing.Font("华文行楷", 9.0!)
        Me.DgVprint1.PageHeaderLeft = Nothing
        Me.DgVprint1.PageHeaderMiddle = Nothing
        Me.DgVprint1.PageHeaderRight = Nothing
        Me.DgVprint1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.DgVprint1.PaperLandscape = False
        Me.DgVprint1.PaperMargins = New System.Drawing.Printing.Margins(254, 254, 254, 254)
        Me.DgVprint1.PrintBackColor = True
        Me.DgVprint1.PrintTitlePerPage = True
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.D12
        Me.DgVprint1.PrintZero = False
        Me.DgVprint1.SubTitle = ""
        Me.DgVprint1.SubTitleFont = New System.Drawing.Font("宋体", 12.0!)
        Me.DgVprint1.TableFooterFont = New System.Drawing.Font("宋体", 10.0!)
        Me.DgVprint1.TableFooterLeft = Nothing
        Me.DgVprint1.TableFooterMiddle = Nothing
        Me.DgVprint1.TableFooterRight = Nothing
        Me.DgVprint1.TableHeaderFont = New System.Drawing.Font("宋体", 10.0!)
        Me.DgVprint1.TableHeaderLeft = Nothing
        Me.DgVprint1.TableHeaderMiddle = Nothing
        Me.DgVprint1.TableHeaderRight = Nothing
        Me.DgVprint1.ZoomToPaperWidth = True
        '
        'HireghNRIDDataGridViewTextBoxColumn
        '
        Me.HireghNRIDDataGridViewTextBoxColumn.DataPropertyName = "HireghNRID"
        Me.HireghNRIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.HireghNRIDDataGridViewTextBoxColumn.Name = "HireghNRIDDataGridViewTextBoxColumn"
        Me.HireghNRIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.HireghNRIDDataGridViewTextBoxColumn.Width = 50
        '
        'BMDataGridViewTextBoxColumn
        '
        Me.BMDataGridViewTextBoxColumn.DataPropertyName = "BM"
        Me.BMDataGridViewTextBoxColumn.HeaderText = "编码"
        Me.BMDataGridViewTextBoxColumn.Name = "BMDataGridViewTextBoxColumn"
        Me.BMDataGridViewTextBoxColumn.ReadOnly = True
        Me.BMDataGridViewTextBoxColumn.Width = 80
        '
        'LXDataGridViewTextBoxColumn
        '
        Me.LXDataGridViewTextBoxColumn.DataPropertyName = "LX"
        Me.LXDataGridViewTextBoxColumn.HeaderText = "类型"
        Me.LXDataGridViewTextBoxColumn.Name = "LXDataGridViewTextBoxColumn"
        Me.LXDataGridViewTextBoxColumn.ReadOnly = True
        Me.LXDataGridViewTextBoxColumn.Width = 80
        '
        'MCDataGridViewTextBoxColumn
        '
        Me.MCDataGridViewTextBoxColumn.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn.HeaderText = "名称"
        Me.MCDataGridViewTextBoxColumn.Name = "MCDataGridViewTextBoxColumn"
        Me.MCDataGridViewTextBoxColumn.ReadOnly = True
        Me.MCDataGridViewTextBoxColumn.Width = 80
        '
        'GGDataGridViewTextBoxColumn
        '
        Me.GGDataGridViewTextBoxColumn.DataPropertyName = "GG"
        Me.GGDataGridViewTextBoxColumn.HeaderText = "规格"
        Me.GGDataGridViewTextBoxColumn.Name = "GGDataGridViewTextBoxColumn"
        Me.GGDataGridViewTextBoxColumn.ReadOnly = True
        Me.GGDataGridViewTextBoxColumn.Width = 80
        '
        'DWDataGridViewTextBoxColumn
        '
        Me.DWDataGridViewTextBoxColumn.DataPropertyName = "DW"
        Me.DWDataGridViewTextBoxColumn.HeaderText = "计量单位"
        Me.DWDataGridViewTextBoxColumn.Name = "DWDataGridViewTextBoxColumn"
        Me.DWDataGridViewTextBoxColumn.ReadOnly = True
        Me.DWDataGridViewTextBoxColumn.Width = 80
        '
        'GHSJDataGridViewTextBoxColumn
        '
        Me.GHSJDataGridViewTextBoxColumn.DataPropertyName = "GHSJ"
        Me.GHSJDataGridViewTextBoxColumn.HeaderText = "归还时间"
        Me.GHSJDataGridViewTextBoxColumn.Name = "GHSJDataGridViewTextBoxColumn"
        Me.GHSJDataGridViewTextBoxColumn.ReadOnly = True
        Me.GHSJDataGridViewTextBoxColumn.Width = 80
        '
        'SLDataGridViewTextBoxColumn
        '
        Me.SLDataGridViewTextBoxColumn.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn.HeaderText = "序列号"
        Me.SLDataGridViewTextBoxColumn.Name = "SLDataGridViewTextBoxColumn"
        Me.SLDataGridViewTextBoxColumn.ReadOnly = True
        Me.SLDataGridViewTextBoxColumn.Width = 80
        '
        'StockInTimeColumn
        '
        Me.StockInTimeColumn.DataPropertyName = "RKSJ"
        DataGridViewCellStyle4.Format = "D"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.StockInTimeColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.StockInTimeColumn.HeaderText = "入库时间"
        Me.StockInTimeColumn.Name = "RKSJ"
        Me.StockInTimeColumn.ReadOnly = True
        Me.StockInTimeColumn.Width = 80
        '
        'Descri
        '
        Me.Descri.DataPropertyName = "Descri"
        Me.Descri.HeaderText = "备注"
        Me.Descri.Name = "Descri"
        Me.Descri.ReadOnly = True
        '
        'ReturnInventoryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1188, 562)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "ReturnInventoryForm"
        Me.Text = "归还清点"
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireghNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KCZNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DQKCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KCZBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HireTableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.HireTableAdapter
    Friend WithEvents DrabeDexDataSet2 As RentalInventory.drabeDexDataSet2
    Friend WithEvents HireBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DrabeDexDataSet6 As RentalInventory.drabeDexDataSet6
    Friend WithEvents HireghNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HireghNRTableAdapter As RentalInventory.drabeDexDataSet6TableAdapters.HireghNRTableAdapter
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GuiGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JLDWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents DrabeDexDataSet3 As RentalInventory.drabeDexDataSet3
    Friend WithEvents KCZBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KCZTableAdapter As RentalInventory.drabeDexDataSet3TableAdapters.KCZTableAdapter
    Friend WithEvents DQKCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DQKCTableAdapter As RentalInventory.drabeDexDataSet3TableAdapters.DQKCTableAdapter
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents KCZNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KCZNRTableAdapter As RentalInventory.drabeDexDataSet3TableAdapters.KCZNRTableAdapter
    Friend WithEvents CKComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents JBRComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DgVprint1 As VBprinter.DGVprint
    Friend WithEvents HireIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KHMCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JBRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SFZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOffDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JFFSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FKFSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YaJinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HireghNRIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GHSJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockInTimeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descri As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
