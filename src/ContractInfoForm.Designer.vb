<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContractInfoForm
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
        Me.HireBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet2 = New RentalInventory.drabeDexDataSet2()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.HireNRIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPriceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HireNR2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.CLBTNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.DSPCNRID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DSPCNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.JSDIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BHDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZFDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YKBTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DPFDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJSKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QFJEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JFFSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JSSJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STATUSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JSDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.DataGridView7 = New System.Windows.Forms.DataGridView()
        Me.YSIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumFeeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmployeeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.DataGridView8 = New System.Windows.Forms.DataGridView()
        Me.YSIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumFeeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmployeeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YS1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HireNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HireghNRBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet6 = New RentalInventory.drabeDexDataSet6()
        Me.HireTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.HireTableAdapter()
        Me.HireNRTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.HireNRTableAdapter()
        Me.HireghNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HireghNRTableAdapter = New RentalInventory.drabeDexDataSet6TableAdapters.HireghNRTableAdapter()
        Me.CLBTNRTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.CLBTNRTableAdapter()
        Me.DSPCNRTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.DSPCNRTableAdapter()
        Me.JSDTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.JSDTableAdapter()
        Me.YSTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.YSTableAdapter()
        Me.YS1TableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.YS1TableAdapter()
        Me.DgVprint1 = New VBprinter.DGVprint(Me.components)
        Me.HireNR2TableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.HireNR2TableAdapter()
        Me.CLBTNRIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOffDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DJDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZJDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireNR2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLBTNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSPCNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JSDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YS1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireghNRBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireghNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1448, 51)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 72
        Me.ToolStrip1.Text = "ToolStrip1"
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
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "合同编号", "客户名称", "在租", "完成", "逾期"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(133, 51)
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox2.DropDownWidth = 55
        Me.ToolStripComboBox2.Items.AddRange(New Object() {"="})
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
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 51)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1448, 677)
        Me.SplitContainer1.SplitterDistance = 297
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 73
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HireIDDataGridViewTextBoxColumn, Me.BHDataGridViewTextBoxColumn, Me.KHMCDataGridViewTextBoxColumn, Me.JBRDataGridViewTextBoxColumn, Me.SFZDataGridViewTextBoxColumn, Me.PhoneDataGridViewTextBoxColumn, Me.DateOnDataGridViewTextBoxColumn, Me.DateOffDataGridViewTextBoxColumn, Me.JFFSDataGridViewTextBoxColumn, Me.FKFSDataGridViewTextBoxColumn, Me.YaJinDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.DescriDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.HireBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 51
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(1448, 297)
        Me.DataGridView1.TabIndex = 1
        '
        'HireIDDataGridViewTextBoxColumn
        '
        Me.HireIDDataGridViewTextBoxColumn.DataPropertyName = "HireID"
        Me.HireIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.HireIDDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.HireIDDataGridViewTextBoxColumn.Name = "HireIDDataGridViewTextBoxColumn"
        Me.HireIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.HireIDDataGridViewTextBoxColumn.Width = 50
        '
        'BHDataGridViewTextBoxColumn
        '
        Me.BHDataGridViewTextBoxColumn.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn.HeaderText = "合同编号"
        Me.BHDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.BHDataGridViewTextBoxColumn.Name = "BHDataGridViewTextBoxColumn"
        Me.BHDataGridViewTextBoxColumn.ReadOnly = True
        Me.BHDataGridViewTextBoxColumn.Width = 125
        '
        'KHMCDataGridViewTextBoxColumn
        '
        Me.KHMCDataGridViewTextBoxColumn.DataPropertyName = "KHMC"
        Me.KHMCDataGridViewTextBoxColumn.HeaderText = "客户名称"
        Me.KHMCDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.KHMCDataGridViewTextBoxColumn.Name = "KHMCDataGridViewTextBoxColumn"
        Me.KHMCDataGridViewTextBoxColumn.ReadOnly = True
        Me.KHMCDataGridViewTextBoxColumn.Width = 125
        '
        'JBRDataGridViewTextBoxColumn
        '
        Me.JBRDataGridViewTextBoxColumn.DataPropertyName = "JBR"
        Me.JBRDataGridViewTextBoxColumn.HeaderText = "联系人"
        Me.JBRDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.JBRDataGridViewTextBoxColumn.Name = "JBRDataGridViewTextBoxColumn"
        Me.JBRDataGridViewTextBoxColumn.ReadOnly = True
        Me.JBRDataGridViewTextBoxColumn.Width = 125
        '
        'SFZDataGridViewTextBoxColumn
        '
        Me.SFZDataGridViewTextBoxColumn.DataPropertyName = "SFZ"
        Me.SFZDataGridViewTextBoxColumn.HeaderText = "证件号码"
        Me.SFZDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SFZDataGridViewTextBoxColumn.Name = "SFZDataGridViewTextBoxColumn"
        Me.SFZDataGridViewTextBoxColumn.ReadOnly = True
        Me.SFZDataGridViewTextBoxColumn.Width = 125
        '
        'PhoneDataGridViewTextBoxColumn
        '
        Me.PhoneDataGridViewTextBoxColumn.DataPropertyName = "Phone"
        Me.PhoneDataGridViewTextBoxColumn.HeaderText = "联系电话"
        Me.PhoneDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.PhoneDataGridViewTextBoxColumn.Name = "PhoneDataGridViewTextBoxColumn"
        Me.PhoneDataGridViewTextBoxColumn.ReadOnly = True
        Me.PhoneDataGridViewTextBoxColumn.Width = 125
        '
        'DateOnDataGridViewTextBoxColumn
        '
        Me.DateOnDataGridViewTextBoxColumn.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn.HeaderText = "租赁时间"
        Me.DateOnDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DateOnDataGridViewTextBoxColumn.Name = "DateOnDataGridViewTextBoxColumn"
        Me.DateOnDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateOnDataGridViewTextBoxColumn.Width = 125
        '
        'DateOffDataGridViewTextBoxColumn
        '
        Me.DateOffDataGridViewTextBoxColumn.DataPropertyName = "DateOff"
        Me.DateOffDataGridViewTextBoxColumn.HeaderText = "预计结束时间"
        Me.DateOffDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DateOffDataGridViewTextBoxColumn.Name = "DateOffDataGridViewTextBoxColumn"
        Me.DateOffDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateOffDataGridViewTextBoxColumn.Width = 110
        '
        'JFFSDataGridViewTextBoxColumn
        '
        Me.JFFSDataGridViewTextBoxColumn.DataPropertyName = "JFFS"
        Me.JFFSDataGridViewTextBoxColumn.HeaderText = "计费方式"
        Me.JFFSDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.JFFSDataGridViewTextBoxColumn.Name = "JFFSDataGridViewTextBoxColumn"
        Me.JFFSDataGridViewTextBoxColumn.ReadOnly = True
        Me.JFFSDataGridViewTextBoxColumn.Width = 125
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
        'YaJinDataGridViewTextBoxColumn
        '
        Me.YaJinDataGridViewTextBoxColumn.DataPropertyName = "YaJin"
        Me.YaJinDataGridViewTextBoxColumn.HeaderText = "押金"
        Me.YaJinDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.YaJinDataGridViewTextBoxColumn.Name = "YaJinDataGridViewTextBoxColumn"
        Me.YaJinDataGridViewTextBoxColumn.ReadOnly = True
        Me.YaJinDataGridViewTextBoxColumn.Width = 125
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "日租金"
        Me.PriceDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        Me.PriceDataGridViewTextBoxColumn.ReadOnly = True
        Me.PriceDataGridViewTextBoxColumn.Width = 125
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1448, 375)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(1440, 346)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "在租内容"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HireNRIDDataGridViewTextBoxColumn, Me.BMDataGridViewTextBoxColumn, Me.LXDataGridViewTextBoxColumn, Me.MCDataGridViewTextBoxColumn, Me.GGDataGridViewTextBoxColumn, Me.DWDataGridViewTextBoxColumn, Me.SLDataGridViewTextBoxColumn, Me.UnitPriceColumn})
        Me.DataGridView2.DataSource = Me.HireNR2BindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(4, 4)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersWidth = 51
        Me.DataGridView2.RowTemplate.Height = 23
        Me.DataGridView2.Size = New System.Drawing.Size(1432, 338)
        Me.DataGridView2.TabIndex = 1
        '
        'HireNRIDDataGridViewTextBoxColumn
        '
        Me.HireNRIDDataGridViewTextBoxColumn.DataPropertyName = "HireNRID"
        Me.HireNRIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.HireNRIDDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.HireNRIDDataGridViewTextBoxColumn.Name = "HireNRIDDataGridViewTextBoxColumn"
        Me.HireNRIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.HireNRIDDataGridViewTextBoxColumn.Width = 50
        '
        'BMDataGridViewTextBoxColumn
        '
        Me.BMDataGridViewTextBoxColumn.DataPropertyName = "BM"
        Me.BMDataGridViewTextBoxColumn.HeaderText = "编码"
        Me.BMDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.BMDataGridViewTextBoxColumn.Name = "BMDataGridViewTextBoxColumn"
        Me.BMDataGridViewTextBoxColumn.ReadOnly = True
        Me.BMDataGridViewTextBoxColumn.Width = 80
        '
        'LXDataGridViewTextBoxColumn
        '
        Me.LXDataGridViewTextBoxColumn.DataPropertyName = "LX"
        Me.LXDataGridViewTextBoxColumn.HeaderText = "类型"
        Me.LXDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.LXDataGridViewTextBoxColumn.Name = "LXDataGridViewTextBoxColumn"
        Me.LXDataGridViewTextBoxColumn.ReadOnly = True
        Me.LXDataGridViewTextBoxColumn.Width = 80
        '
        'MCDataGridViewTextBoxColumn
        '
        Me.MCDataGridViewTextBoxColumn.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn.HeaderText = "名称"
        Me.MCDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.MCDataGridViewTextBoxColumn.Name = "MCDataGridViewTextBoxColumn"
        Me.MCDataGridViewTextBoxColumn.ReadOnly = True
        Me.MCDataGridViewTextBoxColumn.Width = 80
        '
        'GGDataGridViewTextBoxColumn
        '
        Me.GGDataGridViewTextBoxColumn.DataPropertyName = "GG"
        Me.GGDataGridViewTextBoxColumn.HeaderText = "规格"
        Me.GGDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.GGDataGridViewTextBoxColumn.Name = "GGDataGridViewTextBoxColumn"
        Me.GGDataGridViewTextBoxColumn.ReadOnly = True
        Me.GGDataGridViewTextBoxColumn.Width = 80
        '
        'DWDataGridViewTextBoxColumn
        '
        Me.DWDataGridViewTextBoxColumn.DataPropertyName = "DW"
        Me.DWDataGridViewTextBoxColumn.HeaderText = "计量单位"
        Me.DWDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DWDataGridViewTextBoxColumn.Name = "DWDataGridViewTextBoxColumn"
        Me.DWDataGridViewTextBoxColumn.ReadOnly = True
        Me.DWDataGridViewTextBoxColumn.Width = 80
        '
        'SLDataGridViewTextBoxColumn
        '
        Me.SLDataGridViewTextBoxColumn.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn.HeaderText = "序列号"
        Me.SLDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SLDataGridViewTextBoxColumn.Name = "SLDataGridViewTextBoxColumn"
        Me.SLDataGridViewTextBoxColumn.ReadOnly = True
        Me.SLDataGridViewTextBoxColumn.Width = 80
        '
        'UnitPriceColumn
        '
        Me.UnitPriceColumn.DataPropertyName = "DJ"
        Me.UnitPriceColumn.HeaderText = "单价"
        Me.UnitPriceColumn.MinimumWidth = 6
        Me.UnitPriceColumn.Name = "DJ"
        Me.UnitPriceColumn.ReadOnly = True
        Me.UnitPriceColumn.Width = 125
        '
        'HireNR2BindingSource
        '
        Me.HireNR2BindingSource.DataMember = "HireNR2"
        Me.HireNR2BindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1440, 346)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "报停记录"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CLBTNRIDDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DateOnDataGridViewTextBoxColumn1, Me.DateOffDataGridViewTextBoxColumn1, Me.TSDataGridViewTextBoxColumn, Me.DJDataGridViewTextBoxColumn1, Me.ZJDataGridViewTextBoxColumn1})
        Me.DataGridView4.DataSource = Me.CLBTNRBindingSource
        Me.DataGridView4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView4.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.RowHeadersWidth = 51
        Me.DataGridView4.RowTemplate.Height = 23
        Me.DataGridView4.Size = New System.Drawing.Size(1440, 346)
        Me.DataGridView4.TabIndex = 1
        '
        'CLBTNRBindingSource
        '
        Me.CLBTNRBindingSource.DataMember = "CLBTNR"
        Me.CLBTNRBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridView5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1440, 340)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "丢失赔偿记录"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToDeleteRows = False
        Me.DataGridView5.AutoGenerateColumns = False
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DSPCNRID, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.DataGridView5.DataSource = Me.DSPCNRBindingSource
        Me.DataGridView5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView5.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.ReadOnly = True
        Me.DataGridView5.RowHeadersWidth = 51
        Me.DataGridView5.RowTemplate.Height = 23
        Me.DataGridView5.Size = New System.Drawing.Size(1440, 340)
        Me.DataGridView5.TabIndex = 1
        '
        'DSPCNRID
        '
        Me.DSPCNRID.DataPropertyName = "DSPCNRID"
        Me.DSPCNRID.HeaderText = "ID"
        Me.DSPCNRID.MinimumWidth = 6
        Me.DSPCNRID.Name = "DSPCNRID"
        Me.DSPCNRID.ReadOnly = True
        Me.DSPCNRID.Width = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "MC"
        Me.DataGridViewTextBoxColumn5.HeaderText = "名称"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 125
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "GG"
        Me.DataGridViewTextBoxColumn6.HeaderText = "规格"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 125
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DW"
        Me.DataGridViewTextBoxColumn7.HeaderText = "计量单位"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 125
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "DateOn"
        Me.DataGridViewTextBoxColumn8.HeaderText = "丢失时间"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 125
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "SL"
        Me.DataGridViewTextBoxColumn9.HeaderText = "序列号"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 125
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "DJ"
        Me.DataGridViewTextBoxColumn10.HeaderText = "单价"
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 125
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ZJ"
        Me.DataGridViewTextBoxColumn11.HeaderText = "赔偿金额"
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 125
        '
        'DSPCNRBindingSource
        '
        Me.DSPCNRBindingSource.DataMember = "DSPCNR"
        Me.DSPCNRBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.DataGridView6)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1440, 340)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "结算单记录"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'DataGridView6
        '
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.AllowUserToDeleteRows = False
        Me.DataGridView6.AutoGenerateColumns = False
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.JSDIDDataGridViewTextBoxColumn, Me.BHDataGridViewTextBoxColumn1, Me.NDDataGridViewTextBoxColumn, Me.YDDataGridViewTextBoxColumn, Me.D1DataGridViewTextBoxColumn, Me.D2DataGridViewTextBoxColumn, Me.ZJDataGridViewTextBoxColumn, Me.ZFDataGridViewTextBoxColumn, Me.YKBTDataGridViewTextBoxColumn, Me.DPFDataGridViewTextBoxColumn, Me.SJSKDataGridViewTextBoxColumn, Me.QFJEDataGridViewTextBoxColumn, Me.JFFSDataGridViewTextBoxColumn1, Me.JSSJDataGridViewTextBoxColumn, Me.STATUSDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn12})
        Me.DataGridView6.DataSource = Me.JSDBindingSource
        Me.DataGridView6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView6.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.ReadOnly = True
        Me.DataGridView6.RowHeadersWidth = 51
        Me.DataGridView6.RowTemplate.Height = 23
        Me.DataGridView6.Size = New System.Drawing.Size(1440, 340)
        Me.DataGridView6.TabIndex = 79
        '
        'JSDIDDataGridViewTextBoxColumn
        '
        Me.JSDIDDataGridViewTextBoxColumn.DataPropertyName = "JSDID"
        Me.JSDIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.JSDIDDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.JSDIDDataGridViewTextBoxColumn.Name = "JSDIDDataGridViewTextBoxColumn"
        Me.JSDIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.JSDIDDataGridViewTextBoxColumn.Width = 50
        '
        'BHDataGridViewTextBoxColumn1
        '
        Me.BHDataGridViewTextBoxColumn1.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn1.HeaderText = "结算单号"
        Me.BHDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.BHDataGridViewTextBoxColumn1.Name = "BHDataGridViewTextBoxColumn1"
        Me.BHDataGridViewTextBoxColumn1.ReadOnly = True
        Me.BHDataGridViewTextBoxColumn1.Width = 120
        '
        'NDDataGridViewTextBoxColumn
        '
        Me.NDDataGridViewTextBoxColumn.DataPropertyName = "ND"
        Me.NDDataGridViewTextBoxColumn.HeaderText = "年度"
        Me.NDDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.NDDataGridViewTextBoxColumn.Name = "NDDataGridViewTextBoxColumn"
        Me.NDDataGridViewTextBoxColumn.ReadOnly = True
        Me.NDDataGridViewTextBoxColumn.Width = 60
        '
        'YDDataGridViewTextBoxColumn
        '
        Me.YDDataGridViewTextBoxColumn.DataPropertyName = "YD"
        Me.YDDataGridViewTextBoxColumn.HeaderText = "月份"
        Me.YDDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.YDDataGridViewTextBoxColumn.Name = "YDDataGridViewTextBoxColumn"
        Me.YDDataGridViewTextBoxColumn.ReadOnly = True
        Me.YDDataGridViewTextBoxColumn.Width = 60
        '
        'D1DataGridViewTextBoxColumn
        '
        Me.D1DataGridViewTextBoxColumn.DataPropertyName = "D1"
        Me.D1DataGridViewTextBoxColumn.HeaderText = "开始时间"
        Me.D1DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.D1DataGridViewTextBoxColumn.Name = "D1DataGridViewTextBoxColumn"
        Me.D1DataGridViewTextBoxColumn.ReadOnly = True
        Me.D1DataGridViewTextBoxColumn.Width = 80
        '
        'D2DataGridViewTextBoxColumn
        '
        Me.D2DataGridViewTextBoxColumn.DataPropertyName = "D2"
        Me.D2DataGridViewTextBoxColumn.HeaderText = "截止时间"
        Me.D2DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.D2DataGridViewTextBoxColumn.Name = "D2DataGridViewTextBoxColumn"
        Me.D2DataGridViewTextBoxColumn.ReadOnly = True
        Me.D2DataGridViewTextBoxColumn.Width = 80
        '
        'ZJDataGridViewTextBoxColumn
        '
        Me.ZJDataGridViewTextBoxColumn.DataPropertyName = "ZJ"
        Me.ZJDataGridViewTextBoxColumn.HeaderText = "租金"
        Me.ZJDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.ZJDataGridViewTextBoxColumn.Name = "ZJDataGridViewTextBoxColumn"
        Me.ZJDataGridViewTextBoxColumn.ReadOnly = True
        Me.ZJDataGridViewTextBoxColumn.Width = 60
        '
        'ZFDataGridViewTextBoxColumn
        '
        Me.ZFDataGridViewTextBoxColumn.DataPropertyName = "ZF"
        Me.ZFDataGridViewTextBoxColumn.HeaderText = "杂费"
        Me.ZFDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.ZFDataGridViewTextBoxColumn.Name = "ZFDataGridViewTextBoxColumn"
        Me.ZFDataGridViewTextBoxColumn.ReadOnly = True
        Me.ZFDataGridViewTextBoxColumn.Width = 60
        '
        'YKBTDataGridViewTextBoxColumn
        '
        Me.YKBTDataGridViewTextBoxColumn.DataPropertyName = "YKBT"
        Me.YKBTDataGridViewTextBoxColumn.HeaderText = "报停应扣"
        Me.YKBTDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.YKBTDataGridViewTextBoxColumn.Name = "YKBTDataGridViewTextBoxColumn"
        Me.YKBTDataGridViewTextBoxColumn.ReadOnly = True
        Me.YKBTDataGridViewTextBoxColumn.Width = 80
        '
        'DPFDataGridViewTextBoxColumn
        '
        Me.DPFDataGridViewTextBoxColumn.DataPropertyName = "DPF"
        Me.DPFDataGridViewTextBoxColumn.HeaderText = "丢赔费用"
        Me.DPFDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DPFDataGridViewTextBoxColumn.Name = "DPFDataGridViewTextBoxColumn"
        Me.DPFDataGridViewTextBoxColumn.ReadOnly = True
        Me.DPFDataGridViewTextBoxColumn.Width = 80
        '
        'SJSKDataGridViewTextBoxColumn
        '
        Me.SJSKDataGridViewTextBoxColumn.DataPropertyName = "SJSK"
        Me.SJSKDataGridViewTextBoxColumn.HeaderText = "实际收款"
        Me.SJSKDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SJSKDataGridViewTextBoxColumn.Name = "SJSKDataGridViewTextBoxColumn"
        Me.SJSKDataGridViewTextBoxColumn.ReadOnly = True
        Me.SJSKDataGridViewTextBoxColumn.Width = 80
        '
        'QFJEDataGridViewTextBoxColumn
        '
        Me.QFJEDataGridViewTextBoxColumn.DataPropertyName = "QFJE"
        Me.QFJEDataGridViewTextBoxColumn.HeaderText = "欠费金额"
        Me.QFJEDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QFJEDataGridViewTextBoxColumn.Name = "QFJEDataGridViewTextBoxColumn"
        Me.QFJEDataGridViewTextBoxColumn.ReadOnly = True
        Me.QFJEDataGridViewTextBoxColumn.Width = 80
        '
        'JFFSDataGridViewTextBoxColumn1
        '
        Me.JFFSDataGridViewTextBoxColumn1.DataPropertyName = "JFFS"
        Me.JFFSDataGridViewTextBoxColumn1.HeaderText = "计费方式"
        Me.JFFSDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.JFFSDataGridViewTextBoxColumn1.Name = "JFFSDataGridViewTextBoxColumn1"
        Me.JFFSDataGridViewTextBoxColumn1.ReadOnly = True
        Me.JFFSDataGridViewTextBoxColumn1.Width = 80
        '
        'JSSJDataGridViewTextBoxColumn
        '
        Me.JSSJDataGridViewTextBoxColumn.DataPropertyName = "JSSJ"
        Me.JSSJDataGridViewTextBoxColumn.HeaderText = "计划时间"
        Me.JSSJDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.JSSJDataGridViewTextBoxColumn.Name = "JSSJDataGridViewTextBoxColumn"
        Me.JSSJDataGridViewTextBoxColumn.ReadOnly = True
        Me.JSSJDataGridViewTextBoxColumn.Width = 80
        '
        'STATUSDataGridViewTextBoxColumn1
        '
        Me.STATUSDataGridViewTextBoxColumn1.DataPropertyName = "STATUS"
        Me.STATUSDataGridViewTextBoxColumn1.HeaderText = "状态"
        Me.STATUSDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.STATUSDataGridViewTextBoxColumn1.Name = "STATUSDataGridViewTextBoxColumn1"
        Me.STATUSDataGridViewTextBoxColumn1.ReadOnly = True
        Me.STATUSDataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "应收合计"
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 80
        '
        'JSDBindingSource
        '
        Me.JSDBindingSource.DataMember = "JSD"
        Me.JSDBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.DataGridView7)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1440, 340)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "已付记录"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'DataGridView7
        '
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView7.AllowUserToDeleteRows = False
        Me.DataGridView7.AutoGenerateColumns = False
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YSIDDataGridViewTextBoxColumn, Me.SumFeeDataGridViewTextBoxColumn, Me.EmployeeDataGridViewTextBoxColumn, Me.DateOnDataGridViewTextBoxColumn2, Me.DescriDataGridViewTextBoxColumn1})
        Me.DataGridView7.DataSource = Me.YSBindingSource
        Me.DataGridView7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView7.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.RowHeadersWidth = 51
        Me.DataGridView7.RowTemplate.Height = 23
        Me.DataGridView7.Size = New System.Drawing.Size(1440, 340)
        Me.DataGridView7.TabIndex = 0
        '
        'YSIDDataGridViewTextBoxColumn
        '
        Me.YSIDDataGridViewTextBoxColumn.DataPropertyName = "YSID"
        Me.YSIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.YSIDDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.YSIDDataGridViewTextBoxColumn.Name = "YSIDDataGridViewTextBoxColumn"
        Me.YSIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.YSIDDataGridViewTextBoxColumn.Width = 80
        '
        'SumFeeDataGridViewTextBoxColumn
        '
        Me.SumFeeDataGridViewTextBoxColumn.DataPropertyName = "SumFee"
        Me.SumFeeDataGridViewTextBoxColumn.HeaderText = "金额(元)"
        Me.SumFeeDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SumFeeDataGridViewTextBoxColumn.Name = "SumFeeDataGridViewTextBoxColumn"
        Me.SumFeeDataGridViewTextBoxColumn.Width = 125
        '
        'EmployeeDataGridViewTextBoxColumn
        '
        Me.EmployeeDataGridViewTextBoxColumn.DataPropertyName = "Employee"
        Me.EmployeeDataGridViewTextBoxColumn.HeaderText = "经办人"
        Me.EmployeeDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.EmployeeDataGridViewTextBoxColumn.Name = "EmployeeDataGridViewTextBoxColumn"
        Me.EmployeeDataGridViewTextBoxColumn.Width = 125
        '
        'DateOnDataGridViewTextBoxColumn2
        '
        Me.DateOnDataGridViewTextBoxColumn2.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn2.HeaderText = "业务时间"
        Me.DateOnDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.DateOnDataGridViewTextBoxColumn2.Name = "DateOnDataGridViewTextBoxColumn2"
        Me.DateOnDataGridViewTextBoxColumn2.Width = 125
        '
        'DescriDataGridViewTextBoxColumn1
        '
        Me.DescriDataGridViewTextBoxColumn1.DataPropertyName = "Descri"
        Me.DescriDataGridViewTextBoxColumn1.HeaderText = "说明"
        Me.DescriDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DescriDataGridViewTextBoxColumn1.Name = "DescriDataGridViewTextBoxColumn1"
        Me.DescriDataGridViewTextBoxColumn1.Width = 125
        '
        'YSBindingSource
        '
        Me.YSBindingSource.DataMember = "YS"
        Me.YSBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.DataGridView8)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1440, 340)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "待付记录"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'DataGridView8
        '
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.AllowUserToDeleteRows = False
        Me.DataGridView8.AutoGenerateColumns = False
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YSIDDataGridViewTextBoxColumn1, Me.SumFeeDataGridViewTextBoxColumn1, Me.EmployeeDataGridViewTextBoxColumn1, Me.DateOnDataGridViewTextBoxColumn3, Me.DescriDataGridViewTextBoxColumn2})
        Me.DataGridView8.DataSource = Me.YS1BindingSource
        Me.DataGridView8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView8.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.RowHeadersWidth = 51
        Me.DataGridView8.RowTemplate.Height = 23
        Me.DataGridView8.Size = New System.Drawing.Size(1440, 340)
        Me.DataGridView8.TabIndex = 0
        '
        'YSIDDataGridViewTextBoxColumn1
        '
        Me.YSIDDataGridViewTextBoxColumn1.DataPropertyName = "YSID"
        Me.YSIDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.YSIDDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.YSIDDataGridViewTextBoxColumn1.Name = "YSIDDataGridViewTextBoxColumn1"
        Me.YSIDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.YSIDDataGridViewTextBoxColumn1.Width = 70
        '
        'SumFeeDataGridViewTextBoxColumn1
        '
        Me.SumFeeDataGridViewTextBoxColumn1.DataPropertyName = "SumFee"
        Me.SumFeeDataGridViewTextBoxColumn1.HeaderText = "金额(元)"
        Me.SumFeeDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.SumFeeDataGridViewTextBoxColumn1.Name = "SumFeeDataGridViewTextBoxColumn1"
        Me.SumFeeDataGridViewTextBoxColumn1.Width = 125
        '
        'EmployeeDataGridViewTextBoxColumn1
        '
        Me.EmployeeDataGridViewTextBoxColumn1.DataPropertyName = "Employee"
        Me.EmployeeDataGridViewTextBoxColumn1.HeaderText = "经办人"
        Me.EmployeeDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.EmployeeDataGridViewTextBoxColumn1.Name = "EmployeeDataGridViewTextBoxColumn1"
        Me.EmployeeDataGridViewTextBoxColumn1.Width = 125
        '
        'DateOnDataGridViewTextBoxColumn3
        '
        Me.DateOnDataGridViewTextBoxColumn3.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn3.HeaderText = "业务时间"
        Me.DateOnDataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DateOnDataGridViewTextBoxColumn3.Name = "DateOnDataGridViewTextBoxColumn3"
        Me.DateOnDataGridViewTextBoxColumn3.Width = 125
        '
        'DescriDataGridViewTextBoxColumn2
        '
        Me.DescriDataGridViewTextBoxColumn2.DataPropertyName = "Descri"
        Me.DescriDataGridViewTextBoxColumn2.HeaderText = "说明"
        Me.DescriDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.DescriDataGridViewTextBoxColumn2.Name = "DescriDataGridViewTextBoxColumn2"
        Me.DescriDataGridViewTextBoxColumn2.Width = 125
        '
        'YS1BindingSource
        '
        Me.YS1BindingSource.DataMember = "YS1"
        Me.YS1BindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'HireNRBindingSource
        '
        Me.HireNRBindingSource.DataMember = "HireNR"
        Me.HireNRBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'HireghNRBindingSource1
        '
        Me.HireghNRBindingSource1.DataMember = "HireghNR"
        Me.HireghNRBindingSource1.DataSource = Me.DrabeDexDataSet6
        '
        'DrabeDexDataSet6
        '
        Me.DrabeDexDataSet6.DataSetName = "drabeDexDataSet6"
        Me.DrabeDexDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HireTableAdapter
        '
        Me.HireTableAdapter.ClearBeforeFill = True
        '
        'HireNRTableAdapter
        '
        Me.HireNRTableAdapter.ClearBeforeFill = True
        '
        'HireghNRBindingSource
        '
        Me.HireghNRBindingSource.DataMember = "HireghNR"
        Me.HireghNRBindingSource.DataSource = Me.DrabeDexDataSet6
        '
        'HireghNRTableAdapter
        '
        Me.HireghNRTableAdapter.ClearBeforeFill = True
        '
        'CLBTNRTableAdapter
        '
        Me.CLBTNRTableAdapter.ClearBeforeFill = True
        '
        'DSPCNRTableAdapter
        '
        Me.DSPCNRTableAdapter.ClearBeforeFill = True
        '
        'JSDTableAdapter
        '
        Me.JSDTableAdapter.ClearBeforeFill = True
        '
        'YSTableAdapter
        '
        Me.YSTableAdapter.ClearBeforeFill = True
        '
        'YS1TableAdapter
        '
        Me.YS1TableAdapter.ClearBeforeFill = True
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
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.all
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
        'HireNR2TableAdapter
        '
        Me.HireNR2TableAdapter.ClearBeforeFill = True
        '
        'CLBTNRIDDataGridViewTextBoxColumn
        '
        Me.CLBTNRIDDataGridViewTextBoxColumn.DataPropertyName = "CLBTNRID"
        Me.CLBTNRIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.CLBTNRIDDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CLBTNRIDDataGridViewTextBoxColumn.Name = "CLBTNRIDDataGridViewTextBoxColumn"
        Me.CLBTNRIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.CLBTNRIDDataGridViewTextBoxColumn.Width = 50
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MC"
        Me.DataGridViewTextBoxColumn1.HeaderText = "名称"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 125
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "GG"
        Me.DataGridViewTextBoxColumn2.HeaderText = "规格"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 125
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DW"
        Me.DataGridViewTextBoxColumn3.HeaderText = "计量单位"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 125
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SL1"
        Me.DataGridViewTextBoxColumn4.HeaderText = "序列号"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 125
        '
        'DateOnDataGridViewTextBoxColumn1
        '
        Me.DateOnDataGridViewTextBoxColumn1.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn1.HeaderText = "报停时间"
        Me.DateOnDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DateOnDataGridViewTextBoxColumn1.Name = "DateOnDataGridViewTextBoxColumn1"
        Me.DateOnDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DateOnDataGridViewTextBoxColumn1.Width = 125
        '
        'DateOffDataGridViewTextBoxColumn1
        '
        Me.DateOffDataGridViewTextBoxColumn1.DataPropertyName = "DateOff"
        Me.DateOffDataGridViewTextBoxColumn1.HeaderText = "截止时间"
        Me.DateOffDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DateOffDataGridViewTextBoxColumn1.Name = "DateOffDataGridViewTextBoxColumn1"
        Me.DateOffDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DateOffDataGridViewTextBoxColumn1.Width = 125
        '
        'TSDataGridViewTextBoxColumn
        '
        Me.TSDataGridViewTextBoxColumn.DataPropertyName = "TS"
        Me.TSDataGridViewTextBoxColumn.HeaderText = "报停天数"
        Me.TSDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.TSDataGridViewTextBoxColumn.Name = "TSDataGridViewTextBoxColumn"
        Me.TSDataGridViewTextBoxColumn.ReadOnly = True
        Me.TSDataGridViewTextBoxColumn.Width = 125
        '
        'DJDataGridViewTextBoxColumn1
        '
        Me.DJDataGridViewTextBoxColumn1.DataPropertyName = "DJ"
        Me.DJDataGridViewTextBoxColumn1.HeaderText = "单价"
        Me.DJDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DJDataGridViewTextBoxColumn1.Name = "DJDataGridViewTextBoxColumn1"
        Me.DJDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DJDataGridViewTextBoxColumn1.Width = 125
        '
        'ZJDataGridViewTextBoxColumn1
        '
        Me.ZJDataGridViewTextBoxColumn1.DataPropertyName = "ZJ"
        Me.ZJDataGridViewTextBoxColumn1.HeaderText = "报停金额"
        Me.ZJDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.ZJDataGridViewTextBoxColumn1.Name = "ZJDataGridViewTextBoxColumn1"
        Me.ZJDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ZJDataGridViewTextBoxColumn1.Width = 125
        '
        'ContractInfoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1448, 728)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "ContractInfoForm"
        Me.Text = "合同信息"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireNR2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLBTNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSPCNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JSDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YS1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireghNRBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireghNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents HireBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrabeDexDataSet2 As RentalInventory.drabeDexDataSet2
    Friend WithEvents HireTableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.HireTableAdapter
    Friend WithEvents HireNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HireNRTableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.HireNRTableAdapter
    Friend WithEvents DrabeDexDataSet6 As RentalInventory.drabeDexDataSet6
    Friend WithEvents HireghNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HireghNRTableAdapter As RentalInventory.drabeDexDataSet6TableAdapters.HireghNRTableAdapter
    Friend WithEvents HireghNRBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CLBTNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CLBTNRTableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.CLBTNRTableAdapter
    Friend WithEvents DSPCNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSPCNRTableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.DSPCNRTableAdapter
    Friend WithEvents JSDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JSDTableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.JSDTableAdapter
    Friend WithEvents YSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents YS1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents YSTableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.YSTableAdapter
    Friend WithEvents YS1TableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.YS1TableAdapter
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
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents HireNRIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPriceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HireNR2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents DSPCNRID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView6 As System.Windows.Forms.DataGridView
    Friend WithEvents JSDIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BHDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents D1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents D2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZFDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YKBTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DPFDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SJSKDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QFJEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JFFSDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JSSJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STATUSDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView
    Friend WithEvents YSIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumFeeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmployeeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView8 As System.Windows.Forms.DataGridView
    Friend WithEvents YSIDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumFeeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmployeeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HireNR2TableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.HireNR2TableAdapter
    Friend WithEvents CLBTNRIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOffDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DJDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZJDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
