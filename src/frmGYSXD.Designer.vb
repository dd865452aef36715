<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGYSXD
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
        Me.GYSXZDataGridView = New System.Windows.Forms.DataGridView()
        Me.GYSXZIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GYSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GuiGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JLDWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GYSXZBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet3 = New RentalInventory.drabeDexDataSet3()
        Me.GYSXZTableAdapter = New RentalInventory.drabeDexDataSet3TableAdapters.GYSXZTableAdapter()
        Me.CGDDNRTableAdapter = New RentalInventory.drabeDexDataSet3TableAdapters.CGDDNRTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.GYSXZDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GYSXZBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GYSXZDataGridView
        '
        Me.GYSXZDataGridView.AllowUserToAddRows = False
        Me.GYSXZDataGridView.AutoGenerateColumns = False
        Me.GYSXZDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GYSXZDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GYSXZIDDataGridViewTextBoxColumn, Me.BHDataGridViewTextBoxColumn, Me.GYSDataGridViewTextBoxColumn, Me.AddressDataGridViewTextBoxColumn, Me.PhoneDataGridViewTextBoxColumn, Me.BMDataGridViewTextBoxColumn, Me.MCDataGridViewTextBoxColumn, Me.SLDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.GuiGDataGridViewTextBoxColumn, Me.JLDWDataGridViewTextBoxColumn})
        Me.GYSXZDataGridView.DataSource = Me.GYSXZBindingSource
        Me.GYSXZDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.GYSXZDataGridView.MultiSelect = True
        Me.GYSXZDataGridView.Name = "GYSXZDataGridView"
        Me.GYSXZDataGridView.ReadOnly = True
        Me.GYSXZDataGridView.RowHeadersWidth = 51
        Me.GYSXZDataGridView.RowTemplate.Height = 23
        Me.GYSXZDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GYSXZDataGridView.Size = New System.Drawing.Size(950, 290)
        Me.GYSXZDataGridView.TabIndex = 0
        '
        'GYSXZIDDataGridViewTextBoxColumn
        '
        Me.GYSXZIDDataGridViewTextBoxColumn.DataPropertyName = "GYSXZID"
        Me.GYSXZIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.GYSXZIDDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.GYSXZIDDataGridViewTextBoxColumn.Name = "GYSXZIDDataGridViewTextBoxColumn"
        Me.GYSXZIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.GYSXZIDDataGridViewTextBoxColumn.Width = 40
        '
        'BHDataGridViewTextBoxColumn
        '
        Me.BHDataGridViewTextBoxColumn.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn.HeaderText = "选择单号"
        Me.BHDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.BHDataGridViewTextBoxColumn.Name = "BHDataGridViewTextBoxColumn"
        Me.BHDataGridViewTextBoxColumn.ReadOnly = True
        Me.BHDataGridViewTextBoxColumn.Width = 80
        '
        'GYSDataGridViewTextBoxColumn
        '
        Me.GYSDataGridViewTextBoxColumn.DataPropertyName = "GYS"
        Me.GYSDataGridViewTextBoxColumn.HeaderText = "供应商"
        Me.GYSDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.GYSDataGridViewTextBoxColumn.Name = "GYSDataGridViewTextBoxColumn"
        Me.GYSDataGridViewTextBoxColumn.ReadOnly = True
        Me.GYSDataGridViewTextBoxColumn.Width = 150
        '
        'AddressDataGridViewTextBoxColumn
        '
        Me.AddressDataGridViewTextBoxColumn.DataPropertyName = "Address"
        Me.AddressDataGridViewTextBoxColumn.HeaderText = "地址"
        Me.AddressDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.AddressDataGridViewTextBoxColumn.Name = "AddressDataGridViewTextBoxColumn"
        Me.AddressDataGridViewTextBoxColumn.ReadOnly = True
        Me.AddressDataGridViewTextBoxColumn.Width = 150
        '
        'PhoneDataGridViewTextBoxColumn
        '
        Me.PhoneDataGridViewTextBoxColumn.DataPropertyName = "Phone"
        Me.PhoneDataGridViewTextBoxColumn.HeaderText = "电话"
        Me.PhoneDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.PhoneDataGridViewTextBoxColumn.Name = "PhoneDataGridViewTextBoxColumn"
        Me.PhoneDataGridViewTextBoxColumn.ReadOnly = True
        Me.PhoneDataGridViewTextBoxColumn.Width = 90
        '
        'BMDataGridViewTextBoxColumn
        '
        Me.BMDataGridViewTextBoxColumn.DataPropertyName = "BM"
        Me.BMDataGridViewTextBoxColumn.HeaderText = "物品编码"
        Me.BMDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.BMDataGridViewTextBoxColumn.Name = "BMDataGridViewTextBoxColumn"
        Me.BMDataGridViewTextBoxColumn.ReadOnly = True
        Me.BMDataGridViewTextBoxColumn.Width = 60
        '
        'MCDataGridViewTextBoxColumn
        '
        Me.MCDataGridViewTextBoxColumn.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn.HeaderText = "物品名称"
        Me.MCDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.MCDataGridViewTextBoxColumn.Name = "MCDataGridViewTextBoxColumn"
        Me.MCDataGridViewTextBoxColumn.ReadOnly = True
        Me.MCDataGridViewTextBoxColumn.Width = 80
        '
        'SLDataGridViewTextBoxColumn
        '
        Me.SLDataGridViewTextBoxColumn.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn.HeaderText = "数量"
        Me.SLDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SLDataGridViewTextBoxColumn.Name = "SLDataGridViewTextBoxColumn"
        Me.SLDataGridViewTextBoxColumn.ReadOnly = True
        Me.SLDataGridViewTextBoxColumn.Width = 50
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "单价"
        Me.PriceDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        Me.PriceDataGridViewTextBoxColumn.ReadOnly = True
        Me.PriceDataGridViewTextBoxColumn.Width = 80
        '
        'GuiGDataGridViewTextBoxColumn
        '
        Me.GuiGDataGridViewTextBoxColumn.DataPropertyName = "GuiG"
        Me.GuiGDataGridViewTextBoxColumn.HeaderText = "规格"
        Me.GuiGDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.GuiGDataGridViewTextBoxColumn.Name = "GuiGDataGridViewTextBoxColumn"
        Me.GuiGDataGridViewTextBoxColumn.ReadOnly = True
        Me.GuiGDataGridViewTextBoxColumn.Width = 50
        '
        'JLDWDataGridViewTextBoxColumn
        '
        Me.JLDWDataGridViewTextBoxColumn.DataPropertyName = "JLDW"
        Me.JLDWDataGridViewTextBoxColumn.HeaderText = "计量单位"
        Me.JLDWDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.JLDWDataGridViewTextBoxColumn.Name = "JLDWDataGridViewTextBoxColumn"
        Me.JLDWDataGridViewTextBoxColumn.ReadOnly = True
        Me.JLDWDataGridViewTextBoxColumn.Width = 60
        '
        'GYSXZBindingSource
        '
        Me.GYSXZBindingSource.DataMember = "GYSXZ"
        Me.GYSXZBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'DrabeDexDataSet3
        '
        Me.DrabeDexDataSet3.DataSetName = "drabeDexDataSet3"
        Me.DrabeDexDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GYSXZTableAdapter
        '
        Me.GYSXZTableAdapter.ClearBeforeFill = True
        '
        'CGDDNRTableAdapter
        '
        Me.CGDDNRTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(780, 298)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "选择"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(865, 298)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "关闭"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'frmGYSXD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(950, 330)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GYSXZDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmGYSXD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "供应商寻单"
        CType(Me.GYSXZDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GYSXZBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GYSXZDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GYSXZIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GYSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GuiGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JLDWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GYSXZBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrabeDexDataSet3 As RentalInventory.drabeDexDataSet3
    Friend WithEvents GYSXZTableAdapter As RentalInventory.drabeDexDataSet3TableAdapters.GYSXZTableAdapter
    Friend WithEvents CGDDNRTableAdapter As RentalInventory.drabeDexDataSet3TableAdapters.CGDDNRTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
