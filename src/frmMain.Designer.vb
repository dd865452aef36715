<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.系统ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.租赁管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.租赁ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.归还ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.合同信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.库存管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.库存器材明细ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.库存警告ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.归还清点ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.采购管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.采购订单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.到货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.入库单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.付款单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.系统ToolStripMenuItem, Me.租赁管理ToolStripMenuItem, Me.库存管理ToolStripMenuItem, Me.采购管理ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '系统ToolStripMenuItem
        '
        Me.系统ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.退出ToolStripMenuItem})
        Me.系统ToolStripMenuItem.Name = "系统ToolStripMenuItem"
        Me.系统ToolStripMenuItem.Size = New System.Drawing.Size(51, 24)
        Me.系统ToolStripMenuItem.Text = "系统"
        '
        '退出ToolStripMenuItem
        '
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        Me.退出ToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.退出ToolStripMenuItem.Text = "退出"
        '
        '租赁管理ToolStripMenuItem
        '
        Me.租赁管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.租赁ToolStripMenuItem, Me.归还ToolStripMenuItem, Me.合同信息ToolStripMenuItem})
        Me.租赁管理ToolStripMenuItem.Name = "租赁管理ToolStripMenuItem"
        Me.租赁管理ToolStripMenuItem.Size = New System.Drawing.Size(81, 24)
        Me.租赁管理ToolStripMenuItem.Text = "租赁管理"
        '
        '租赁ToolStripMenuItem
        '
        Me.租赁ToolStripMenuItem.Name = "租赁ToolStripMenuItem"
        Me.租赁ToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.租赁ToolStripMenuItem.Text = "租赁"
        '
        '归还ToolStripMenuItem
        '
        Me.归还ToolStripMenuItem.Name = "归还ToolStripMenuItem"
        Me.归还ToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.归还ToolStripMenuItem.Text = "归还"
        '
        '合同信息ToolStripMenuItem
        '
        Me.合同信息ToolStripMenuItem.Name = "合同信息ToolStripMenuItem"
        Me.合同信息ToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.合同信息ToolStripMenuItem.Text = "合同信息"
        '
        '库存管理ToolStripMenuItem
        '
        Me.库存管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.库存器材明细ToolStripMenuItem, Me.库存警告ToolStripMenuItem, Me.归还清点ToolStripMenuItem})
        Me.库存管理ToolStripMenuItem.Name = "库存管理ToolStripMenuItem"
        Me.库存管理ToolStripMenuItem.Size = New System.Drawing.Size(81, 24)
        Me.库存管理ToolStripMenuItem.Text = "库存管理"
        '
        '库存器材明细ToolStripMenuItem
        '
        Me.库存器材明细ToolStripMenuItem.Name = "库存器材明细ToolStripMenuItem"
        Me.库存器材明细ToolStripMenuItem.Size = New System.Drawing.Size(168, 24)
        Me.库存器材明细ToolStripMenuItem.Text = "库存器材明细"
        '
        '库存警告ToolStripMenuItem
        '
        Me.库存警告ToolStripMenuItem.Name = "库存警告ToolStripMenuItem"
        Me.库存警告ToolStripMenuItem.Size = New System.Drawing.Size(168, 24)
        Me.库存警告ToolStripMenuItem.Text = "库存警告"
        '
        '归还清点ToolStripMenuItem
        '
        Me.归还清点ToolStripMenuItem.Name = "归还清点ToolStripMenuItem"
        Me.归还清点ToolStripMenuItem.Size = New System.Drawing.Size(168, 24)
        Me.归还清点ToolStripMenuItem.Text = "归还清点"
        '
        '采购管理ToolStripMenuItem
        '
        Me.采购管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.采购订单ToolStripMenuItem, Me.到货单ToolStripMenuItem, Me.入库单ToolStripMenuItem, Me.付款单ToolStripMenuItem})
        Me.采购管理ToolStripMenuItem.Name = "采购管理ToolStripMenuItem"
        Me.采购管理ToolStripMenuItem.Size = New System.Drawing.Size(81, 24)
        Me.采购管理ToolStripMenuItem.Text = "采购管理"
        '
        '采购订单ToolStripMenuItem
        '
        Me.采购订单ToolStripMenuItem.Name = "采购订单ToolStripMenuItem"
        Me.采购订单ToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.采购订单ToolStripMenuItem.Text = "采购订单"
        '
        '到货单ToolStripMenuItem
        '
        Me.到货单ToolStripMenuItem.Name = "到货单ToolStripMenuItem"
        Me.到货单ToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.到货单ToolStripMenuItem.Text = "到货单"
        '
        '入库单ToolStripMenuItem
        '
        Me.入库单ToolStripMenuItem.Name = "入库单ToolStripMenuItem"
        Me.入库单ToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.入库单ToolStripMenuItem.Text = "入库单"
        '
        '付款单ToolStripMenuItem
        '
        Me.付款单ToolStripMenuItem.Name = "付款单ToolStripMenuItem"
        Me.付款单ToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.付款单ToolStripMenuItem.Text = "付款单"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 716)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1024, 25)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(69, 20)
        Me.ToolStripStatusLabel4.Text = "当前用户："
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(0, 20)
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 741)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "租赁库存管理"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 系统ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 退出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 租赁管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 租赁ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 归还ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 合同信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 库存管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 库存器材明细ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 库存警告ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 归还清点ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 采购管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 采购订单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 到货单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 入库单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 付款单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
End Class
