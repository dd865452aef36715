''' <summary>
''' Main window. On load it shows frmLogin modally and ends the program with End unless the login
''' returns OK. It then reads the typed user name from frmLogin's default instance, which ShowDialog
''' hides rather than disposes on close. Each menu item calls Show on one screen's default instance,
''' so an open screen is reused rather than opened a second time, and the screens stay modeless.
''' </summary>
Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cancelling or closing the login also gives a result other than OK and so ends the
        ' program.
        If frmLogin.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            End
        End If
        Me.ToolStripStatusLabel5.Text = frmLogin.TextBox1.Text
    End Sub

    Private Sub 退出ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出ToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub 租赁ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 租赁ToolStripMenuItem.Click
        frmHire.Show()
    End Sub

    Private Sub 归还ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 归还ToolStripMenuItem.Click
        frmHireEnd.Show()
    End Sub

    Private Sub 合同信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 合同信息ToolStripMenuItem.Click
        ContractInfoForm.Show()
    End Sub

    Private Sub 库存器材明细ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 库存器材明细ToolStripMenuItem.Click
        StockDetailForm.Show()
    End Sub

    Private Sub 库存警告ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 库存警告ToolStripMenuItem.Click
        InventoryWarningForm.Show()
    End Sub

    Private Sub 归还清点ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 归还清点ToolStripMenuItem.Click
        ReturnInventoryForm.Show()
    End Sub

    Private Sub 采购订单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 采购订单ToolStripMenuItem.Click
        frmCGDD.Show()
    End Sub

    Private Sub 到货单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 到货单ToolStripMenuItem.Click
        frmDHD.Show()
    End Sub

    Private Sub 入库单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 入库单ToolStripMenuItem.Click
        frmRKD.Show()
    End Sub

    Private Sub 付款单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 付款单ToolStripMenuItem.Click
        frmFKD.Show()
    End Sub
End Class
