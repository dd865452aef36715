Partial Class frmHire
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim BHLabel As System.Windows.Forms.Label
        Dim DateOnLabel As System.Windows.Forms.Label
        Dim LXLabel As System.Windows.Forms.Label
        Dim CKLabel As System.Windows.Forms.Label
        Dim JBRLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHire))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.HireBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet2 = New RentalInventory.drabeDexDataSet2
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DescriTextBox = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.KCZNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet3 = New RentalInventory.drabeDexDataSet3
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.KCZBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.DQKCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.StatusTextBox = New System.Windows.Forms.TextBox
        Me.CKComboBox = New System.Windows.Forms.ComboBox
        Me.JBRComboBox = New System.Windows.Forms.ComboBox
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.BHTextBox = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.JSDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.HireDataGridView = New System.Windows.Forms.DataGridView
        Me.HireIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KHBHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KHMCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JBRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SFZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateOffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SJDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JFFSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.HireNRDataGridView = New System.Windows.Forms.DataGridView
        Me.HireNRIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.DQKCTableAdapter = New RentalInventory.drabeDexDataSet3TableAdapters.DQKCTableAdapter
        Me.KCZTableAdapter = New RentalInventory.drabeDexDataSet3TableAdapters.KCZTableAdapter
        Me.KCZNRTableAdapter = New RentalInventory.drabeDexDataSet3TableAdapters.KCZNRTableAdapter
        Me.YsTableAdapter1 = New RentalInventory.drabeDexDataSet6TableAdapters.YSTableAdapter
        Me.HireNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HireTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.HireTableAdapter
        Me.HireNRTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.HireNRTableAdapter
        Me.JSDTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.JSDTableAdapter
        Me.HireNR2TableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.HireNR2TableAdapter
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet11 = New RentalInventory.drabeDexDataSet11
        Me.DataTable1TableAdapter = New RentalInventory.drabeDexDataSet11TableAdapters.DataTable1TableAdapter
        BHLabel = New System.Windows.Forms.Label
        DateOnLabel = New System.Windows.Forms.Label
        LXLabel = New System.Windows.Forms.Label
        CKLabel = New System.Windows.Forms.Label
        JBRLabel = New System.Windows.Forms.Label
        DescriLabel = New System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.KCZNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KCZBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DQKCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JSDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.HireDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.HireNRDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(37, 62)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(53, 12)
        BHLabel.TabIndex = 2
        BHLabel.Text = "合同编号"
        '
        'DateOnLabel
        '
        DateOnLabel.AutoSize = True
        DateOnLabel.Location = New System.Drawing.Point(37, 177)
        DateOnLabel.Name = "DateOnLabel"
        DateOnLabel.Size = New System.Drawing.Size(53, 12)
        DateOnLabel.TabIndex = 4
        DateOnLabel.Text = "开始时间"
        '
        'LXLabel
        '
        LXLabel.AutoSize = True
        LXLabel.Location = New System.Drawing.Point(356, 201)
        LXLabel.Name = "LXLabel"
        LXLabel.Size = New System.Drawing.Size(53, 12)
        LXLabel.TabIndex = 6
        LXLabel.Text = "付款方式"
        '
        'CKLabel
        '
        CKLabel.AutoSize = True
        CKLabel.Location = New System.Drawing.Point(37, 201)
        CKLabel.Name = "CKLabel"
        CKLabel.Size = New System.Drawing.Size(53, 12)
        CKLabel.TabIndex = 8
        CKLabel.Text = "计费方式"
        '
        'JBRLabel
        '
        JBRLabel.AutoSize = True
        JBRLabel.Location = New System.Drawing.Point(49, 321)
        JBRLabel.Name = "JBRLabel"
        JBRLabel.Size = New System.Drawing.Size(41, 12)
        JBRLabel.TabIndex = 12
        JBRLabel.Text = "经办人"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(61, 382)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 16
        DescriLabel.Text = "备注"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(64, 294)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(29, 12)
        StatusLabel.TabIndex = 18
        StatusLabel.Text = "状态"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(37, 93)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(53, 12)
        Label1.TabIndex = 129
        Label1.Text = "客户编号"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(356, 91)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(53, 12)
        Label2.TabIndex = 131
        Label2.Text = "客户名称"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(37, 120)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(53, 12)
        Label3.TabIndex = 133
        Label3.Text = "使用地址"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(344, 120)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(65, 12)
        Label4.TabIndex = 135
        Label4.Text = "联系人姓名"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(13, 147)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(77, 12)
        Label5.TabIndex = 137
        Label5.Text = "联系人身份证"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(344, 147)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(65, 12)
        Label6.TabIndex = 139
        Label6.Text = "联系人电话"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(61, 227)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(29, 12)
        Label7.TabIndex = 141
        Label7.Text = "押金"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(368, 227)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(41, 12)
        Label8.TabIndex = 143
        Label8.Text = "日租金"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(37, 258)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(53, 12)
        Label9.TabIndex = 145
        Label9.Text = "本次付款"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(356, 177)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(53, 12)
        Label10.TabIndex = 147
        Label10.Text = "归还时间"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(586, 294)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(29, 12)
        Label15.TabIndex = 512
        Label15.Text = "个月"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(344, 294)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(65, 12)
        Label17.TabIndex = 510
        Label17.Text = "合同时间为"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(343, 258)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(65, 12)
        Label11.TabIndex = 513
        Label11.Text = "合同总金额"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(379, 321)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(29, 12)
        Label12.TabIndex = 515
        Label12.Text = "仓库"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(920, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 69
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_20
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton1.Text = "新建"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton2.Text = "修改"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = My.Resources.Resources.ePack_locked
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton6.Text = "审核"
        Me.ToolStripButton6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = My.Resources.Resources.ePack
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton7.Text = "撤销"
        Me.ToolStripButton7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = My.Resources.Resources.eTrash_empty
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton8.Text = "删除"
        Me.ToolStripButton8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "合同单编号", "客户编号", "客户名称", "联系人", "联系电话", "状态"})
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
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.HireBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Left
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 48)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(53, 439)
        Me.BindingNavigator1.TabIndex = 70
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'HireBindingSource
        '
        Me.HireBindingSource.DataMember = "Hire"
        Me.HireBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'DrabeDexDataSet2
        '
        Me.DrabeDexDataSet2.DataSetName = "drabeDexDataSet2"
        Me.DrabeDexDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(50, 17)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(50, 6)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(50, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(50, 6)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(53, 48)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Size = New System.Drawing.Size(867, 439)
        Me.SplitContainer1.SplitterDistance = 248
        Me.SplitContainer1.TabIndex = 71
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(867, 248)
        Me.TabControl1.TabIndex = 71
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.TextBox17)
        Me.TabPage1.Controls.Add(Me.DescriTextBox)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.TextBox15)
        Me.TabPage1.Controls.Add(Me.TextBox14)
        Me.TabPage1.Controls.Add(Me.TextBox13)
        Me.TabPage1.Controls.Add(Label12)
        Me.TabPage1.Controls.Add(Me.ComboBox2)
        Me.TabPage1.Controls.Add(Me.TextBox12)
        Me.TabPage1.Controls.Add(Label11)
        Me.TabPage1.Controls.Add(Label15)
        Me.TabPage1.Controls.Add(Label17)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.TextBox10)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.DateTimePicker1)
        Me.TabPage1.Controls.Add(Label10)
        Me.TabPage1.Controls.Add(Me.TextBox9)
        Me.TabPage1.Controls.Add(Label9)
        Me.TabPage1.Controls.Add(Me.TextBox8)
        Me.TabPage1.Controls.Add(Label8)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Label7)
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Label6)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Label5)
        Me.TabPage1.Controls.Add(Label4)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Label3)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Label2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Label1)
        Me.TabPage1.Controls.Add(Me.StatusTextBox)
        Me.TabPage1.Controls.Add(Me.CKComboBox)
        Me.TabPage1.Controls.Add(Me.JBRComboBox)
        Me.TabPage1.Controls.Add(Me.DateOnDateTimePicker)
        Me.TabPage1.Controls.Add(Me.BHTextBox)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(BHLabel)
        Me.TabPage1.Controls.Add(DateOnLabel)
        Me.TabPage1.Controls.Add(LXLabel)
        Me.TabPage1.Controls.Add(CKLabel)
        Me.TabPage1.Controls.Add(JBRLabel)
        Me.TabPage1.Controls.Add(DescriLabel)
        Me.TabPage1.Controls.Add(StatusLabel)
        Me.TabPage1.Controls.Add(Me.TextBox11)
        Me.TabPage1.Controls.Add(Me.TextBox16)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(859, 222)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细详细"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireBindingSource, "Descri", True))
        Me.DescriTextBox.Location = New System.Drawing.Point(99, 359)
        Me.DescriTextBox.Multiline = True
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(516, 60)
        Me.DescriTextBox.TabIndex = 121
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(95, 432)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(86, 24)
        Me.Button7.TabIndex = 520
        Me.Button7.Text = "合同打印"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KCZNRBindingSource, "BH", True))
        Me.TextBox15.Location = New System.Drawing.Point(370, 373)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(53, 21)
        Me.TextBox15.TabIndex = 519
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
        'TextBox14
        '
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KCZBindingSource, "BH", True))
        Me.TextBox14.Location = New System.Drawing.Point(442, 373)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(59, 21)
        Me.TextBox14.TabIndex = 518
        '
        'KCZBindingSource
        '
        Me.KCZBindingSource.DataMember = "KCZ"
        Me.KCZBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'TextBox13
        '
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DQKCBindingSource, "BH", True))
        Me.TextBox13.Location = New System.Drawing.Point(552, 373)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(58, 21)
        Me.TextBox13.TabIndex = 517
        '
        'DQKCBindingSource
        '
        Me.DQKCBindingSource.DataMember = "DQKC"
        Me.DQKCBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(415, 318)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(200, 20)
        Me.ComboBox2.TabIndex = 516
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(415, 255)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(200, 21)
        Me.TextBox12.TabIndex = 514
        Me.TextBox12.Text = "0.00"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(634, 255)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(70, 37)
        Me.Button6.TabIndex = 506
        Me.Button6.Text = "计算费用"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(305, 85)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(45, 29)
        Me.Button5.TabIndex = 504
        Me.Button5.Text = "查询"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireBindingSource, "HireID", True))
        Me.TextBox10.Location = New System.Drawing.Point(566, 382)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(28, 21)
        Me.TextBox10.TabIndex = 503
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireBindingSource, "FKFS", True))
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"月付", "短租"})
        Me.ComboBox1.Location = New System.Drawing.Point(415, 198)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 20)
        Me.ComboBox1.TabIndex = 502
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HireBindingSource, "DateOff", True))
        Me.DateTimePicker1.Location = New System.Drawing.Point(415, 171)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker1.TabIndex = 148
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(99, 255)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(200, 21)
        Me.TextBox9.TabIndex = 146
        Me.TextBox9.Text = "0.00"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireBindingSource, "Price", True))
        Me.TextBox8.Location = New System.Drawing.Point(415, 224)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(200, 21)
        Me.TextBox8.TabIndex = 144
        Me.TextBox8.Text = "0.00"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireBindingSource, "YaJin", True))
        Me.TextBox7.Location = New System.Drawing.Point(99, 224)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(200, 21)
        Me.TextBox7.TabIndex = 142
        Me.TextBox7.Text = "0.00"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireBindingSource, "Phone", True))
        Me.TextBox6.Location = New System.Drawing.Point(415, 144)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(200, 21)
        Me.TextBox6.TabIndex = 140
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireBindingSource, "SFZ", True))
        Me.TextBox5.Location = New System.Drawing.Point(99, 144)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(200, 21)
        Me.TextBox5.TabIndex = 138
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireBindingSource, "JBR", True))
        Me.TextBox4.Location = New System.Drawing.Point(415, 117)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(200, 21)
        Me.TextBox4.TabIndex = 136
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireBindingSource, "GDDZ", True))
        Me.TextBox3.Location = New System.Drawing.Point(99, 117)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(200, 21)
        Me.TextBox3.TabIndex = 134
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireBindingSource, "KHMC", True))
        Me.TextBox2.Location = New System.Drawing.Point(415, 90)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(200, 21)
        Me.TextBox2.TabIndex = 132
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireBindingSource, "KHBH", True))
        Me.TextBox1.Location = New System.Drawing.Point(99, 90)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 21)
        Me.TextBox1.TabIndex = 130
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireBindingSource, "Status", True))
        Me.StatusTextBox.Enabled = False
        Me.StatusTextBox.Location = New System.Drawing.Point(99, 291)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(200, 21)
        Me.StatusTextBox.TabIndex = 122
        '
        'CKComboBox
        '
        Me.CKComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireBindingSource, "JFFS", True))
        Me.CKComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CKComboBox.FormattingEnabled = True
        Me.CKComboBox.Items.AddRange(New Object() {"短租", "月租", "季租", "年租"})
        Me.CKComboBox.Location = New System.Drawing.Point(99, 198)
        Me.CKComboBox.Name = "CKComboBox"
        Me.CKComboBox.Size = New System.Drawing.Size(200, 20)
        Me.CKComboBox.TabIndex = 119
        '
        'JBRComboBox
        '
        Me.JBRComboBox.FormattingEnabled = True
        Me.JBRComboBox.Location = New System.Drawing.Point(99, 318)
        Me.JBRComboBox.Name = "JBRComboBox"
        Me.JBRComboBox.Size = New System.Drawing.Size(200, 20)
        Me.JBRComboBox.TabIndex = 117
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HireBindingSource, "DateOn", True))
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(99, 171)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.DateOnDateTimePicker.TabIndex = 115
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireBindingSource, "BH", True))
        Me.BHTextBox.Location = New System.Drawing.Point(99, 60)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.BHTextBox.TabIndex = 114
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(442, 439)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.TabIndex = 111
        Me.Button3.Text = "保存"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(535, 439)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 24)
        Me.Button4.TabIndex = 110
        Me.Button4.Text = "放弃"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(442, 432)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 108
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(535, 432)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 109
        Me.Button2.Text = "放弃"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.Enabled = False
        Me.TextBox11.Location = New System.Drawing.Point(415, 291)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(165, 21)
        Me.TextBox11.TabIndex = 511
        '
        'TextBox16
        '
        Me.TextBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JSDBindingSource, "HTBH", True))
        Me.TextBox16.Location = New System.Drawing.Point(507, 369)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(71, 21)
        Me.TextBox16.TabIndex = 521
        '
        'JSDBindingSource
        '
        Me.JSDBindingSource.DataMember = "JSD"
        Me.JSDBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.HireDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(859, 222)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表信息"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'HireDataGridView
        '
        Me.HireDataGridView.AllowUserToAddRows = False
        Me.HireDataGridView.AutoGenerateColumns = False
        Me.HireDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HireDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HireIDDataGridViewTextBoxColumn, Me.BHDataGridViewTextBoxColumn, Me.KHBHDataGridViewTextBoxColumn, Me.KHMCDataGridViewTextBoxColumn, Me.JBRDataGridViewTextBoxColumn, Me.SFZDataGridViewTextBoxColumn, Me.PhoneDataGridViewTextBoxColumn, Me.DateOnDataGridViewTextBoxColumn, Me.DateOffDataGridViewTextBoxColumn, Me.SJDateDataGridViewTextBoxColumn, Me.JFFSDataGridViewTextBoxColumn, Me.DescriDataGridViewTextBoxColumn})
        Me.HireDataGridView.DataSource = Me.HireBindingSource
        Me.HireDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HireDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.HireDataGridView.Name = "HireDataGridView"
        Me.HireDataGridView.ReadOnly = True
        Me.HireDataGridView.RowTemplate.Height = 23
        Me.HireDataGridView.Size = New System.Drawing.Size(853, 216)
        Me.HireDataGridView.TabIndex = 0
        '
        'HireIDDataGridViewTextBoxColumn
        '
        Me.HireIDDataGridViewTextBoxColumn.DataPropertyName = "HireID"
        Me.HireIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.HireIDDataGridViewTextBoxColumn.Name = "HireIDDataGridViewTextBoxColumn"
        Me.HireIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.HireIDDataGridViewTextBoxColumn.Width = 30
        '
        'BHDataGridViewTextBoxColumn
        '
        Me.BHDataGridViewTextBoxColumn.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn.HeaderText = "合同编号"
        Me.BHDataGridViewTextBoxColumn.Name = "BHDataGridViewTextBoxColumn"
        Me.BHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KHBHDataGridViewTextBoxColumn
        '
        Me.KHBHDataGridViewTextBoxColumn.DataPropertyName = "KHBH"
        Me.KHBHDataGridViewTextBoxColumn.HeaderText = "客户编号"
        Me.KHBHDataGridViewTextBoxColumn.Name = "KHBHDataGridViewTextBoxColumn"
        Me.KHBHDataGridViewTextBoxColumn.ReadOnly = True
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
        Me.JBRDataGridViewTextBoxColumn.HeaderText = "经办人"
        Me.JBRDataGridViewTextBoxColumn.Name = "JBRDataGridViewTextBoxColumn"
        Me.JBRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SFZDataGridViewTextBoxColumn
        '
        Me.SFZDataGridViewTextBoxColumn.DataPropertyName = "SFZ"
        Me.SFZDataGridViewTextBoxColumn.HeaderText = "身份证号"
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
        'SJDateDataGridViewTextBoxColumn
        '
        Me.SJDateDataGridViewTextBoxColumn.DataPropertyName = "SJDate"
        Me.SJDateDataGridViewTextBoxColumn.HeaderText = "SJDate"
        Me.SJDateDataGridViewTextBoxColumn.Name = "SJDateDataGridViewTextBoxColumn"
        Me.SJDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.SJDateDataGridViewTextBoxColumn.Visible = False
        '
        'JFFSDataGridViewTextBoxColumn
        '
        Me.JFFSDataGridViewTextBoxColumn.DataPropertyName = "JFFS"
        Me.JFFSDataGridViewTextBoxColumn.HeaderText = "计费方式"
        Me.JFFSDataGridViewTextBoxColumn.Name = "JFFSDataGridViewTextBoxColumn"
        Me.JFFSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DescriDataGridViewTextBoxColumn
        '
        Me.DescriDataGridViewTextBoxColumn.DataPropertyName = "Descri"
        Me.DescriDataGridViewTextBoxColumn.HeaderText = "备注"
        Me.DescriDataGridViewTextBoxColumn.Name = "DescriDataGridViewTextBoxColumn"
        Me.DescriDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HireNRDataGridView)
        Me.GroupBox1.Controls.Add(Me.ToolStrip2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(867, 187)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "租赁明细"
        '
        'HireNRDataGridView
        '
        Me.HireNRDataGridView.AllowUserToAddRows = False
        Me.HireNRDataGridView.AllowUserToDeleteRows = False
        Me.HireNRDataGridView.AutoGenerateColumns = False
        Me.HireNRDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HireNRDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HireNRIDDataGridViewTextBoxColumn, Me.BMDataGridViewTextBoxColumn, Me.LXDataGridViewTextBoxColumn, Me.MCDataGridViewTextBoxColumn, Me.GGDataGridViewTextBoxColumn, Me.DWDataGridViewTextBoxColumn, Me.SLDataGridViewTextBoxColumn, Me.DJDataGridViewTextBoxColumn, Me.ZJDataGridViewTextBoxColumn})
        Me.HireNRDataGridView.DataSource = Me.BindingSource1
        Me.HireNRDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HireNRDataGridView.Location = New System.Drawing.Point(3, 60)
        Me.HireNRDataGridView.Name = "HireNRDataGridView"
        Me.HireNRDataGridView.ReadOnly = True
        Me.HireNRDataGridView.RowTemplate.Height = 23
        Me.HireNRDataGridView.Size = New System.Drawing.Size(861, 124)
        Me.HireNRDataGridView.TabIndex = 49
        '
        'HireNRIDDataGridViewTextBoxColumn
        '
        Me.HireNRIDDataGridViewTextBoxColumn.DataPropertyName = "HireNRID"
        Me.HireNRIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.HireNRIDDataGridViewTextBoxColumn.Name = "HireNRIDDataGridViewTextBoxColumn"
        Me.HireNRIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.HireNRIDDataGridViewTextBoxColumn.Width = 50
        '
        'BMDataGridViewTextBoxColumn
        '
        Me.BMDataGridViewTextBoxColumn.DataPropertyName = "BM"
        Me.BMDataGridViewTextBoxColumn.HeaderText = "编码"
        Me.BMDataGridViewTextBoxColumn.Name = "BMDataGridViewTextBoxColumn"
        Me.BMDataGridViewTextBoxColumn.ReadOnly = True
        Me.BMDataGridViewTextBoxColumn.Width = 90
        '
        'LXDataGridViewTextBoxColumn
        '
        Me.LXDataGridViewTextBoxColumn.DataPropertyName = "LX"
        Me.LXDataGridViewTextBoxColumn.HeaderText = "类型"
        Me.LXDataGridViewTextBoxColumn.Name = "LXDataGridViewTextBoxColumn"
        Me.LXDataGridViewTextBoxColumn.ReadOnly = True
        Me.LXDataGridViewTextBoxColumn.Width = 90
        '
        'MCDataGridViewTextBoxColumn
        '
        Me.MCDataGridViewTextBoxColumn.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn.HeaderText = "名称"
        Me.MCDataGridViewTextBoxColumn.Name = "MCDataGridViewTextBoxColumn"
        Me.MCDataGridViewTextBoxColumn.ReadOnly = True
        Me.MCDataGridViewTextBoxColumn.Width = 90
        '
        'GGDataGridViewTextBoxColumn
        '
        Me.GGDataGridViewTextBoxColumn.DataPropertyName = "GG"
        Me.GGDataGridViewTextBoxColumn.HeaderText = "规格"
        Me.GGDataGridViewTextBoxColumn.Name = "GGDataGridViewTextBoxColumn"
        Me.GGDataGridViewTextBoxColumn.ReadOnly = True
        Me.GGDataGridViewTextBoxColumn.Width = 70
        '
        'DWDataGridViewTextBoxColumn
        '
        Me.DWDataGridViewTextBoxColumn.DataPropertyName = "DW"
        Me.DWDataGridViewTextBoxColumn.HeaderText = "计量单位"
        Me.DWDataGridViewTextBoxColumn.Name = "DWDataGridViewTextBoxColumn"
        Me.DWDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SLDataGridViewTextBoxColumn
        '
        Me.SLDataGridViewTextBoxColumn.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn.HeaderText = "序列号"
        Me.SLDataGridViewTextBoxColumn.Name = "SLDataGridViewTextBoxColumn"
        Me.SLDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DJDataGridViewTextBoxColumn
        '
        Me.DJDataGridViewTextBoxColumn.DataPropertyName = "DJ"
        Me.DJDataGridViewTextBoxColumn.HeaderText = "单价（元/天）"
        Me.DJDataGridViewTextBoxColumn.Name = "DJDataGridViewTextBoxColumn"
        Me.DJDataGridViewTextBoxColumn.ReadOnly = True
        Me.DJDataGridViewTextBoxColumn.Width = 110
        '
        'ZJDataGridViewTextBoxColumn
        '
        Me.ZJDataGridViewTextBoxColumn.DataPropertyName = "ZJ"
        Me.ZJDataGridViewTextBoxColumn.HeaderText = "总金额"
        Me.ZJDataGridViewTextBoxColumn.Name = "ZJDataGridViewTextBoxColumn"
        Me.ZJDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "HireNR2"
        Me.BindingSource1.DataSource = Me.DrabeDexDataSet2
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton10, Me.ToolStripButton14, Me.ToolStripSeparator2})
        Me.ToolStrip2.Location = New System.Drawing.Point(3, 17)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(861, 43)
        Me.ToolStrip2.Stretch = True
        Me.ToolStrip2.TabIndex = 49
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(36, 40)
        Me.ToolStripButton4.Text = "新建"
        Me.ToolStripButton4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_20
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(36, 40)
        Me.ToolStripButton10.Text = "归还"
        Me.ToolStripButton10.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton10.Visible = False
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.Image = My.Resources.Resources.eTrash_empty
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(36, 40)
        Me.ToolStripButton14.Text = "删除"
        Me.ToolStripButton14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 43)
        '
        'DQKCTableAdapter
        '
        Me.DQKCTableAdapter.ClearBeforeFill = True
        '
        'KCZTableAdapter
        '
        Me.KCZTableAdapter.ClearBeforeFill = True
        '
        'KCZNRTableAdapter
        '
        Me.KCZNRTableAdapter.ClearBeforeFill = True
        '
        'YsTableAdapter1
        '
        Me.YsTableAdapter1.ClearBeforeFill = True
        '
        'HireNRBindingSource
        '
        Me.HireNRBindingSource.DataMember = "HireNR"
        Me.HireNRBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'HireTableAdapter
        '
        Me.HireTableAdapter.ClearBeforeFill = True
        '
        'HireNRTableAdapter
        '
        Me.HireNRTableAdapter.ClearBeforeFill = True
        '
        'JSDTableAdapter
        '
        Me.JSDTableAdapter.ClearBeforeFill = True
        '
        'HireNR2TableAdapter
        '
        Me.HireNR2TableAdapter.ClearBeforeFill = True
        '
        'TextBox17
        '
        Me.TextBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "QCLBKID", True))
        Me.TextBox17.Location = New System.Drawing.Point(566, 117)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(36, 21)
        Me.TextBox17.TabIndex = 522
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
        'frmHire
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 487)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmHire"
        Me.Text = "租赁"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.KCZNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KCZBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DQKCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JSDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.HireDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.HireNRDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
