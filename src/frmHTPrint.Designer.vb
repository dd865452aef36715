<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHTPRINT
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.HireBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.drabeDexDataSet2 = New RentalInventory.drabeDexDataSet2
        Me.HireNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HireghNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.drabeDexDataSet6 = New RentalInventory.drabeDexDataSet6
        Me.CLBTNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSPCNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JSDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.YSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.YS1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.HireTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.HireTableAdapter
        Me.HireNRTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.HireNRTableAdapter
        Me.HireghNRTableAdapter = New RentalInventory.drabeDexDataSet6TableAdapters.HireghNRTableAdapter
        Me.CLBTNRTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.CLBTNRTableAdapter
        Me.DSPCNRTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.DSPCNRTableAdapter
        Me.JSDTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.JSDTableAdapter
        Me.YSTableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.YSTableAdapter
        Me.YS1TableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.YS1TableAdapter
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.HireNR2TableAdapter = New RentalInventory.drabeDexDataSet2TableAdapters.HireNR2TableAdapter
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.drabeDexDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireghNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.drabeDexDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLBTNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSPCNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JSDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YS1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HireBindingSource
        '
        Me.HireBindingSource.DataMember = "Hire"
        Me.HireBindingSource.DataSource = Me.drabeDexDataSet2
        '
        'drabeDexDataSet2
        '
        Me.drabeDexDataSet2.DataSetName = "drabeDexDataSet2"
        Me.drabeDexDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HireNRBindingSource
        '
        Me.HireNRBindingSource.DataMember = "HireNR"
        Me.HireNRBindingSource.DataSource = Me.drabeDexDataSet2
        '
        'HireghNRBindingSource
        '
        Me.HireghNRBindingSource.DataMember = "HireghNR"
        Me.HireghNRBindingSource.DataSource = Me.drabeDexDataSet6
        '
        'drabeDexDataSet6
        '
        Me.drabeDexDataSet6.DataSetName = "drabeDexDataSet6"
        Me.drabeDexDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CLBTNRBindingSource
        '
        Me.CLBTNRBindingSource.DataMember = "CLBTNR"
        Me.CLBTNRBindingSource.DataSource = Me.drabeDexDataSet2
        '
        'DSPCNRBindingSource
        '
        Me.DSPCNRBindingSource.DataMember = "DSPCNR"
        Me.DSPCNRBindingSource.DataSource = Me.drabeDexDataSet2
        '
        'JSDBindingSource
        '
        Me.JSDBindingSource.DataMember = "JSD"
        Me.JSDBindingSource.DataSource = Me.drabeDexDataSet2
        '
        'YSBindingSource
        '
        Me.YSBindingSource.DataMember = "YS"
        Me.YSBindingSource.DataSource = Me.drabeDexDataSet2
        '
        'YS1BindingSource
        '
        Me.YS1BindingSource.DataMember = "YS1"
        Me.YS1BindingSource.DataSource = Me.drabeDexDataSet2
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.HireBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.BindingSource1
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.HireghNRBindingSource
        ReportDataSource4.Name = "DataSet4"
        ReportDataSource4.Value = Me.CLBTNRBindingSource
        ReportDataSource5.Name = "DataSet5"
        ReportDataSource5.Value = Me.DSPCNRBindingSource
        ReportDataSource6.Name = "DataSet6"
        ReportDataSource6.Value = Me.JSDBindingSource
        ReportDataSource7.Name = "DataSet7"
        ReportDataSource7.Value = Me.YSBindingSource
        ReportDataSource8.Name = "DataSet8"
        ReportDataSource8.Value = Me.YS1BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "drabeDex.ReHTMX.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1039, 618)
        Me.ReportViewer1.TabIndex = 0
        '
        'HireTableAdapter
        '
        Me.HireTableAdapter.ClearBeforeFill = True
        '
        'HireNRTableAdapter
        '
        Me.HireNRTableAdapter.ClearBeforeFill = True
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
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "HireNR2"
        Me.BindingSource1.DataSource = Me.drabeDexDataSet2
        '
        'HireNR2TableAdapter
        '
        Me.HireNR2TableAdapter.ClearBeforeFill = True
        '
        'frmHTPRINT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1039, 618)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmHTPRINT"
        Me.Text = "打印"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.drabeDexDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireghNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.drabeDexDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLBTNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSPCNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JSDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YS1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HireBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents drabeDexDataSet2 As RentalInventory.drabeDexDataSet2
    Friend WithEvents HireNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HireghNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents drabeDexDataSet6 As RentalInventory.drabeDexDataSet6
    Friend WithEvents CLBTNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSPCNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JSDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents YSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents YS1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HireTableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.HireTableAdapter
    Friend WithEvents HireNRTableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.HireNRTableAdapter
    Friend WithEvents HireghNRTableAdapter As RentalInventory.drabeDexDataSet6TableAdapters.HireghNRTableAdapter
    Friend WithEvents CLBTNRTableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.CLBTNRTableAdapter
    Friend WithEvents DSPCNRTableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.DSPCNRTableAdapter
    Friend WithEvents JSDTableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.JSDTableAdapter
    Friend WithEvents YSTableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.YSTableAdapter
    Friend WithEvents YS1TableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.YS1TableAdapter
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents HireNR2TableAdapter As RentalInventory.drabeDexDataSet2TableAdapters.HireNR2TableAdapter
End Class
