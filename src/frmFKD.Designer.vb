Partial Class frmFKD
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Expr1Label1 As System.Windows.Forms.Label
        Dim Expr1Label As System.Windows.Forms.Label
        Dim YELabel As System.Windows.Forms.Label
        Dim FKDIDLabel As System.Windows.Forms.Label
        Dim BHLabel As System.Windows.Forms.Label
        Dim GLDDLabel As System.Windows.Forms.Label
        Dim DateOnLabel As System.Windows.Forms.Label
        Dim GYSLabel As System.Windows.Forms.Label
        Dim LXRLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim FKFSLabel As System.Windows.Forms.Label
        Dim JSJELabel As System.Windows.Forms.Label
        Dim SFJELabel As System.Windows.Forms.Label
        Dim JMJELabel As System.Windows.Forms.Label
        Dim ZHLabel As System.Windows.Forms.Label
        Dim MCLabel As System.Windows.Forms.Label
        Dim JBRLabel As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim ZHMXIDLabel As System.Windows.Forms.Label
        Dim ZHXXIDLabel As System.Windows.Forms.Label
        Dim Expr1Label2 As System.Windows.Forms.Label
        Dim Expr1Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFKD))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.FKDBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.FKDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet4 = New RentalInventory.drabeDexDataSet4()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.YUFDDataGridView = New System.Windows.Forms.DataGridView()
        Me.BHDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GYSDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YUFDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet41 = New RentalInventory.drabeDexDataSet4()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.YETextBox = New System.Windows.Forms.TextBox()
        Me.ZHXXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BHTextBox = New System.Windows.Forms.TextBox()
        Me.GLDDTextBox = New System.Windows.Forms.TextBox()
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.GYSComboBox = New System.Windows.Forms.ComboBox()
        Me.LXRTextBox = New System.Windows.Forms.TextBox()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.FKFSComboBox = New System.Windows.Forms.ComboBox()
        Me.JSJETextBox = New System.Windows.Forms.TextBox()
        Me.SFJETextBox = New System.Windows.Forms.TextBox()
        Me.JMJETextBox = New System.Windows.Forms.TextBox()
        Me.ZHComboBox = New System.Windows.Forms.ComboBox()
        Me.MCTextBox = New System.Windows.Forms.TextBox()
        Me.JBRComboBox = New System.Windows.Forms.ComboBox()
        Me.BMComboBox = New System.Windows.Forms.ComboBox()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.FKDIDTextBox = New System.Windows.Forms.TextBox()
        Me.ZHXXIDTextBox = New System.Windows.Forms.TextBox()
        Me.Expr1TextBox = New System.Windows.Forms.TextBox()
        Me.DataTable2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Expr1TextBox1 = New System.Windows.Forms.TextBox()
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZHMXIDTextBox = New System.Windows.Forms.TextBox()
        Me.ZHMXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Expr1TextBox2 = New System.Windows.Forms.TextBox()
        Me.Expr1TextBox3 = New System.Windows.Forms.TextBox()
        Me.FKDNRDataGridView = New System.Windows.Forms.DataGridView()
        Me.BHDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DYBHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.取消ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FKDNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.FKDDataGridView = New System.Windows.Forms.DataGridView()
        Me.BHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GLDDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GYSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LXRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKFSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JSJEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SFJEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JMJEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JBRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.YFDDataGridView = New System.Windows.Forms.DataGridView()
        Me.BHDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CGDHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GYSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LXRDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKFSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKQXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SFKPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FPLXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JKFSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JBRDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BMDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.确定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YFDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet3 = New RentalInventory.drabeDexDataSet3()
        Me.YFDTableAdapter = New RentalInventory.drabeDexDataSet3TableAdapters.YFDTableAdapter()
        Me.FKDTableAdapter = New RentalInventory.drabeDexDataSet4TableAdapters.FKDTableAdapter()
        Me.FKDNRTableAdapter = New RentalInventory.drabeDexDataSet4TableAdapters.FKDNRTableAdapter()
        Me.ZHMXTableAdapter = New RentalInventory.drabeDexDataSet4TableAdapters.ZHMXTableAdapter()
        Me.TableAdapterManager = New RentalInventory.drabeDexDataSet4TableAdapters.TableAdapterManager()
        Me.ZHXXTableAdapter = New RentalInventory.drabeDexDataSet4TableAdapters.ZHXXTableAdapter()
        Me.DataTable1TableAdapter = New RentalInventory.drabeDexDataSet4TableAdapters.DataTable1TableAdapter()
        Me.DataTable2TableAdapter = New RentalInventory.drabeDexDataSet4TableAdapters.DataTable2TableAdapter()
        Me.DgVprint1 = New VBprinter.DGVprint(Me.components)
        Me.YUFDTableAdapter = New RentalInventory.drabeDexDataSet4TableAdapters.YUFDTableAdapter()
        Expr1Label1 = New System.Windows.Forms.Label()
        Expr1Label = New System.Windows.Forms.Label()
        YELabel = New System.Windows.Forms.Label()
        FKDIDLabel = New System.Windows.Forms.Label()
        BHLabel = New System.Windows.Forms.Label()
        GLDDLabel = New System.Windows.Forms.Label()
        DateOnLabel = New System.Windows.Forms.Label()
        GYSLabel = New System.Windows.Forms.Label()
        LXRLabel = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        FKFSLabel = New System.Windows.Forms.Label()
        JSJELabel = New System.Windows.Forms.Label()
        SFJELabel = New System.Windows.Forms.Label()
        JMJELabel = New System.Windows.Forms.Label()
        ZHLabel = New System.Windows.Forms.Label()
        MCLabel = New System.Windows.Forms.Label()
        JBRLabel = New System.Windows.Forms.Label()
        BMLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        DescriLabel = New System.Windows.Forms.Label()
        ZHMXIDLabel = New System.Windows.Forms.Label()
        ZHXXIDLabel = New System.Windows.Forms.Label()
        Expr1Label2 = New System.Windows.Forms.Label()
        Expr1Label3 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.FKDBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FKDBindingNavigator.SuspendLayout()
        CType(Me.FKDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.YUFDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YUFDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZHXXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZHMXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKDNRDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.FKDNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.FKDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.YFDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.YFDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Expr1Label1
        '
        Expr1Label1.AutoSize = True
        Expr1Label1.Location = New System.Drawing.Point(755, 128)
        Expr1Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Expr1Label1.Name = "Expr1Label1"
        Expr1Label1.Size = New System.Drawing.Size(37, 15)
        Expr1Label1.TabIndex = 169
        Expr1Label1.Text = "预付"
        Expr1Label1.Visible = False
        '
        'Expr1Label
        '
        Expr1Label.AutoSize = True
        Expr1Label.Location = New System.Drawing.Point(755, 76)
        Expr1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Expr1Label.Name = "Expr1Label"
        Expr1Label.Size = New System.Drawing.Size(37, 15)
        Expr1Label.TabIndex = 168
        Expr1Label.Text = "已付"
        Expr1Label.Visible = False
        '
        'YELabel
        '
        YELabel.AutoSize = True
        YELabel.Location = New System.Drawing.Point(384, 226)
        YELabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        YELabel.Name = "YELabel"
        YELabel.Size = New System.Drawing.Size(67, 15)
        YELabel.TabIndex = 163
        YELabel.Text = "账户余额"
        '
        'FKDIDLabel
        '
        FKDIDLabel.AutoSize = True
        FKDIDLabel.Location = New System.Drawing.Point(431, 189)
        FKDIDLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FKDIDLabel.Name = "FKDIDLabel"
        FKDIDLabel.Size = New System.Drawing.Size(55, 15)
        FKDIDLabel.TabIndex = 124
        FKDIDLabel.Text = "FKDID:"
        FKDIDLabel.Visible = False
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(19, 18)
        BHLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(82, 15)
        BHLabel.TabIndex = 126
        BHLabel.Text = "付款单编号"
        '
        'GLDDLabel
        '
        GLDDLabel.AutoSize = True
        GLDDLabel.Location = New System.Drawing.Point(384, 18)
        GLDDLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        GLDDLabel.Name = "GLDDLabel"
        GLDDLabel.Size = New System.Drawing.Size(97, 15)
        GLDDLabel.TabIndex = 128
        GLDDLabel.Text = "对应采购单号"
        '
        'DateOnLabel
        '
        DateOnLabel.AutoSize = True
        DateOnLabel.Location = New System.Drawing.Point(19, 124)
        DateOnLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        DateOnLabel.Name = "DateOnLabel"
        DateOnLabel.Size = New System.Drawing.Size(67, 15)
        DateOnLabel.TabIndex = 130
        DateOnLabel.Text = "付款时间"
        '
        'GYSLabel
        '
        GYSLabel.AutoSize = True
        GYSLabel.Location = New System.Drawing.Point(19, 51)
        GYSLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        GYSLabel.Name = "GYSLabel"
        GYSLabel.Size = New System.Drawing.Size(52, 15)
        GYSLabel.TabIndex = 132
        GYSLabel.Text = "供应商"
        '
        'LXRLabel
        '
        LXRLabel.AutoSize = True
        LXRLabel.Location = New System.Drawing.Point(384, 51)
        LXRLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        LXRLabel.Name = "LXRLabel"
        LXRLabel.Size = New System.Drawing.Size(52, 15)
        LXRLabel.TabIndex = 134
        LXRLabel.Text = "联系人"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(19, 84)
        PhoneLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(37, 15)
        PhoneLabel.TabIndex = 136
        PhoneLabel.Text = "电话"
        '
        'FKFSLabel
        '
        FKFSLabel.AutoSize = True
        FKFSLabel.Location = New System.Drawing.Point(384, 124)
        FKFSLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FKFSLabel.Name = "FKFSLabel"
        FKFSLabel.Size = New System.Drawing.Size(67, 15)
        FKFSLabel.TabIndex = 138
        FKFSLabel.Text = "付款方式"
        '
        'JSJELabel
        '
        JSJELabel.AutoSize = True
        JSJELabel.Location = New System.Drawing.Point(19, 159)
        JSJELabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        JSJELabel.Name = "JSJELabel"
        JSJELabel.Size = New System.Drawing.Size(67, 15)
        JSJELabel.TabIndex = 140
        JSJELabel.Text = "结算金额"
        '
        'SFJELabel
        '
        SFJELabel.AutoSize = True
        SFJELabel.Location = New System.Drawing.Point(384, 155)
        SFJELabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SFJELabel.Name = "SFJELabel"
        SFJELabel.Size = New System.Drawing.Size(67, 15)
        SFJELabel.TabIndex = 142
        SFJELabel.Text = "实付金额"
        '
        'JMJELabel
        '
        JMJELabel.AutoSize = True
        JMJELabel.Location = New System.Drawing.Point(19, 192)
        JMJELabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        JMJELabel.Name = "JMJELabel"
        JMJELabel.Size = New System.Drawing.Size(67, 15)
        JMJELabel.TabIndex = 144
        JMJELabel.Text = "减免金额"
        '
        'ZHLabel
        '
        ZHLabel.AutoSize = True
        ZHLabel.Location = New System.Drawing.Point(384, 192)
        ZHLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ZHLabel.Name = "ZHLabel"
        ZHLabel.Size = New System.Drawing.Size(37, 15)
        ZHLabel.TabIndex = 146
        ZHLabel.Text = "账户"
        '
        'MCLabel
        '
        MCLabel.AutoSize = True
        MCLabel.Location = New System.Drawing.Point(19, 226)
        MCLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        MCLabel.Name = "MCLabel"
        MCLabel.Size = New System.Drawing.Size(67, 15)
        MCLabel.TabIndex = 148
        MCLabel.Text = "项目名称"
        '
        'JBRLabel
        '
        JBRLabel.AutoSize = True
        JBRLabel.Location = New System.Drawing.Point(19, 260)
        JBRLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        JBRLabel.Name = "JBRLabel"
        JBRLabel.Size = New System.Drawing.Size(52, 15)
        JBRLabel.TabIndex = 150
        JBRLabel.Text = "经办人"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(384, 260)
        BMLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(37, 15)
        BMLabel.TabIndex = 152
        BMLabel.Text = "部门"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(384, 84)
        StatusLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(37, 15)
        StatusLabel.TabIndex = 154
        StatusLabel.Text = "状态"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(19, 292)
        DescriLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(37, 15)
        DescriLabel.TabIndex = 156
        DescriLabel.Text = "备注"
        '
        'ZHMXIDLabel
        '
        ZHMXIDLabel.AutoSize = True
        ZHMXIDLabel.Location = New System.Drawing.Point(747, 162)
        ZHMXIDLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ZHMXIDLabel.Name = "ZHMXIDLabel"
        ZHMXIDLabel.Size = New System.Drawing.Size(63, 15)
        ZHMXIDLabel.TabIndex = 170
        ZHMXIDLabel.Text = "ZHMXID:"
        ZHMXIDLabel.Visible = False
        '
        'ZHXXIDLabel
        '
        ZHXXIDLabel.AutoSize = True
        ZHXXIDLabel.Location = New System.Drawing.Point(869, 21)
        ZHXXIDLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ZHXXIDLabel.Name = "ZHXXIDLabel"
        ZHXXIDLabel.Size = New System.Drawing.Size(63, 15)
        ZHXXIDLabel.TabIndex = 171
        ZHXXIDLabel.Text = "ZHXXID:"
        ZHXXIDLabel.Visible = False
        '
        'Expr1Label2
        '
        Expr1Label2.AutoSize = True
        Expr1Label2.Location = New System.Drawing.Point(755, 199)
        Expr1Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Expr1Label2.Name = "Expr1Label2"
        Expr1Label2.Size = New System.Drawing.Size(55, 15)
        Expr1Label2.TabIndex = 172
        Expr1Label2.Text = "Expr1:"
        Expr1Label2.Visible = False
        '
        'Expr1Label3
        '
        Expr1Label3.AutoSize = True
        Expr1Label3.Location = New System.Drawing.Point(755, 232)
        Expr1Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Expr1Label3.Name = "Expr1Label3"
        Expr1Label3.Size = New System.Drawing.Size(55, 15)
        Expr1Label3.TabIndex = 173
        Expr1Label3.Text = "Expr1:"
        Expr1Label3.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1175, 51)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 68
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = Global.RentalInventory.My.Resources.Resources.Mac_OS_X_Modern_Icon_20
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(43, 48)
        Me.ToolStripButton1.Text = "新建"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = Global.RentalInventory.My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(43, 48)
        Me.ToolStripButton2.Text = "修改"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = Global.RentalInventory.My.Resources.Resources.Stylewriter_2
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(43, 48)
        Me.ToolStripButton3.Text = "报表"
        Me.ToolStripButton3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = Global.RentalInventory.My.Resources.Resources.ePack_locked
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(43, 48)
        Me.ToolStripButton6.Text = "审核"
        Me.ToolStripButton6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = Global.RentalInventory.My.Resources.Resources.ePack
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(43, 48)
        Me.ToolStripButton7.Text = "撤销"
        Me.ToolStripButton7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = Global.RentalInventory.My.Resources.Resources.eTrash_empty
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(43, 48)
        Me.ToolStripButton8.Text = "删除"
        Me.ToolStripButton8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 51)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(69, 48)
        Me.ToolStripLabel1.Text = "查询条件"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "付款单编号", "付款时间", "付款方式", "账户", "经办人", "部门", "状态"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(133, 51)
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox2.DropDownWidth = 55
        Me.ToolStripComboBox2.Items.AddRange(New Object() {">", ">=", "=", "<", "<="})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(99, 51)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(79, 51)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = Global.RentalInventory.My.Resources.Resources.Sherlock
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(43, 48)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = Global.RentalInventory.My.Resources.Resources.appico
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(43, 48)
        Me.ToolStripButton9.Text = "关闭"
        Me.ToolStripButton9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'FKDBindingNavigator
        '
        Me.FKDBindingNavigator.AddNewItem = Nothing
        Me.FKDBindingNavigator.BackColor = System.Drawing.Color.Gainsboro
        Me.FKDBindingNavigator.BindingSource = Me.FKDBindingSource
        Me.FKDBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FKDBindingNavigator.DeleteItem = Nothing
        Me.FKDBindingNavigator.Dock = System.Windows.Forms.DockStyle.Left
        Me.FKDBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.FKDBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.FKDBindingNavigator.Location = New System.Drawing.Point(0, 51)
        Me.FKDBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FKDBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FKDBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FKDBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FKDBindingNavigator.Name = "FKDBindingNavigator"
        Me.FKDBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FKDBindingNavigator.Size = New System.Drawing.Size(68, 671)
        Me.FKDBindingNavigator.TabIndex = 69
        Me.FKDBindingNavigator.Text = "BindingNavigator1"
        '
        'FKDBindingSource
        '
        Me.FKDBindingSource.DataMember = "FKD"
        Me.FKDBindingSource.DataSource = Me.DrabeDexDataSet4
        '
        'DrabeDexDataSet4
        '
        Me.DrabeDexDataSet4.DataSetName = "drabeDexDataSet4"
        Me.DrabeDexDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(65, 20)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(65, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(65, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(65, 6)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(65, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(65, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(65, 24)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(65, 24)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(65, 6)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(68, 51)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.SplitContainer1.Size = New System.Drawing.Size(1107, 671)
        Me.SplitContainer1.SplitterDistance = 507
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 70
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1107, 507)
        Me.TabControl1.TabIndex = 85
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.SplitContainer2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(1099, 478)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细信息"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Location = New System.Drawing.Point(8, 8)
        Me.SplitContainer2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.YUFDDataGridView)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer2.Panel1.Controls.Add(Expr1Label3)
        Me.SplitContainer2.Panel1.Controls.Add(Expr1Label2)
        Me.SplitContainer2.Panel1.Controls.Add(ZHXXIDLabel)
        Me.SplitContainer2.Panel1.Controls.Add(ZHMXIDLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Expr1Label1)
        Me.SplitContainer2.Panel1.Controls.Add(Expr1Label)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel1.Controls.Add(YELabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.YETextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer2.Panel1.Controls.Add(FKDIDLabel)
        Me.SplitContainer2.Panel1.Controls.Add(BHLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BHTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(GLDDLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GLDDTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(DateOnLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.DateOnDateTimePicker)
        Me.SplitContainer2.Panel1.Controls.Add(GYSLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GYSComboBox)
        Me.SplitContainer2.Panel1.Controls.Add(LXRLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LXRTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(PhoneLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.PhoneTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(FKFSLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.FKFSComboBox)
        Me.SplitContainer2.Panel1.Controls.Add(JSJELabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.JSJETextBox)
        Me.SplitContainer2.Panel1.Controls.Add(SFJELabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.SFJETextBox)
        Me.SplitContainer2.Panel1.Controls.Add(JMJELabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.JMJETextBox)
        Me.SplitContainer2.Panel1.Controls.Add(ZHLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ZHComboBox)
        Me.SplitContainer2.Panel1.Controls.Add(MCLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.MCTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(JBRLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.JBRComboBox)
        Me.SplitContainer2.Panel1.Controls.Add(BMLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BMComboBox)
        Me.SplitContainer2.Panel1.Controls.Add(StatusLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.StatusTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(DescriLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.DescriTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.FKDIDTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ZHXXIDTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Expr1TextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Expr1TextBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ZHMXIDTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Expr1TextBox2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Expr1TextBox3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.FKDNRDataGridView)
        Me.SplitContainer2.Size = New System.Drawing.Size(1020, 566)
        Me.SplitContainer2.SplitterDistance = 326
        Me.SplitContainer2.SplitterWidth = 5
        Me.SplitContainer2.TabIndex = 86
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(803, 75)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 15)
        Me.Label4.TabIndex = 177
        '
        'YUFDDataGridView
        '
        Me.YUFDDataGridView.AllowUserToAddRows = False
        Me.YUFDDataGridView.AutoGenerateColumns = False
        Me.YUFDDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.YUFDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BHDataGridViewTextBoxColumn3, Me.PriceDataGridViewTextBoxColumn2, Me.GYSDataGridViewTextBoxColumn2, Me.DateOnDataGridViewTextBoxColumn2})
        Me.YUFDDataGridView.DataSource = Me.YUFDBindingSource
        Me.YUFDDataGridView.Location = New System.Drawing.Point(720, 95)
        Me.YUFDDataGridView.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.YUFDDataGridView.Name = "YUFDDataGridView"
        Me.YUFDDataGridView.RowHeadersWidth = 51
        Me.YUFDDataGridView.RowTemplate.Height = 23
        Me.YUFDDataGridView.Size = New System.Drawing.Size(284, 175)
        Me.YUFDDataGridView.TabIndex = 176
        '
        'BHDataGridViewTextBoxColumn3
        '
        Me.BHDataGridViewTextBoxColumn3.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn3.HeaderText = "预付单号"
        Me.BHDataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.BHDataGridViewTextBoxColumn3.Name = "BHDataGridViewTextBoxColumn3"
        Me.BHDataGridViewTextBoxColumn3.Width = 125
        '
        'PriceDataGridViewTextBoxColumn2
        '
        Me.PriceDataGridViewTextBoxColumn2.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn2.HeaderText = "金额"
        Me.PriceDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.PriceDataGridViewTextBoxColumn2.Name = "PriceDataGridViewTextBoxColumn2"
        Me.PriceDataGridViewTextBoxColumn2.Width = 125
        '
        'GYSDataGridViewTextBoxColumn2
        '
        Me.GYSDataGridViewTextBoxColumn2.DataPropertyName = "GYS"
        Me.GYSDataGridViewTextBoxColumn2.HeaderText = "供应商"
        Me.GYSDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.GYSDataGridViewTextBoxColumn2.Name = "GYSDataGridViewTextBoxColumn2"
        Me.GYSDataGridViewTextBoxColumn2.Width = 125
        '
        'DateOnDataGridViewTextBoxColumn2
        '
        Me.DateOnDataGridViewTextBoxColumn2.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn2.HeaderText = "时间"
        Me.DateOnDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.DateOnDataGridViewTextBoxColumn2.Name = "DateOnDataGridViewTextBoxColumn2"
        Me.DateOnDataGridViewTextBoxColumn2.Width = 125
        '
        'YUFDBindingSource
        '
        Me.YUFDBindingSource.DataMember = "YUFD"
        Me.YUFDBindingSource.DataSource = Me.DrabeDexDataSet41
        '
        'DrabeDexDataSet41
        '
        Me.DrabeDexDataSet41.DataSetName = "drabeDexDataSet4"
        Me.DrabeDexDataSet41.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(720, 76)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 15)
        Me.Label3.TabIndex = 175
        Me.Label3.Text = "已预付:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(908, 18)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 15)
        Me.Label2.TabIndex = 168
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(828, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 15)
        Me.Label1.TabIndex = 167
        '
        'YETextBox
        '
        Me.YETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHXXBindingSource, "YE", True))
        Me.YETextBox.Enabled = False
        Me.YETextBox.Location = New System.Drawing.Point(495, 221)
        Me.YETextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.YETextBox.Name = "YETextBox"
        Me.YETextBox.Size = New System.Drawing.Size(216, 25)
        Me.YETextBox.TabIndex = 164
        '
        'ZHXXBindingSource
        '
        Me.ZHXXBindingSource.DataMember = "ZHXX"
        Me.ZHXXBindingSource.DataSource = Me.DrabeDexDataSet4
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(716, 18)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 30)
        Me.Button5.TabIndex = 162
        Me.Button5.Text = "选择"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(869, 285)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 30)
        Me.Button3.TabIndex = 161
        Me.Button3.Text = "放弃"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(747, 285)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 30)
        Me.Button4.TabIndex = 160
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(869, 278)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 30)
        Me.Button2.TabIndex = 159
        Me.Button2.Text = "放弃"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(747, 278)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 30)
        Me.Button1.TabIndex = 158
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDBindingSource, "BH", True))
        Me.BHTextBox.Enabled = False
        Me.BHTextBox.Location = New System.Drawing.Point(113, 14)
        Me.BHTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(249, 25)
        Me.BHTextBox.TabIndex = 127
        '
        'GLDDTextBox
        '
        Me.GLDDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDBindingSource, "GLDD", True))
        Me.GLDDTextBox.Enabled = False
        Me.GLDDTextBox.Location = New System.Drawing.Point(495, 14)
        Me.GLDDTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GLDDTextBox.Name = "GLDDTextBox"
        Me.GLDDTextBox.Size = New System.Drawing.Size(216, 25)
        Me.GLDDTextBox.TabIndex = 129
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FKDBindingSource, "DateOn", True))
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(113, 119)
        Me.DateOnDateTimePicker.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(249, 25)
        Me.DateOnDateTimePicker.TabIndex = 131
        '
        'GYSComboBox
        '
        Me.GYSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDBindingSource, "GYS", True))
        Me.GYSComboBox.FormattingEnabled = True
        Me.GYSComboBox.Location = New System.Drawing.Point(113, 48)
        Me.GYSComboBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GYSComboBox.Name = "GYSComboBox"
        Me.GYSComboBox.Size = New System.Drawing.Size(249, 23)
        Me.GYSComboBox.TabIndex = 133
        '
        'LXRTextBox
        '
        Me.LXRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDBindingSource, "LXR", True))
        Me.LXRTextBox.Location = New System.Drawing.Point(495, 48)
        Me.LXRTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LXRTextBox.Name = "LXRTextBox"
        Me.LXRTextBox.Size = New System.Drawing.Size(216, 25)
        Me.LXRTextBox.TabIndex = 135
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(113, 80)
        Me.PhoneTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(249, 25)
        Me.PhoneTextBox.TabIndex = 137
        '
        'FKFSComboBox
        '
        Me.FKFSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDBindingSource, "FKFS", True))
        Me.FKFSComboBox.FormattingEnabled = True
        Me.FKFSComboBox.Location = New System.Drawing.Point(495, 120)
        Me.FKFSComboBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FKFSComboBox.Name = "FKFSComboBox"
        Me.FKFSComboBox.Size = New System.Drawing.Size(216, 23)
        Me.FKFSComboBox.TabIndex = 139
        '
        'JSJETextBox
        '
        Me.JSJETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDBindingSource, "JSJE", True))
        Me.JSJETextBox.Location = New System.Drawing.Point(113, 155)
        Me.JSJETextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.JSJETextBox.Name = "JSJETextBox"
        Me.JSJETextBox.Size = New System.Drawing.Size(249, 25)
        Me.JSJETextBox.TabIndex = 141
        '
        'SFJETextBox
        '
        Me.SFJETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDBindingSource, "SFJE", True))
        Me.SFJETextBox.Location = New System.Drawing.Point(495, 151)
        Me.SFJETextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SFJETextBox.Name = "SFJETextBox"
        Me.SFJETextBox.Size = New System.Drawing.Size(216, 25)
        Me.SFJETextBox.TabIndex = 143
        '
        'JMJETextBox
        '
        Me.JMJETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDBindingSource, "JMJE", True))
        Me.JMJETextBox.Enabled = False
        Me.JMJETextBox.Location = New System.Drawing.Point(113, 189)
        Me.JMJETextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.JMJETextBox.Name = "JMJETextBox"
        Me.JMJETextBox.Size = New System.Drawing.Size(249, 25)
        Me.JMJETextBox.TabIndex = 145
        '
        'ZHComboBox
        '
        Me.ZHComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDBindingSource, "ZH", True))
        Me.ZHComboBox.FormattingEnabled = True
        Me.ZHComboBox.Location = New System.Drawing.Point(495, 189)
        Me.ZHComboBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ZHComboBox.Name = "ZHComboBox"
        Me.ZHComboBox.Size = New System.Drawing.Size(216, 23)
        Me.ZHComboBox.TabIndex = 147
        '
        'MCTextBox
        '
        Me.MCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDBindingSource, "MC", True))
        Me.MCTextBox.Location = New System.Drawing.Point(113, 222)
        Me.MCTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MCTextBox.Name = "MCTextBox"
        Me.MCTextBox.Size = New System.Drawing.Size(249, 25)
        Me.MCTextBox.TabIndex = 149
        '
        'JBRComboBox
        '
        Me.JBRComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDBindingSource, "JBR", True))
        Me.JBRComboBox.FormattingEnabled = True
        Me.JBRComboBox.Location = New System.Drawing.Point(113, 256)
        Me.JBRComboBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.JBRComboBox.Name = "JBRComboBox"
        Me.JBRComboBox.Size = New System.Drawing.Size(249, 23)
        Me.JBRComboBox.TabIndex = 151
        '
        'BMComboBox
        '
        Me.BMComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDBindingSource, "BM", True))
        Me.BMComboBox.FormattingEnabled = True
        Me.BMComboBox.Location = New System.Drawing.Point(495, 256)
        Me.BMComboBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BMComboBox.Name = "BMComboBox"
        Me.BMComboBox.Size = New System.Drawing.Size(216, 23)
        Me.BMComboBox.TabIndex = 153
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDBindingSource, "Status", True))
        Me.StatusTextBox.Enabled = False
        Me.StatusTextBox.Location = New System.Drawing.Point(495, 80)
        Me.StatusTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(216, 25)
        Me.StatusTextBox.TabIndex = 155
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDBindingSource, "Descri", True))
        Me.DescriTextBox.Location = New System.Drawing.Point(113, 289)
        Me.DescriTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(597, 25)
        Me.DescriTextBox.TabIndex = 157
        '
        'FKDIDTextBox
        '
        Me.FKDIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDBindingSource, "FKDID", True))
        Me.FKDIDTextBox.Location = New System.Drawing.Point(508, 221)
        Me.FKDIDTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FKDIDTextBox.Name = "FKDIDTextBox"
        Me.FKDIDTextBox.Size = New System.Drawing.Size(39, 25)
        Me.FKDIDTextBox.TabIndex = 125
        '
        'ZHXXIDTextBox
        '
        Me.ZHXXIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHXXBindingSource, "ZHXXID", True))
        Me.ZHXXIDTextBox.Location = New System.Drawing.Point(571, 14)
        Me.ZHXXIDTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ZHXXIDTextBox.Name = "ZHXXIDTextBox"
        Me.ZHXXIDTextBox.Size = New System.Drawing.Size(28, 25)
        Me.ZHXXIDTextBox.TabIndex = 172
        '
        'Expr1TextBox
        '
        Me.Expr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable2BindingSource, "Expr1", True))
        Me.Expr1TextBox.Location = New System.Drawing.Point(648, 48)
        Me.Expr1TextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Expr1TextBox.Name = "Expr1TextBox"
        Me.Expr1TextBox.Size = New System.Drawing.Size(37, 25)
        Me.Expr1TextBox.TabIndex = 169
        '
        'DataTable2BindingSource
        '
        Me.DataTable2BindingSource.DataMember = "DataTable2"
        Me.DataTable2BindingSource.DataSource = Me.DrabeDexDataSet4
        '
        'Expr1TextBox1
        '
        Me.Expr1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "Expr1", True))
        Me.Expr1TextBox1.Location = New System.Drawing.Point(635, 151)
        Me.Expr1TextBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Expr1TextBox1.Name = "Expr1TextBox1"
        Me.Expr1TextBox1.Size = New System.Drawing.Size(37, 25)
        Me.Expr1TextBox1.TabIndex = 170
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.DrabeDexDataSet4
        '
        'ZHMXIDTextBox
        '
        Me.ZHMXIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHMXBindingSource, "ZHMXID", True))
        Me.ZHMXIDTextBox.Location = New System.Drawing.Point(635, 151)
        Me.ZHMXIDTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ZHMXIDTextBox.Name = "ZHMXIDTextBox"
        Me.ZHMXIDTextBox.Size = New System.Drawing.Size(37, 25)
        Me.ZHMXIDTextBox.TabIndex = 171
        '
        'ZHMXBindingSource
        '
        Me.ZHMXBindingSource.DataMember = "ZHMX"
        Me.ZHMXBindingSource.DataSource = Me.DrabeDexDataSet4
        '
        'Expr1TextBox2
        '
        Me.Expr1TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "Expr1", True))
        Me.Expr1TextBox2.Location = New System.Drawing.Point(635, 151)
        Me.Expr1TextBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Expr1TextBox2.Name = "Expr1TextBox2"
        Me.Expr1TextBox2.Size = New System.Drawing.Size(28, 25)
        Me.Expr1TextBox2.TabIndex = 173
        '
        'Expr1TextBox3
        '
        Me.Expr1TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable2BindingSource, "Expr1", True))
        Me.Expr1TextBox3.Location = New System.Drawing.Point(669, 221)
        Me.Expr1TextBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Expr1TextBox3.Name = "Expr1TextBox3"
        Me.Expr1TextBox3.Size = New System.Drawing.Size(28, 25)
        Me.Expr1TextBox3.TabIndex = 174
        '
        'FKDNRDataGridView
        '
        Me.FKDNRDataGridView.AllowUserToAddRows = False
        Me.FKDNRDataGridView.AutoGenerateColumns = False
        Me.FKDNRDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FKDNRDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BHDataGridViewTextBoxColumn1, Me.DYBHDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn1})
        Me.FKDNRDataGridView.ContextMenuStrip = Me.ContextMenuStrip2
        Me.FKDNRDataGridView.DataSource = Me.FKDNRBindingSource
        Me.FKDNRDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.FKDNRDataGridView.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FKDNRDataGridView.Name = "FKDNRDataGridView"
        Me.FKDNRDataGridView.ReadOnly = True
        Me.FKDNRDataGridView.RowHeadersWidth = 51
        Me.FKDNRDataGridView.RowTemplate.Height = 23
        Me.FKDNRDataGridView.Size = New System.Drawing.Size(1020, 195)
        Me.FKDNRDataGridView.TabIndex = 123
        '
        'BHDataGridViewTextBoxColumn1
        '
        Me.BHDataGridViewTextBoxColumn1.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn1.HeaderText = "付款单号"
        Me.BHDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.BHDataGridViewTextBoxColumn1.Name = "BHDataGridViewTextBoxColumn1"
        Me.BHDataGridViewTextBoxColumn1.ReadOnly = True
        Me.BHDataGridViewTextBoxColumn1.Width = 125
        '
        'DYBHDataGridViewTextBoxColumn
        '
        Me.DYBHDataGridViewTextBoxColumn.DataPropertyName = "DYBH"
        Me.DYBHDataGridViewTextBoxColumn.HeaderText = "应付单号"
        Me.DYBHDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DYBHDataGridViewTextBoxColumn.Name = "DYBHDataGridViewTextBoxColumn"
        Me.DYBHDataGridViewTextBoxColumn.ReadOnly = True
        Me.DYBHDataGridViewTextBoxColumn.Width = 125
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "金额"
        Me.PriceDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        Me.PriceDataGridViewTextBoxColumn.ReadOnly = True
        Me.PriceDataGridViewTextBoxColumn.Width = 125
        '
        'StatusDataGridViewTextBoxColumn1
        '
        Me.StatusDataGridViewTextBoxColumn1.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn1.HeaderText = "状态"
        Me.StatusDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.StatusDataGridViewTextBoxColumn1.Name = "StatusDataGridViewTextBoxColumn1"
        Me.StatusDataGridViewTextBoxColumn1.ReadOnly = True
        Me.StatusDataGridViewTextBoxColumn1.Width = 125
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.取消ToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(109, 28)
        '
        '取消ToolStripMenuItem
        '
        Me.取消ToolStripMenuItem.Name = "取消ToolStripMenuItem"
        Me.取消ToolStripMenuItem.Size = New System.Drawing.Size(108, 24)
        Me.取消ToolStripMenuItem.Text = "取消"
        '
        'FKDNRBindingSource
        '
        Me.FKDNRBindingSource.DataMember = "FKDNR"
        Me.FKDNRBindingSource.DataSource = Me.DrabeDexDataSet4
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.FKDDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Size = New System.Drawing.Size(1096, 472)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表信息"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'FKDDataGridView
        '
        Me.FKDDataGridView.AllowUserToAddRows = False
        Me.FKDDataGridView.AutoGenerateColumns = False
        Me.FKDDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FKDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BHDataGridViewTextBoxColumn, Me.GLDDDataGridViewTextBoxColumn, Me.DateOnDataGridViewTextBoxColumn, Me.GYSDataGridViewTextBoxColumn, Me.LXRDataGridViewTextBoxColumn, Me.PhoneDataGridViewTextBoxColumn, Me.FKFSDataGridViewTextBoxColumn, Me.JSJEDataGridViewTextBoxColumn, Me.SFJEDataGridViewTextBoxColumn, Me.JMJEDataGridViewTextBoxColumn, Me.ZHDataGridViewTextBoxColumn, Me.MCDataGridViewTextBoxColumn, Me.JBRDataGridViewTextBoxColumn, Me.BMDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.DescriDataGridViewTextBoxColumn})
        Me.FKDDataGridView.DataSource = Me.FKDBindingSource
        Me.FKDDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FKDDataGridView.Location = New System.Drawing.Point(4, 4)
        Me.FKDDataGridView.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FKDDataGridView.Name = "FKDDataGridView"
        Me.FKDDataGridView.ReadOnly = True
        Me.FKDDataGridView.RowHeadersWidth = 51
        Me.FKDDataGridView.RowTemplate.Height = 23
        Me.FKDDataGridView.Size = New System.Drawing.Size(1088, 464)
        Me.FKDDataGridView.TabIndex = 50
        '
        'BHDataGridViewTextBoxColumn
        '
        Me.BHDataGridViewTextBoxColumn.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn.HeaderText = "付款单号"
        Me.BHDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.BHDataGridViewTextBoxColumn.Name = "BHDataGridViewTextBoxColumn"
        Me.BHDataGridViewTextBoxColumn.ReadOnly = True
        Me.BHDataGridViewTextBoxColumn.Width = 125
        '
        'GLDDDataGridViewTextBoxColumn
        '
        Me.GLDDDataGridViewTextBoxColumn.DataPropertyName = "GLDD"
        Me.GLDDDataGridViewTextBoxColumn.HeaderText = "关联采购单"
        Me.GLDDDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.GLDDDataGridViewTextBoxColumn.Name = "GLDDDataGridViewTextBoxColumn"
        Me.GLDDDataGridViewTextBoxColumn.ReadOnly = True
        Me.GLDDDataGridViewTextBoxColumn.Width = 125
        '
        'DateOnDataGridViewTextBoxColumn
        '
        Me.DateOnDataGridViewTextBoxColumn.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn.HeaderText = "单据时间"
        Me.DateOnDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DateOnDataGridViewTextBoxColumn.Name = "DateOnDataGridViewTextBoxColumn"
        Me.DateOnDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateOnDataGridViewTextBoxColumn.Width = 125
        '
        'GYSDataGridViewTextBoxColumn
        '
        Me.GYSDataGridViewTextBoxColumn.DataPropertyName = "GYS"
        Me.GYSDataGridViewTextBoxColumn.HeaderText = "供应商"
        Me.GYSDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.GYSDataGridViewTextBoxColumn.Name = "GYSDataGridViewTextBoxColumn"
        Me.GYSDataGridViewTextBoxColumn.ReadOnly = True
        Me.GYSDataGridViewTextBoxColumn.Width = 125
        '
        'LXRDataGridViewTextBoxColumn
        '
        Me.LXRDataGridViewTextBoxColumn.DataPropertyName = "LXR"
        Me.LXRDataGridViewTextBoxColumn.HeaderText = "联系人"
        Me.LXRDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.LXRDataGridViewTextBoxColumn.Name = "LXRDataGridViewTextBoxColumn"
        Me.LXRDataGridViewTextBoxColumn.ReadOnly = True
        Me.LXRDataGridViewTextBoxColumn.Width = 125
        '
        'PhoneDataGridViewTextBoxColumn
        '
        Me.PhoneDataGridViewTextBoxColumn.DataPropertyName = "Phone"
        Me.PhoneDataGridViewTextBoxColumn.HeaderText = "电话"
        Me.PhoneDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.PhoneDataGridViewTextBoxColumn.Name = "PhoneDataGridViewTextBoxColumn"
        Me.PhoneDataGridViewTextBoxColumn.ReadOnly = True
        Me.PhoneDataGridViewTextBoxColumn.Width = 125
        '
        'FKFSDataGridViewTextBoxColumn
        '
        Me.FKFSDataGridViewTextBoxColumn.DataPropertyName = "FKFS"
        Me.FKFSDataGridViewTextBoxColumn.HeaderText = "付款方式"
        Me.FKFSDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.FKFSDataGridViewTextBoxColumn.Name = "FKFSDataGridViewTextBoxColumn"
        Me.FKFSDataGridViewTextBoxColumn.ReadOnly = True
        Me.FKFSDataGridViewTextBoxColumn.Width = 125
        '
        'JSJEDataGridViewTextBoxColumn
        '
        Me.JSJEDataGridViewTextBoxColumn.DataPropertyName = "JSJE"
        Me.JSJEDataGridViewTextBoxColumn.HeaderText = "结算金额"
        Me.JSJEDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.JSJEDataGridViewTextBoxColumn.Name = "JSJEDataGridViewTextBoxColumn"
        Me.JSJEDataGridViewTextBoxColumn.ReadOnly = True
        Me.JSJEDataGridViewTextBoxColumn.Width = 125
        '
        'SFJEDataGridViewTextBoxColumn
        '
        Me.SFJEDataGridViewTextBoxColumn.DataPropertyName = "SFJE"
        Me.SFJEDataGridViewTextBoxColumn.HeaderText = "实付金额"
        Me.SFJEDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SFJEDataGridViewTextBoxColumn.Name = "SFJEDataGridViewTextBoxColumn"
        Me.SFJEDataGridViewTextBoxColumn.ReadOnly = True
        Me.SFJEDataGridViewTextBoxColumn.Width = 125
        '
        'JMJEDataGridViewTextBoxColumn
        '
        Me.JMJEDataGridViewTextBoxColumn.DataPropertyName = "JMJE"
        Me.JMJEDataGridViewTextBoxColumn.HeaderText = "减免金额"
        Me.JMJEDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.JMJEDataGridViewTextBoxColumn.Name = "JMJEDataGridViewTextBoxColumn"
        Me.JMJEDataGridViewTextBoxColumn.ReadOnly = True
        Me.JMJEDataGridViewTextBoxColumn.Width = 125
        '
        'ZHDataGridViewTextBoxColumn
        '
        Me.ZHDataGridViewTextBoxColumn.DataPropertyName = "ZH"
        Me.ZHDataGridViewTextBoxColumn.HeaderText = "账户"
        Me.ZHDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.ZHDataGridViewTextBoxColumn.Name = "ZHDataGridViewTextBoxColumn"
        Me.ZHDataGridViewTextBoxColumn.ReadOnly = True
        Me.ZHDataGridViewTextBoxColumn.Width = 125
        '
        'MCDataGridViewTextBoxColumn
        '
        Me.MCDataGridViewTextBoxColumn.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn.HeaderText = "项目名称"
        Me.MCDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.MCDataGridViewTextBoxColumn.Name = "MCDataGridViewTextBoxColumn"
        Me.MCDataGridViewTextBoxColumn.ReadOnly = True
        Me.MCDataGridViewTextBoxColumn.Width = 125
        '
        'JBRDataGridViewTextBoxColumn
        '
        Me.JBRDataGridViewTextBoxColumn.DataPropertyName = "JBR"
        Me.JBRDataGridViewTextBoxColumn.HeaderText = "经办人"
        Me.JBRDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.JBRDataGridViewTextBoxColumn.Name = "JBRDataGridViewTextBoxColumn"
        Me.JBRDataGridViewTextBoxColumn.ReadOnly = True
        Me.JBRDataGridViewTextBoxColumn.Width = 125
        '
        'BMDataGridViewTextBoxColumn
        '
        Me.BMDataGridViewTextBoxColumn.DataPropertyName = "BM"
        Me.BMDataGridViewTextBoxColumn.HeaderText = "部门"
        Me.BMDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.BMDataGridViewTextBoxColumn.Name = "BMDataGridViewTextBoxColumn"
        Me.BMDataGridViewTextBoxColumn.ReadOnly = True
        Me.BMDataGridViewTextBoxColumn.Width = 125
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "状态"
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.YFDDataGridView)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(1107, 159)
        Me.GroupBox1.TabIndex = 86
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "应付单"
        '
        'YFDDataGridView
        '
        Me.YFDDataGridView.AllowUserToAddRows = False
        Me.YFDDataGridView.AutoGenerateColumns = False
        Me.YFDDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.YFDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BHDataGridViewTextBoxColumn2, Me.CGDHDataGridViewTextBoxColumn, Me.LXDataGridViewTextBoxColumn, Me.DateOnDataGridViewTextBoxColumn1, Me.PriceDataGridViewTextBoxColumn1, Me.GYSDataGridViewTextBoxColumn1, Me.LXRDataGridViewTextBoxColumn1, Me.PhoneDataGridViewTextBoxColumn1, Me.FKFSDataGridViewTextBoxColumn1, Me.FKQXDataGridViewTextBoxColumn, Me.SFKPDataGridViewTextBoxColumn, Me.FPLXDataGridViewTextBoxColumn, Me.JKFSDataGridViewTextBoxColumn, Me.JBRDataGridViewTextBoxColumn1, Me.BMDataGridViewTextBoxColumn1, Me.StatusDataGridViewTextBoxColumn2, Me.DescriDataGridViewTextBoxColumn1})
        Me.YFDDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.YFDDataGridView.DataSource = Me.YFDBindingSource
        Me.YFDDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.YFDDataGridView.Location = New System.Drawing.Point(4, 22)
        Me.YFDDataGridView.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.YFDDataGridView.Name = "YFDDataGridView"
        Me.YFDDataGridView.ReadOnly = True
        Me.YFDDataGridView.RowHeadersWidth = 51
        Me.YFDDataGridView.RowTemplate.Height = 23
        Me.YFDDataGridView.Size = New System.Drawing.Size(1099, 133)
        Me.YFDDataGridView.TabIndex = 0
        '
        'BHDataGridViewTextBoxColumn2
        '
        Me.BHDataGridViewTextBoxColumn2.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn2.HeaderText = "应付单号"
        Me.BHDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.BHDataGridViewTextBoxColumn2.Name = "BHDataGridViewTextBoxColumn2"
        Me.BHDataGridViewTextBoxColumn2.ReadOnly = True
        Me.BHDataGridViewTextBoxColumn2.Width = 125
        '
        'CGDHDataGridViewTextBoxColumn
        '
        Me.CGDHDataGridViewTextBoxColumn.DataPropertyName = "CGDH"
        Me.CGDHDataGridViewTextBoxColumn.HeaderText = "关联采购单"
        Me.CGDHDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CGDHDataGridViewTextBoxColumn.Name = "CGDHDataGridViewTextBoxColumn"
        Me.CGDHDataGridViewTextBoxColumn.ReadOnly = True
        Me.CGDHDataGridViewTextBoxColumn.Width = 125
        '
        'LXDataGridViewTextBoxColumn
        '
        Me.LXDataGridViewTextBoxColumn.DataPropertyName = "LX"
        Me.LXDataGridViewTextBoxColumn.HeaderText = "类型"
        Me.LXDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.LXDataGridViewTextBoxColumn.Name = "LXDataGridViewTextBoxColumn"
        Me.LXDataGridViewTextBoxColumn.ReadOnly = True
        Me.LXDataGridViewTextBoxColumn.Width = 125
        '
        'DateOnDataGridViewTextBoxColumn1
        '
        Me.DateOnDataGridViewTextBoxColumn1.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn1.HeaderText = "单据时间"
        Me.DateOnDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DateOnDataGridViewTextBoxColumn1.Name = "DateOnDataGridViewTextBoxColumn1"
        Me.DateOnDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DateOnDataGridViewTextBoxColumn1.Width = 125
        '
        'PriceDataGridViewTextBoxColumn1
        '
        Me.PriceDataGridViewTextBoxColumn1.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn1.HeaderText = "金额"
        Me.PriceDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.PriceDataGridViewTextBoxColumn1.Name = "PriceDataGridViewTextBoxColumn1"
        Me.PriceDataGridViewTextBoxColumn1.ReadOnly = True
        Me.PriceDataGridViewTextBoxColumn1.Width = 125
        '
        'GYSDataGridViewTextBoxColumn1
        '
        Me.GYSDataGridViewTextBoxColumn1.DataPropertyName = "GYS"
        Me.GYSDataGridViewTextBoxColumn1.HeaderText = "供应商"
        Me.GYSDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.GYSDataGridViewTextBoxColumn1.Name = "GYSDataGridViewTextBoxColumn1"
        Me.GYSDataGridViewTextBoxColumn1.ReadOnly = True
        Me.GYSDataGridViewTextBoxColumn1.Width = 125
        '
        'LXRDataGridViewTextBoxColumn1
        '
        Me.LXRDataGridViewTextBoxColumn1.DataPropertyName = "LXR"
        Me.LXRDataGridViewTextBoxColumn1.HeaderText = "联系人"
        Me.LXRDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.LXRDataGridViewTextBoxColumn1.Name = "LXRDataGridViewTextBoxColumn1"
        Me.LXRDataGridViewTextBoxColumn1.ReadOnly = True
        Me.LXRDataGridViewTextBoxColumn1.Width = 125
        '
        'PhoneDataGridViewTextBoxColumn1
        '
        Me.PhoneDataGridViewTextBoxColumn1.DataPropertyName = "Phone"
        Me.PhoneDataGridViewTextBoxColumn1.HeaderText = "电话"
        Me.PhoneDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.PhoneDataGridViewTextBoxColumn1.Name = "PhoneDataGridViewTextBoxColumn1"
        Me.PhoneDataGridViewTextBoxColumn1.ReadOnly = True
        Me.PhoneDataGridViewTextBoxColumn1.Width = 125
        '
        'FKFSDataGridViewTextBoxColumn1
        '
        Me.FKFSDataGridViewTextBoxColumn1.DataPropertyName = "FKFS"
        Me.FKFSDataGridViewTextBoxColumn1.HeaderText = "付款方式"
        Me.FKFSDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.FKFSDataGridViewTextBoxColumn1.Name = "FKFSDataGridViewTextBoxColumn1"
        Me.FKFSDataGridViewTextBoxColumn1.ReadOnly = True
        Me.FKFSDataGridViewTextBoxColumn1.Width = 125
        '
        'FKQXDataGridViewTextBoxColumn
        '
        Me.FKQXDataGridViewTextBoxColumn.DataPropertyName = "FKQX"
        Me.FKQXDataGridViewTextBoxColumn.HeaderText = "付款期限"
        Me.FKQXDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.FKQXDataGridViewTextBoxColumn.Name = "FKQXDataGridViewTextBoxColumn"
        Me.FKQXDataGridViewTextBoxColumn.ReadOnly = True
        Me.FKQXDataGridViewTextBoxColumn.Width = 125
        '
        'SFKPDataGridViewTextBoxColumn
        '
        Me.SFKPDataGridViewTextBoxColumn.DataPropertyName = "SFKP"
        Me.SFKPDataGridViewTextBoxColumn.HeaderText = "是否开票"
        Me.SFKPDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SFKPDataGridViewTextBoxColumn.Name = "SFKPDataGridViewTextBoxColumn"
        Me.SFKPDataGridViewTextBoxColumn.ReadOnly = True
        Me.SFKPDataGridViewTextBoxColumn.Width = 125
        '
        'FPLXDataGridViewTextBoxColumn
        '
        Me.FPLXDataGridViewTextBoxColumn.DataPropertyName = "FPLX"
        Me.FPLXDataGridViewTextBoxColumn.HeaderText = "发票类型"
        Me.FPLXDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.FPLXDataGridViewTextBoxColumn.Name = "FPLXDataGridViewTextBoxColumn"
        Me.FPLXDataGridViewTextBoxColumn.ReadOnly = True
        Me.FPLXDataGridViewTextBoxColumn.Width = 125
        '
        'JKFSDataGridViewTextBoxColumn
        '
        Me.JKFSDataGridViewTextBoxColumn.DataPropertyName = "JKFS"
        Me.JKFSDataGridViewTextBoxColumn.HeaderText = "结款方式"
        Me.JKFSDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.JKFSDataGridViewTextBoxColumn.Name = "JKFSDataGridViewTextBoxColumn"
        Me.JKFSDataGridViewTextBoxColumn.ReadOnly = True
        Me.JKFSDataGridViewTextBoxColumn.Width = 125
        '
        'JBRDataGridViewTextBoxColumn1
        '
        Me.JBRDataGridViewTextBoxColumn1.DataPropertyName = "JBR"
        Me.JBRDataGridViewTextBoxColumn1.HeaderText = "经办人"
        Me.JBRDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.JBRDataGridViewTextBoxColumn1.Name = "JBRDataGridViewTextBoxColumn1"
        Me.JBRDataGridViewTextBoxColumn1.ReadOnly = True
        Me.JBRDataGridViewTextBoxColumn1.Width = 125
        '
        'BMDataGridViewTextBoxColumn1
        '
        Me.BMDataGridViewTextBoxColumn1.DataPropertyName = "BM"
        Me.BMDataGridViewTextBoxColumn1.HeaderText = "部门"
        Me.BMDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.BMDataGridViewTextBoxColumn1.Name = "BMDataGridViewTextBoxColumn1"
        Me.BMDataGridViewTextBoxColumn1.ReadOnly = True
        Me.BMDataGridViewTextBoxColumn1.Width = 125
        '
        'StatusDataGridViewTextBoxColumn2
        '
        Me.StatusDataGridViewTextBoxColumn2.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn2.HeaderText = "状态"
        Me.StatusDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.StatusDataGridViewTextBoxColumn2.Name = "StatusDataGridViewTextBoxColumn2"
        Me.StatusDataGridViewTextBoxColumn2.ReadOnly = True
        Me.StatusDataGridViewTextBoxColumn2.Width = 125
        '
        'DescriDataGridViewTextBoxColumn1
        '
        Me.DescriDataGridViewTextBoxColumn1.DataPropertyName = "Descri"
        Me.DescriDataGridViewTextBoxColumn1.HeaderText = "备注"
        Me.DescriDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DescriDataGridViewTextBoxColumn1.Name = "DescriDataGridViewTextBoxColumn1"
        Me.DescriDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DescriDataGridViewTextBoxColumn1.Width = 125
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.确定ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(109, 28)
        '
        '确定ToolStripMenuItem
        '
        Me.确定ToolStripMenuItem.Name = "确定ToolStripMenuItem"
        Me.确定ToolStripMenuItem.Size = New System.Drawing.Size(108, 24)
        Me.确定ToolStripMenuItem.Text = "选择"
        '
        'YFDBindingSource
        '
        Me.YFDBindingSource.DataMember = "YFD"
        Me.YFDBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'DrabeDexDataSet3
        '
        Me.DrabeDexDataSet3.DataSetName = "drabeDexDataSet3"
        Me.DrabeDexDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'YFDTableAdapter
        '
        Me.YFDTableAdapter.ClearBeforeFill = True
        '
        'FKDTableAdapter
        '
        Me.FKDTableAdapter.ClearBeforeFill = True
        '
        'FKDNRTableAdapter
        '
        Me.FKDNRTableAdapter.ClearBeforeFill = True
        '
        'ZHMXTableAdapter
        '
        Me.ZHMXTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CGTHTableAdapter = Nothing
        Me.TableAdapterManager.CKDNRTableAdapter = Nothing
        Me.TableAdapterManager.CKDTableAdapter = Nothing
        Me.TableAdapterManager.FKDNRTableAdapter = Me.FKDNRTableAdapter
        Me.TableAdapterManager.FKDTableAdapter = Me.FKDTableAdapter
        Me.TableAdapterManager.LSDDTableAdapter = Nothing
        Me.TableAdapterManager.LSNRTableAdapter = Nothing
        Me.TableAdapterManager.THNRTableAdapter = Nothing
        Me.TableAdapterManager.TKDTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RentalInventory.drabeDexDataSet4TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.YUFDTableAdapter = Nothing
        Me.TableAdapterManager.ZHMXTableAdapter = Me.ZHMXTableAdapter
        Me.TableAdapterManager.ZHXXTableAdapter = Me.ZHXXTableAdapter
        Me.TableAdapterManager.ZJRZTableAdapter = Nothing
        '
        'ZHXXTableAdapter
        '
        Me.ZHXXTableAdapter.ClearBeforeFill = True
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'DataTable2TableAdapter
        '
        Me.DataTable2TableAdapter.ClearBeforeFill = True
        '
        'DgVprint1
        '
        Me.DgVprint1.Alignment = System.Drawing.StringAlignment.Center
        Me.DgVprint1.AutoFormat = True
        Me.DgVprint1.AutoResizeRowHeight = False
        Me.DgVprint1.Border = "1111"
        Me.DgVprint1.Columns = 2
        Me.DgVprint1.ColumnSpace = 50!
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
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.CurrentPage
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
        'YUFDTableAdapter
        '
        Me.YUFDTableAdapter.ClearBeforeFill = True
        '
        'frmFKD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1175, 722)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.FKDBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFKD"
        Me.Text = "付款单"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.FKDBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FKDBindingNavigator.ResumeLayout(False)
        Me.FKDBindingNavigator.PerformLayout()
        CType(Me.FKDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.YUFDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YUFDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZHXXBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZHMXBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKDNRDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.FKDNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.FKDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.YFDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.YFDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
