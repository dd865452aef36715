<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHireEnd
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container
        Dim LXLabel As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim SLLabel As System.Windows.Forms.Label
        Dim MCLabel As System.Windows.Forms.Label
        Dim GHSLLabel As System.Windows.Forms.Label
        Dim DateOnLabel As System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.HireIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KHMCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JBRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SFZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateOffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JFFSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FKFSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.YaJinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HireBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet2 = New RentalInventory.drabeDexDataSet2
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.HireNRIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DJ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GHSJ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HireNR2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.BMTextBox = New System.Windows.Forms.TextBox
        Me.SLTextBox = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.MCTextBox = New System.Windows.Forms.TextBox
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.HireNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet6 = New RentalInventory.drabeDexDataSet6
        Me.DgVprint1 = New VBprinter.DGVprint(Me.components)
        Me.HireTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.HireTableAdapter
        Me.HireNRTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.HireNRTableAdapter
        Me.HireNR2TableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.HireNR2TableAdapter
        LXLabel = New System.Windows.Forms.Label
        BMLabel = New System.Windows.Forms.Label
        SLLabel = New System.Windows.Forms.Label
        MCLabel = New System.Windows.Forms.Label
        GHSLLabel = New System.Windows.Forms.Label
        DateOnLabel = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireNR2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LXLabel
        '
        LXLabel.AutoSize = True
        LXLabel.Location = New System.Drawing.Point(45, 88)
        LXLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        LXLabel.Name = "LXLabel"
        LXLabel.Size = New System.Drawing.Size(37, 15)
        LXLabel.TabIndex = 256
        LXLabel.Text = "类型"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(45, 54)
        BMLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(37, 15)
        BMLabel.TabIndex = 252
        BMLabel.Text = "编码"
        '
        'SLLabel
        '
        SLLabel.AutoSize = True
        SLLabel.Location = New System.Drawing.Point(31, 121)
        SLLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SLLabel.Name = "SLLabel"
        SLLabel.Size = New System.Drawing.Size(52, 15)
        SLLabel.TabIndex = 253
        SLLabel.Text = "序列号"
        '
        'MCLabel
        '
        MCLabel.AutoSize = True
        MCLabel.Location = New System.Drawing.Point(304, 88)
        MCLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        MCLabel.Name = "MCLabel"
        MCLabel.Size = New System.Drawing.Size(37, 15)
        MCLabel.TabIndex = 250
        MCLabel.Text = "名称"
        '
        'GHSLLabel
        '
        GHSLLabel.AutoSize = True
        GHSLLabel.Location = New System.Drawing.Point(251, 275)
        GHSLLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        GHSLLabel.Name = "GHSLLabel"
        GHSLLabel.Size = New System.Drawing.Size(67, 15)
        GHSLLabel.TabIndex = 243
        GHSLLabel.Text = "归还数量"
        GHSLLabel.Visible = False
        '
        'DateOnLabel
        '
        DateOnLabel.AutoSize = True
        DateOnLabel.Location = New System.Drawing.Point(271, 121)
        DateOnLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        DateOnLabel.Name = "DateOnLabel"
        DateOnLabel.Size = New System.Drawing.Size(67, 15)
        DateOnLabel.TabIndex = 240
        DateOnLabel.Text = "归还时间"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1644, 51)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 71
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Stylewriter_2
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(43, 48)
        Me.ToolStripButton3.Text = "报表"
        Me.ToolStripButton3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = My.Resources.ePack_locked
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(43, 48)
        Me.ToolStripButton6.Text = "完成"
        Me.ToolStripButton6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = My.Resources.ePack
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(43, 48)
        Me.ToolStripButton7.Text = "撤销"
        Me.ToolStripButton7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "合同单编号", "客户名称", "状态"})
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
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(79, 51)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Sherlock
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(43, 48)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.appico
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
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1644, 624)
        Me.SplitContainer1.SplitterDistance = 157
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 72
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
        Me.DataGridView1.Size = New System.Drawing.Size(1644, 157)
        Me.DataGridView1.TabIndex = 0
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
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.BMTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.SLTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TextBox5)
        Me.SplitContainer2.Panel2.Controls.Add(LXLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TextBox2)
        Me.SplitContainer2.Panel2.Controls.Add(BMLabel)
        Me.SplitContainer2.Panel2.Controls.Add(SLLabel)
        Me.SplitContainer2.Panel2.Controls.Add(MCLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.MCTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(GHSLLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.DateOnDateTimePicker)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TextBox6)
        Me.SplitContainer2.Panel2.Controls.Add(DateOnLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TextBox1)
        Me.SplitContainer2.Size = New System.Drawing.Size(1644, 462)
        Me.SplitContainer2.SplitterDistance = 1090
        Me.SplitContainer2.SplitterWidth = 5
        Me.SplitContainer2.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DataGridView2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(1090, 462)
        Me.GroupBox1.TabIndex = 221
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "当前在租内容"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HireNRIDDataGridViewTextBoxColumn, Me.BMDataGridViewTextBoxColumn, Me.LXDataGridViewTextBoxColumn, Me.MCDataGridViewTextBoxColumn, Me.SLDataGridViewTextBoxColumn, Me.DJ, Me.Status, Me.GHSJ})
        Me.DataGridView2.DataSource = Me.HireNR2BindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(4, 22)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersWidth = 51
        Me.DataGridView2.RowTemplate.Height = 23
        Me.DataGridView2.Size = New System.Drawing.Size(1082, 436)
        Me.DataGridView2.TabIndex = 0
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
        Me.BMDataGridViewTextBoxColumn.Width = 125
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
        'MCDataGridViewTextBoxColumn
        '
        Me.MCDataGridViewTextBoxColumn.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn.HeaderText = "名称"
        Me.MCDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.MCDataGridViewTextBoxColumn.Name = "MCDataGridViewTextBoxColumn"
        Me.MCDataGridViewTextBoxColumn.ReadOnly = True
        Me.MCDataGridViewTextBoxColumn.Width = 125
        '
        'SLDataGridViewTextBoxColumn
        '
        Me.SLDataGridViewTextBoxColumn.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn.HeaderText = "序列号"
        Me.SLDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SLDataGridViewTextBoxColumn.Name = "SLDataGridViewTextBoxColumn"
        Me.SLDataGridViewTextBoxColumn.ReadOnly = True
        Me.SLDataGridViewTextBoxColumn.Width = 125
        '
        'DJ
        '
        Me.DJ.DataPropertyName = "DJ"
        Me.DJ.HeaderText = "租金(元/天)"
        Me.DJ.MinimumWidth = 6
        Me.DJ.Name = "DJ"
        Me.DJ.ReadOnly = True
        Me.DJ.Width = 135
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        Me.Status.HeaderText = "状态"
        Me.Status.MinimumWidth = 6
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        Me.Status.Width = 125
        '
        'GHSJ
        '
        Me.GHSJ.DataPropertyName = "GHSJ"
        Me.GHSJ.HeaderText = "归还时间"
        Me.GHSJ.MinimumWidth = 6
        Me.GHSJ.Name = "GHSJ"
        Me.GHSJ.ReadOnly = True
        Me.GHSJ.Width = 120
        '
        'HireNR2BindingSource
        '
        Me.HireNR2BindingSource.DataMember = "HireNR2"
        Me.HireNR2BindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(99, 18)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 15)
        Me.Label1.TabIndex = 259
        '
        'BMTextBox
        '
        Me.BMTextBox.Enabled = False
        Me.BMTextBox.Location = New System.Drawing.Point(92, 50)
        Me.BMTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BMTextBox.Name = "BMTextBox"
        Me.BMTextBox.Size = New System.Drawing.Size(165, 25)
        Me.BMTextBox.TabIndex = 245
        '
        'SLTextBox
        '
        Me.SLTextBox.Enabled = False
        Me.SLTextBox.Location = New System.Drawing.Point(93, 118)
        Me.SLTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SLTextBox.Name = "SLTextBox"
        Me.SLTextBox.Size = New System.Drawing.Size(165, 25)
        Me.SLTextBox.TabIndex = 247
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(380, 169)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 30)
        Me.Button1.TabIndex = 258
        Me.Button1.Text = "归还"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 21)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 15)
        Me.Label2.TabIndex = 257
        Me.Label2.Text = "合同编号"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(329, 271)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(165, 25)
        Me.TextBox5.TabIndex = 244
        Me.TextBox5.Text = "1"
        Me.TextBox5.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(92, 84)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(165, 25)
        Me.TextBox2.TabIndex = 255
        '
        'MCTextBox
        '
        Me.MCTextBox.Enabled = False
        Me.MCTextBox.Location = New System.Drawing.Point(352, 84)
        Me.MCTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MCTextBox.Name = "MCTextBox"
        Me.MCTextBox.Size = New System.Drawing.Size(164, 25)
        Me.MCTextBox.TabIndex = 246
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(352, 118)
        Me.DateOnDateTimePicker.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(164, 25)
        Me.DateOnDateTimePicker.TabIndex = 242
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(73, 231)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(93, 25)
        Me.TextBox6.TabIndex = 241
        Me.TextBox6.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(56, 332)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(93, 25)
        Me.TextBox1.TabIndex = 239
        Me.TextBox1.Visible = False
        '
        'HireNRBindingSource
        '
        Me.HireNRBindingSource.DataMember = "HireNR"
        Me.HireNRBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'DrabeDexDataSet6
        '
        Me.DrabeDexDataSet6.DataSetName = "drabeDexDataSet6"
        Me.DrabeDexDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.DataGrid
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
        'HireTableAdapter
        '
        Me.HireTableAdapter.ClearBeforeFill = True
        '
        'HireNRTableAdapter
        '
        Me.HireNRTableAdapter.ClearBeforeFill = True
        '
        'HireNR2TableAdapter
        '
        Me.HireNR2TableAdapter.ClearBeforeFill = True
        '
        'frmHireEnd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1644, 675)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmHireEnd"
        Me.Text = "归还"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireNR2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DrabeDexDataSet2 As RentalInventory.drabeDexDataSet2
    Friend WithEvents HireBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HireTableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.HireTableAdapter
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents HireNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HireNRTableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.HireNRTableAdapter
    Friend WithEvents DrabeDexDataSet6 As RentalInventory.drabeDexDataSet6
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
    Friend WithEvents BMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents MCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HireNRIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DJ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GHSJ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HireNR2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HireNR2TableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.HireNR2TableAdapter
End Class
