<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHireGHNR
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
    Dim Label5 As System.Windows.Forms.Label
    Dim DateOnLabel As System.Windows.Forms.Label
    Dim Label1 As System.Windows.Forms.Label
    Dim BMLabel As System.Windows.Forms.Label
    Dim SLLabel As System.Windows.Forms.Label
    Dim GuiGLabel As System.Windows.Forms.Label
    Dim DescriLabel As System.Windows.Forms.Label
    Dim MCLabel As System.Windows.Forms.Label
    Dim JLDWLabel As System.Windows.Forms.Label
    Dim Label2 As System.Windows.Forms.Label
    Me.TextBox5 = New System.Windows.Forms.TextBox
    Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker
    Me.TextBox1 = New System.Windows.Forms.TextBox
    Me.Button1 = New System.Windows.Forms.Button
    Me.Button2 = New System.Windows.Forms.Button
    Me.BMTextBox = New System.Windows.Forms.TextBox
    Me.MCTextBox = New System.Windows.Forms.TextBox
    Me.SLTextBox = New System.Windows.Forms.TextBox
    Me.GuiGTextBox = New System.Windows.Forms.TextBox
    Me.JLDWTextBox = New System.Windows.Forms.TextBox
    Me.DescriTextBox = New System.Windows.Forms.TextBox
    Me.TextBox2 = New System.Windows.Forms.TextBox
    Me.TextBox3 = New System.Windows.Forms.TextBox
    Me.HireNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DrabeDexDataSet2 = New RentalInventory.drabeDexDataSet2
    Me.TextBox4 = New System.Windows.Forms.TextBox
    Me.HireghNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DrabeDexDataSet6 = New RentalInventory.drabeDexDataSet6
    Me.HireghNRTableAdapter = New RentalInventory.drabeDexDataSet6TableAdapters.HireghNRTableAdapter
    Me.TextBox6 = New System.Windows.Forms.TextBox
    Me.HireNRTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.HireNRTableAdapter
    Label5 = New System.Windows.Forms.Label
    DateOnLabel = New System.Windows.Forms.Label
    Label1 = New System.Windows.Forms.Label
    BMLabel = New System.Windows.Forms.Label
    SLLabel = New System.Windows.Forms.Label
    GuiGLabel = New System.Windows.Forms.Label
    DescriLabel = New System.Windows.Forms.Label
    MCLabel = New System.Windows.Forms.Label
    JLDWLabel = New System.Windows.Forms.Label
    Label2 = New System.Windows.Forms.Label
    CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.HireghNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Label5
    '
    Label5.AutoSize = True
    Label5.Location = New System.Drawing.Point(23, 205)
    Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Label5.Name = "Label5"
    Label5.Size = New System.Drawing.Size(67, 15)
    Label5.TabIndex = 141
    Label5.Text = "归还数量"
    Label5.Visible = False
    '
    'DateOnLabel
    '
    DateOnLabel.AutoSize = True
    DateOnLabel.Location = New System.Drawing.Point(425, 63)
    DateOnLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    DateOnLabel.Name = "DateOnLabel"
    DateOnLabel.Size = New System.Drawing.Size(67, 15)
    DateOnLabel.TabIndex = 139
    DateOnLabel.Text = "归还时间"
    '
    'Label1
    '
    Label1.AutoSize = True
    Label1.Location = New System.Drawing.Point(23, 92)
    Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Label1.Name = "Label1"
    Label1.Size = New System.Drawing.Size(37, 15)
    Label1.TabIndex = 194
    Label1.Text = "类型"
    '
    'BMLabel
    '
    BMLabel.AutoSize = True
    BMLabel.Location = New System.Drawing.Point(23, 59)
    BMLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    BMLabel.Name = "BMLabel"
    BMLabel.Size = New System.Drawing.Size(37, 15)
    BMLabel.TabIndex = 189
    BMLabel.Text = "编码"
    '
    'SLLabel
    '
    SLLabel.AutoSize = True
    SLLabel.Location = New System.Drawing.Point(23, 160)
    SLLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    SLLabel.Name = "SLLabel"
    SLLabel.Size = New System.Drawing.Size(52, 15)
    SLLabel.TabIndex = 190
    SLLabel.Text = "序列号"
    '
    'GuiGLabel
    '
    GuiGLabel.AutoSize = True
    GuiGLabel.Location = New System.Drawing.Point(23, 126)
    GuiGLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    GuiGLabel.Name = "GuiGLabel"
    GuiGLabel.Size = New System.Drawing.Size(37, 15)
    GuiGLabel.TabIndex = 191
    GuiGLabel.Text = "规格"
    '
    'DescriLabel
    '
    DescriLabel.AutoSize = True
    DescriLabel.Location = New System.Drawing.Point(23, 19)
    DescriLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    DescriLabel.Name = "DescriLabel"
    DescriLabel.Size = New System.Drawing.Size(67, 15)
    DescriLabel.TabIndex = 192
    DescriLabel.Text = "合同编号"
    '
    'MCLabel
    '
    MCLabel.AutoSize = True
    MCLabel.Location = New System.Drawing.Point(425, 92)
    MCLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    MCLabel.Name = "MCLabel"
    MCLabel.Size = New System.Drawing.Size(37, 15)
    MCLabel.TabIndex = 184
    MCLabel.Text = "名称"
    '
    'JLDWLabel
    '
    JLDWLabel.AutoSize = True
    JLDWLabel.Location = New System.Drawing.Point(425, 126)
    JLDWLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    JLDWLabel.Name = "JLDWLabel"
    JLDWLabel.Size = New System.Drawing.Size(67, 15)
    JLDWLabel.TabIndex = 186
    JLDWLabel.Text = "计量单位"
    '
    'Label2
    '
    Label2.AutoSize = True
    Label2.Location = New System.Drawing.Point(425, 160)
    Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Label2.Name = "Label2"
    Label2.Size = New System.Drawing.Size(37, 15)
    Label2.TabIndex = 199
    Label2.Text = "单价"
    '
    'TextBox5
    '
    Me.TextBox5.Location = New System.Drawing.Point(101, 201)
    Me.TextBox5.Margin = New System.Windows.Forms.Padding(4)
    Me.TextBox5.Name = "TextBox5"
    Me.TextBox5.Size = New System.Drawing.Size(295, 25)
    Me.TextBox5.TabIndex = 142
    Me.TextBox5.Text = "1"
    Me.TextBox5.Visible = False
    '
    'DateOnDateTimePicker
    '
    Me.DateOnDateTimePicker.Location = New System.Drawing.Point(504, 55)
    Me.DateOnDateTimePicker.Margin = New System.Windows.Forms.Padding(4)
    Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
    Me.DateOnDateTimePicker.Size = New System.Drawing.Size(245, 25)
    Me.DateOnDateTimePicker.TabIndex = 140
    '
    'TextBox1
    '
    Me.TextBox1.Enabled = False
    Me.TextBox1.Location = New System.Drawing.Point(101, 89)
    Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Size = New System.Drawing.Size(295, 25)
    Me.TextBox1.TabIndex = 193
    '
    'Button1
    '
    Me.Button1.Location = New System.Drawing.Point(512, 214)
    Me.Button1.Margin = New System.Windows.Forms.Padding(4)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(100, 30)
    Me.Button1.TabIndex = 187
    Me.Button1.Text = "保存"
    Me.Button1.UseVisualStyleBackColor = True
    '
    'Button2
    '
    Me.Button2.Location = New System.Drawing.Point(627, 214)
    Me.Button2.Margin = New System.Windows.Forms.Padding(4)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(100, 30)
    Me.Button2.TabIndex = 188
    Me.Button2.Text = "关闭"
    Me.Button2.UseVisualStyleBackColor = True
    '
    'BMTextBox
    '
    Me.BMTextBox.Enabled = False
    Me.BMTextBox.Location = New System.Drawing.Point(101, 55)
    Me.BMTextBox.Margin = New System.Windows.Forms.Padding(4)
    Me.BMTextBox.Name = "BMTextBox"
    Me.BMTextBox.Size = New System.Drawing.Size(295, 25)
    Me.BMTextBox.TabIndex = 177
    '
    'MCTextBox
    '
    Me.MCTextBox.Enabled = False
    Me.MCTextBox.Location = New System.Drawing.Point(505, 89)
    Me.MCTextBox.Margin = New System.Windows.Forms.Padding(4)
    Me.MCTextBox.Name = "MCTextBox"
    Me.MCTextBox.Size = New System.Drawing.Size(245, 25)
    Me.MCTextBox.TabIndex = 178
    '
    'SLTextBox
    '
    Me.SLTextBox.Location = New System.Drawing.Point(103, 156)
    Me.SLTextBox.Margin = New System.Windows.Forms.Padding(4)
    Me.SLTextBox.Name = "SLTextBox"
    Me.SLTextBox.Size = New System.Drawing.Size(295, 25)
    Me.SLTextBox.TabIndex = 179
    '
    'GuiGTextBox
    '
    Me.GuiGTextBox.Enabled = False
    Me.GuiGTextBox.Location = New System.Drawing.Point(103, 122)
    Me.GuiGTextBox.Margin = New System.Windows.Forms.Padding(4)
    Me.GuiGTextBox.Name = "GuiGTextBox"
    Me.GuiGTextBox.Size = New System.Drawing.Size(295, 25)
    Me.GuiGTextBox.TabIndex = 181
    '
    'JLDWTextBox
    '
    Me.JLDWTextBox.Enabled = False
    Me.JLDWTextBox.Location = New System.Drawing.Point(505, 122)
    Me.JLDWTextBox.Margin = New System.Windows.Forms.Padding(4)
    Me.JLDWTextBox.Name = "JLDWTextBox"
    Me.JLDWTextBox.Size = New System.Drawing.Size(245, 25)
    Me.JLDWTextBox.TabIndex = 182
    '
    'DescriTextBox
    '
    Me.DescriTextBox.Enabled = False
    Me.DescriTextBox.Location = New System.Drawing.Point(101, 15)
    Me.DescriTextBox.Margin = New System.Windows.Forms.Padding(4)
    Me.DescriTextBox.Name = "DescriTextBox"
    Me.DescriTextBox.Size = New System.Drawing.Size(648, 25)
    Me.DescriTextBox.TabIndex = 183
    '
    'TextBox2
    '
    Me.TextBox2.Enabled = False
    Me.TextBox2.Location = New System.Drawing.Point(584, 15)
    Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Size = New System.Drawing.Size(60, 25)
    Me.TextBox2.TabIndex = 195
    '
    'TextBox3
    '
    Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireNRBindingSource, "BH", True))
    Me.TextBox3.Location = New System.Drawing.Point(235, 201)
    Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.Size = New System.Drawing.Size(60, 25)
    Me.TextBox3.TabIndex = 196
    Me.TextBox3.Visible = False
    '
    'HireNRBindingSource
    '
    Me.HireNRBindingSource.DataMember = "HireNR"
    Me.HireNRBindingSource.DataSource = Me.DrabeDexDataSet2
    '
    'DrabeDexDataSet2
    '
    Me.DrabeDexDataSet2.DataSetName = "drabeDexDataSet2"
    Me.DrabeDexDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'TextBox4
    '
    Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireghNRBindingSource, "HireghNRID", True))
    Me.TextBox4.Location = New System.Drawing.Point(139, 201)
    Me.TextBox4.Margin = New System.Windows.Forms.Padding(4)
    Me.TextBox4.Name = "TextBox4"
    Me.TextBox4.Size = New System.Drawing.Size(72, 25)
    Me.TextBox4.TabIndex = 197
    Me.TextBox4.Visible = False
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
    'HireghNRTableAdapter
    '
    Me.HireghNRTableAdapter.ClearBeforeFill = True
    '
    'TextBox6
    '
    Me.TextBox6.Enabled = False
    Me.TextBox6.Location = New System.Drawing.Point(505, 156)
    Me.TextBox6.Margin = New System.Windows.Forms.Padding(4)
    Me.TextBox6.Name = "TextBox6"
    Me.TextBox6.Size = New System.Drawing.Size(245, 25)
    Me.TextBox6.TabIndex = 198
    '
    'HireNRTableAdapter
    '
    Me.HireNRTableAdapter.ClearBeforeFill = True
    '
    'frmHireGHNR
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(765, 256)
    Me.Controls.Add(Me.DescriTextBox)
    Me.Controls.Add(Me.TextBox5)
    Me.Controls.Add(Label2)
    Me.Controls.Add(Me.TextBox6)
    Me.Controls.Add(Me.TextBox4)
    Me.Controls.Add(Me.TextBox3)
    Me.Controls.Add(Me.TextBox2)
    Me.Controls.Add(Label1)
    Me.Controls.Add(Me.TextBox1)
    Me.Controls.Add(BMLabel)
    Me.Controls.Add(SLLabel)
    Me.Controls.Add(GuiGLabel)
    Me.Controls.Add(DescriLabel)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.Button2)
    Me.Controls.Add(MCLabel)
    Me.Controls.Add(JLDWLabel)
    Me.Controls.Add(Me.BMTextBox)
    Me.Controls.Add(Me.MCTextBox)
    Me.Controls.Add(Me.SLTextBox)
    Me.Controls.Add(Me.GuiGTextBox)
    Me.Controls.Add(Me.JLDWTextBox)
    Me.Controls.Add(Label5)
    Me.Controls.Add(Me.DateOnDateTimePicker)
    Me.Controls.Add(DateOnLabel)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Margin = New System.Windows.Forms.Padding(4)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmHireGHNR"
    Me.Text = "归还"
    CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.HireghNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GuiGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JLDWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents HireNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrabeDexDataSet2 As RentalInventory.drabeDexDataSet2
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents HireNRTableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.HireNRTableAdapter
    Friend WithEvents DrabeDexDataSet6 As RentalInventory.drabeDexDataSet6
    Friend WithEvents HireghNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HireghNRTableAdapter As RentalInventory.drabeDexDataSet6TableAdapters.HireghNRTableAdapter
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
End Class
