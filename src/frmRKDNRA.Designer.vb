<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRKDNRA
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
        Dim BMLabel As System.Windows.Forms.Label
        Dim MCLabel As System.Windows.Forms.Label
        Dim GuiGLabel As System.Windows.Forms.Label
        Dim JLDWLabel As System.Windows.Forms.Label
        Dim SLLabel As System.Windows.Forms.Label
        Dim PriceLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Me.HWXX1DataGridView = New System.Windows.Forms.DataGridView()
        Me.BHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPLXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPMCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GuiGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JLDWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TXMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HWXX1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet2 = New RentalInventory.drabeDexDataSet2()
        Me.HWXX1TableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.HWXX1TableAdapter()
        Me.RKDNRTableAdapter = New RentalInventory.drabeDexDataSet3TableAdapters.RKDNRTableAdapter()
        Me.BMTextBox = New System.Windows.Forms.TextBox()
        Me.MCTextBox = New System.Windows.Forms.TextBox()
        Me.GuiGTextBox = New System.Windows.Forms.TextBox()
        Me.JLDWTextBox = New System.Windows.Forms.TextBox()
        Me.SLTextBox = New System.Windows.Forms.TextBox()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        BMLabel = New System.Windows.Forms.Label()
        MCLabel = New System.Windows.Forms.Label()
        GuiGLabel = New System.Windows.Forms.Label()
        JLDWLabel = New System.Windows.Forms.Label()
        SLLabel = New System.Windows.Forms.Label()
        PriceLabel = New System.Windows.Forms.Label()
        DescriLabel = New System.Windows.Forms.Label()
        CType(Me.HWXX1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HWXX1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(26, 228)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(29, 12)
        BMLabel.TabIndex = 0
        BMLabel.Text = "编码"
        '
        'MCLabel
        '
        MCLabel.AutoSize = True
        MCLabel.Location = New System.Drawing.Point(305, 228)
        MCLabel.Name = "MCLabel"
        MCLabel.Size = New System.Drawing.Size(29, 12)
        MCLabel.TabIndex = 1
        MCLabel.Text = "名称"
        '
        'GuiGLabel
        '
        GuiGLabel.AutoSize = True
        GuiGLabel.Location = New System.Drawing.Point(26, 255)
        GuiGLabel.Name = "GuiGLabel"
        GuiGLabel.Size = New System.Drawing.Size(29, 12)
        GuiGLabel.TabIndex = 2
        GuiGLabel.Text = "规格"
        '
        'JLDWLabel
        '
        JLDWLabel.AutoSize = True
        JLDWLabel.Location = New System.Drawing.Point(281, 255)
        JLDWLabel.Name = "JLDWLabel"
        JLDWLabel.Size = New System.Drawing.Size(53, 12)
        JLDWLabel.TabIndex = 3
        JLDWLabel.Text = "计量单位"
        '
        'SLLabel
        '
        SLLabel.AutoSize = True
        SLLabel.Location = New System.Drawing.Point(26, 282)
        SLLabel.Name = "SLLabel"
        SLLabel.Size = New System.Drawing.Size(29, 12)
        SLLabel.TabIndex = 4
        SLLabel.Text = "数量"
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Location = New System.Drawing.Point(305, 282)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(29, 12)
        PriceLabel.TabIndex = 5
        PriceLabel.Text = "单价"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(26, 309)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 6
        DescriLabel.Text = "备注"
        '
        'HWXX1DataGridView
        '
        Me.HWXX1DataGridView.AllowUserToAddRows = False
        Me.HWXX1DataGridView.AutoGenerateColumns = False
        Me.HWXX1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HWXX1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BHDataGridViewTextBoxColumn, Me.CPLXDataGridViewTextBoxColumn, Me.CPMCDataGridViewTextBoxColumn, Me.GuiGDataGridViewTextBoxColumn, Me.JLDWDataGridViewTextBoxColumn, Me.TXMDataGridViewTextBoxColumn})
        Me.HWXX1DataGridView.DataSource = Me.HWXX1BindingSource
        Me.HWXX1DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.HWXX1DataGridView.MultiSelect = False
        Me.HWXX1DataGridView.Name = "HWXX1DataGridView"
        Me.HWXX1DataGridView.ReadOnly = True
        Me.HWXX1DataGridView.RowHeadersWidth = 51
        Me.HWXX1DataGridView.RowTemplate.Height = 23
        Me.HWXX1DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HWXX1DataGridView.Size = New System.Drawing.Size(568, 210)
        Me.HWXX1DataGridView.TabIndex = 7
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
        Me.CPMCDataGridViewTextBoxColumn.Width = 100
        '
        'GuiGDataGridViewTextBoxColumn
        '
        Me.GuiGDataGridViewTextBoxColumn.DataPropertyName = "GuiG"
        Me.GuiGDataGridViewTextBoxColumn.HeaderText = "规格"
        Me.GuiGDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.GuiGDataGridViewTextBoxColumn.Name = "GuiGDataGridViewTextBoxColumn"
        Me.GuiGDataGridViewTextBoxColumn.ReadOnly = True
        Me.GuiGDataGridViewTextBoxColumn.Width = 80
        '
        'JLDWDataGridViewTextBoxColumn
        '
        Me.JLDWDataGridViewTextBoxColumn.DataPropertyName = "JLDW"
        Me.JLDWDataGridViewTextBoxColumn.HeaderText = "计量单位"
        Me.JLDWDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.JLDWDataGridViewTextBoxColumn.Name = "JLDWDataGridViewTextBoxColumn"
        Me.JLDWDataGridViewTextBoxColumn.ReadOnly = True
        Me.JLDWDataGridViewTextBoxColumn.Width = 70
        '
        'TXMDataGridViewTextBoxColumn
        '
        Me.TXMDataGridViewTextBoxColumn.DataPropertyName = "TXM"
        Me.TXMDataGridViewTextBoxColumn.HeaderText = "拼音简码"
        Me.TXMDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.TXMDataGridViewTextBoxColumn.Name = "TXMDataGridViewTextBoxColumn"
        Me.TXMDataGridViewTextBoxColumn.ReadOnly = True
        Me.TXMDataGridViewTextBoxColumn.Width = 80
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
        'HWXX1TableAdapter
        '
        Me.HWXX1TableAdapter.ClearBeforeFill = True
        '
        'RKDNRTableAdapter
        '
        Me.RKDNRTableAdapter.ClearBeforeFill = True
        '
        'BMTextBox
        '
        Me.BMTextBox.Enabled = False
        Me.BMTextBox.Location = New System.Drawing.Point(62, 225)
        Me.BMTextBox.Name = "BMTextBox"
        Me.BMTextBox.Size = New System.Drawing.Size(200, 21)
        Me.BMTextBox.TabIndex = 8
        '
        'MCTextBox
        '
        Me.MCTextBox.Enabled = False
        Me.MCTextBox.Location = New System.Drawing.Point(341, 225)
        Me.MCTextBox.Name = "MCTextBox"
        Me.MCTextBox.Size = New System.Drawing.Size(200, 21)
        Me.MCTextBox.TabIndex = 9
        '
        'GuiGTextBox
        '
        Me.GuiGTextBox.Enabled = False
        Me.GuiGTextBox.Location = New System.Drawing.Point(62, 252)
        Me.GuiGTextBox.Name = "GuiGTextBox"
        Me.GuiGTextBox.Size = New System.Drawing.Size(200, 21)
        Me.GuiGTextBox.TabIndex = 10
        '
        'JLDWTextBox
        '
        Me.JLDWTextBox.Enabled = False
        Me.JLDWTextBox.Location = New System.Drawing.Point(341, 252)
        Me.JLDWTextBox.Name = "JLDWTextBox"
        Me.JLDWTextBox.Size = New System.Drawing.Size(200, 21)
        Me.JLDWTextBox.TabIndex = 11
        '
        'SLTextBox
        '
        Me.SLTextBox.Location = New System.Drawing.Point(62, 279)
        Me.SLTextBox.Name = "SLTextBox"
        Me.SLTextBox.Size = New System.Drawing.Size(200, 21)
        Me.SLTextBox.TabIndex = 12
        '
        'PriceTextBox
        '
        Me.PriceTextBox.Location = New System.Drawing.Point(341, 279)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(200, 21)
        Me.PriceTextBox.TabIndex = 13
        '
        'DescriTextBox
        '
        Me.DescriTextBox.Location = New System.Drawing.Point(62, 306)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(479, 21)
        Me.DescriTextBox.TabIndex = 14
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(381, 338)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(466, 338)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "关闭"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'frmRKDNRA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(568, 372)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DescriTextBox)
        Me.Controls.Add(Me.PriceTextBox)
        Me.Controls.Add(Me.SLTextBox)
        Me.Controls.Add(Me.JLDWTextBox)
        Me.Controls.Add(Me.GuiGTextBox)
        Me.Controls.Add(Me.MCTextBox)
        Me.Controls.Add(Me.BMTextBox)
        Me.Controls.Add(DescriLabel)
        Me.Controls.Add(PriceLabel)
        Me.Controls.Add(SLLabel)
        Me.Controls.Add(JLDWLabel)
        Me.Controls.Add(GuiGLabel)
        Me.Controls.Add(MCLabel)
        Me.Controls.Add(BMLabel)
        Me.Controls.Add(Me.HWXX1DataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmRKDNRA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "添加"
        CType(Me.HWXX1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HWXX1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HWXX1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CPLXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CPMCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GuiGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JLDWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HWXX1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrabeDexDataSet2 As RentalInventory.drabeDexDataSet2
    Friend WithEvents HWXX1TableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.HWXX1TableAdapter
    Friend WithEvents RKDNRTableAdapter As RentalInventory.drabeDexDataSet3TableAdapters.RKDNRTableAdapter
    Friend WithEvents BMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GuiGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JLDWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
