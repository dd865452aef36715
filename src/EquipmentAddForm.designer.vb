<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EquipmentAddForm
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
        Me.components = New System.ComponentModel.Container
        Dim BHLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Combo1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ItemListView = New System.Windows.Forms.ListView
        Me._lstEmployee_ColumnHeader_1 = New System.Windows.Forms.ColumnHeader
        Me._lstEmployee_ColumnHeader_2 = New System.Windows.Forms.ColumnHeader
        Me._lstEmployee_ColumnHeader_3 = New System.Windows.Forms.ColumnHeader
        Me._lstEmployee_ColumnHeader_4 = New System.Windows.Forms.ColumnHeader
        Me._lstEmployee_ColumnHeader_5 = New System.Windows.Forms.ColumnHeader
        Me._lstEmployee_ColumnHeader_6 = New System.Windows.Forms.ColumnHeader
        Me._lstEmployee_ColumnHeader_7 = New System.Windows.Forms.ColumnHeader
        Me._lstEmployee_ColumnHeader_8 = New System.Windows.Forms.ColumnHeader
        Me._lstEmployee_ColumnHeader_9 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.BHTextBox = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.DrabeDexDataSet11 = New RentalInventory.drabeDexDataSet11
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable1TableAdapter = New RentalInventory.drabeDexDataSet11TableAdapters.DataTable1TableAdapter
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        BHLabel = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        CType(Me.DrabeDexDataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(672, 34)
        BHLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(67, 15)
        BHLabel.TabIndex = 163
        BHLabel.Text = "货品编码"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(17, 354)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(67, 15)
        Label5.TabIndex = 166
        Label5.Text = "货品编码"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(281, 354)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(67, 15)
        Label6.TabIndex = 168
        Label6.Text = "货品类型"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(593, 354)
        Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(67, 15)
        Label7.TabIndex = 170
        Label7.Text = "货品名称"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(17, 400)
        Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(52, 15)
        Label8.TabIndex = 172
        Label8.Text = "序列号"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(281, 400)
        Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(37, 15)
        Label9.TabIndex = 174
        Label9.Text = "状态"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(17, 445)
        Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(37, 15)
        Label10.TabIndex = 176
        Label10.Text = "备注"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox1.Location = New System.Drawing.Point(405, 28)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox1.Size = New System.Drawing.Size(240, 23)
        Me.ComboBox1.TabIndex = 35
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(327, 31)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "货品名称"
        '
        'Combo1
        '
        Me.Combo1.BackColor = System.Drawing.SystemColors.Window
        Me.Combo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo1.Location = New System.Drawing.Point(99, 28)
        Me.Combo1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo1.Size = New System.Drawing.Size(192, 23)
        Me.Combo1.TabIndex = 33
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(20, 31)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(67, 15)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "货品类型"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(679, 31)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 15)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(780, 34)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 15)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "0"
        '
        'ItemListView
        '
        Me.ItemListView.BackColor = System.Drawing.SystemColors.Window
        Me.ItemListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me._lstEmployee_ColumnHeader_1, Me._lstEmployee_ColumnHeader_2, Me._lstEmployee_ColumnHeader_3, Me._lstEmployee_ColumnHeader_4, Me._lstEmployee_ColumnHeader_5, Me._lstEmployee_ColumnHeader_6, Me._lstEmployee_ColumnHeader_7, Me._lstEmployee_ColumnHeader_8, Me._lstEmployee_ColumnHeader_9, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader2})
        Me.ItemListView.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemListView.FullRowSelect = True
        Me.ItemListView.GridLines = True
        Me.ItemListView.HideSelection = False
        Me.ItemListView.LabelEdit = True
        Me.ItemListView.Location = New System.Drawing.Point(16, 71)
        Me.ItemListView.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ItemListView.Name = "ItemListView"
        Me.ItemListView.Size = New System.Drawing.Size(1033, 254)
        Me.ItemListView.Sorting = System.Windows.Forms.SortOrder.Descending
        Me.ItemListView.TabIndex = 38
        Me.ItemListView.UseCompatibleStateImageBehavior = False
        Me.ItemListView.View = System.Windows.Forms.View.Details
        '
        '_lstEmployee_ColumnHeader_1
        '
        Me._lstEmployee_ColumnHeader_1.Text = "编码"
        Me._lstEmployee_ColumnHeader_1.Width = 95
        '
        '_lstEmployee_ColumnHeader_2
        '
        Me._lstEmployee_ColumnHeader_2.Text = "货品类型"
        Me._lstEmployee_ColumnHeader_2.Width = 95
        '
        '_lstEmployee_ColumnHeader_3
        '
        Me._lstEmployee_ColumnHeader_3.Text = "货品名称"
        Me._lstEmployee_ColumnHeader_3.Width = 95
        '
        '_lstEmployee_ColumnHeader_4
        '
        Me._lstEmployee_ColumnHeader_4.Text = "规格"
        Me._lstEmployee_ColumnHeader_4.Width = 83
        '
        '_lstEmployee_ColumnHeader_5
        '
        Me._lstEmployee_ColumnHeader_5.Text = "拼音简码"
        Me._lstEmployee_ColumnHeader_5.Width = 117
        '
        '_lstEmployee_ColumnHeader_6
        '
        Me._lstEmployee_ColumnHeader_6.Text = "品牌"
        Me._lstEmployee_ColumnHeader_6.Width = 102
        '
        '_lstEmployee_ColumnHeader_7
        '
        Me._lstEmployee_ColumnHeader_7.Text = "计量单位"
        Me._lstEmployee_ColumnHeader_7.Width = 70
        '
        '_lstEmployee_ColumnHeader_8
        '
        Me._lstEmployee_ColumnHeader_8.Text = "单价(丢赔、销售)"
        Me._lstEmployee_ColumnHeader_8.Width = 150
        '
        '_lstEmployee_ColumnHeader_9
        '
        Me._lstEmployee_ColumnHeader_9.Text = "日租金"
        Me._lstEmployee_ColumnHeader_9.Width = 70
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "低库存"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "高库存"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "备注"
        '
        'BHTextBox
        '
        Me.BHTextBox.Location = New System.Drawing.Point(753, 26)
        Me.BHTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(147, 25)
        Me.BHTextBox.TabIndex = 164
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(944, 18)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 38)
        Me.Button1.TabIndex = 165
        Me.Button1.Text = "显示全部"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(99, 346)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(147, 25)
        Me.TextBox1.TabIndex = 167
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(363, 346)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(204, 25)
        Me.TextBox2.TabIndex = 169
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(675, 346)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(369, 25)
        Me.TextBox3.TabIndex = 171
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(99, 392)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(147, 25)
        Me.TextBox4.TabIndex = 173
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(99, 438)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(945, 25)
        Me.TextBox6.TabIndex = 177
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox2.Location = New System.Drawing.Point(675, 392)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox2.Size = New System.Drawing.Size(369, 23)
        Me.ComboBox2.TabIndex = 179
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(596, 396)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(37, 15)
        Me.Label11.TabIndex = 178
        Me.Label11.Text = "仓库"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(800, 488)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(101, 38)
        Me.Button2.TabIndex = 180
        Me.Button2.Text = "新增"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(944, 488)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(101, 38)
        Me.Button3.TabIndex = 181
        Me.Button3.Text = "离开"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DrabeDexDataSet11
        '
        Me.DrabeDexDataSet11.DataSetName = "drabeDexDataSet11"
        Me.DrabeDexDataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.DrabeDexDataSet11
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"待租", "租出", "维修"})
        Me.ComboBox3.Location = New System.Drawing.Point(364, 393)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(203, 23)
        Me.ComboBox3.TabIndex = 199
        Me.ComboBox3.Text = "待租"
        '
        'EquipmentAddForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 545)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.BHTextBox)
        Me.Controls.Add(BHLabel)
        Me.Controls.Add(Me.ItemListView)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Combo1)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "EquipmentAddForm"
        Me.Text = "器材新增"
        CType(Me.DrabeDexDataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Combo1 As System.Windows.Forms.ComboBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents ItemListView As System.Windows.Forms.ListView
    Public WithEvents _lstEmployee_ColumnHeader_1 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_2 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_3 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_4 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_5 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_6 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_7 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_8 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Public WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DrabeDexDataSet11 As RentalInventory.drabeDexDataSet11
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable1TableAdapter As RentalInventory.drabeDexDataSet11TableAdapters.DataTable1TableAdapter
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
End Class
