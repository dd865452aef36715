' Searches, prints and reloads the purchase order grid backed by DrabeDexDataSet3.CGDD. The search
' button refills that table through the CGDDTableAdapter query matching the combo box label, and
' the print button sends CGDDDataGridView to DgVprint1. Button3 reloads every row and hides
' Buttons 3 to 5. Each fill is followed by closing the adapter's connection.
Imports VBprinter
Partial Public Class frmCGDD
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' "显示全部" loads all rows whatever the text box holds. The other labels run their query only
        ' when the box is non-empty, so an empty box leaves the grid as it was.
        If ToolStripComboBox1.Text = "显示全部" Then Me.CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD) : Me.CGDDTableAdapter.Connection.Close()
        ' In a single-line If, everything after Then belongs to the inner test, so Close runs only
        ' when FillBy runs. The branches are separate Ifs rather than ElseIf, but the labels
        ' differ, so at most one matches. An unknown label does nothing.
        If ToolStripComboBox1.Text = "采购订单号" Then If ToolStripTextBox1.Text <> "" Then Me.CGDDTableAdapter.FillBy(Me.DrabeDexDataSet3.CGDD, ToolStripTextBox1.Text) : Me.CGDDTableAdapter.Connection.Close()
        If ToolStripComboBox1.Text = "合同编号" Then If ToolStripTextBox1.Text <> "" Then Me.CGDDTableAdapter.FillByHTBH(Me.DrabeDexDataSet3.CGDD, Me.ToolStripTextBox1.Text) : Me.CGDDTableAdapter.Connection.Close()
        If ToolStripComboBox1.Text = "关联采购申请单号" Then If ToolStripTextBox1.Text <> "" Then Me.CGDDTableAdapter.FillBySQD(Me.DrabeDexDataSet3.CGDD, Me.ToolStripTextBox1.Text) : Me.CGDDTableAdapter.Connection.Close()
        If ToolStripComboBox1.Text = "采购类型" Then If ToolStripTextBox1.Text <> "" Then Me.CGDDTableAdapter.FillByLX(Me.DrabeDexDataSet3.CGDD, Me.ToolStripTextBox1.Text) : Me.CGDDTableAdapter.Connection.Close()
        If ToolStripComboBox1.Text = "供应商" Then If ToolStripTextBox1.Text <> "" Then Me.CGDDTableAdapter.FillByGYS(Me.DrabeDexDataSet3.CGDD, Me.ToolStripTextBox1.Text) : Me.CGDDTableAdapter.Connection.Close()
        If ToolStripComboBox1.Text = "仓库" Then If ToolStripTextBox1.Text <> "" Then Me.CGDDTableAdapter.FillByCK(Me.DrabeDexDataSet3.CGDD, Me.ToolStripTextBox1.Text) : Me.CGDDTableAdapter.Connection.Close()
        If ToolStripComboBox1.Text = "状态" Then If ToolStripTextBox1.Text <> "" Then Me.CGDDTableAdapter.FillByStatus(Me.DrabeDexDataSet3.CGDD, Me.ToolStripTextBox1.Text) : Me.CGDDTableAdapter.Connection.Close()
        If ToolStripComboBox1.Text = "经办人" Then If ToolStripTextBox1.Text <> "" Then Me.CGDDTableAdapter.FillByJBR(Me.DrabeDexDataSet3.CGDD, Me.ToolStripTextBox1.Text) : Me.CGDDTableAdapter.Connection.Close()
        If ToolStripComboBox1.Text = "部门" Then If ToolStripTextBox1.Text <> "" Then Me.CGDDTableAdapter.FillByBM(Me.DrabeDexDataSet3.CGDD, Me.ToolStripTextBox1.Text) : Me.CGDDTableAdapter.Connection.Close()
        If ToolStripComboBox1.Text = "订购时间" Then
            Dim parsedDate As Date
            ' TryParse reads the text using the current culture. On failure the user sees the
            ' message, and focus goes back to the box for retyping.
            If Not Date.TryParse(ToolStripTextBox1.Text, parsedDate) Then
                MessageBox.Show("时间格式错误 ")
                ToolStripTextBox1.Focus()
                Exit Sub
            End If
        End If
    End Sub


    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' These print settings are assigned again before each Print call.
        DgVprint1.Alignment = StringAlignment.Center    '标题对齐格式
        DgVprint1.MainTitle = "采购订单明细表"                      '主标题 
        DgVprint1.PrintType = DGVprint.mytype.CurrentPagePrint '按照设置的页面
        DgVprint1.Print(CGDDDataGridView, False)
    End Sub

    Private Sub LXComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LXComboBox.SelectedIndexChanged

    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' This reloads the full table, for example after a filtered search, and then hides the
        ' three buttons.
        Me.CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD)
        Me.CGDDTableAdapter.Connection.Close()
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
    End Sub

End Class
