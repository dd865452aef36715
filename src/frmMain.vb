Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If frmLogin.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Me.Close()
            Exit Sub
        End If
        Me.ToolStripStatusLabel5.Text = frmLogin.TextBox1.Text
    End Sub

    Private Sub 退出ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出ToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
