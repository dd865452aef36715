Public Class frmKCQCMXUpdate

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub frmKCQCMXUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Needs a selected row in StockDetailForm whose first cell holds the record key.
        Me.DataTable1TableAdapter.FillByID(Me.DrabeDexDataSet11.DataTable1, CDec(StockDetailForm.DataGridView1.CurrentRow.Cells(0).Value))
        CKShow()
        ' The same form is shown again at the next opening, so saving is enabled anew.
        Button2.Enabled = True
    End Sub

    Public Sub CKShow()
        ' Cleared first so repeated calls add no duplicate warehouses.
        ComboBox2.Items.Clear()
        Dim callDB As New eCommDBCall
        Dim col As Collection = callDB.ShowCK

        Dim ck As WarehouseRecord
        For Each ck In col
            ComboBox2.Items.Add(ck.MC)
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox1.Text = "" Then
            MsgBox("物品编码不能为空", MsgBoxStyle.Exclamation, "提示 ")
            TextBox1.Focus()
            Exit Sub
        End If
        If TextBox4.Text = "" Then
            MsgBox("序列号不能为空", MsgBoxStyle.Exclamation, "提示 ")
            TextBox4.Focus()
            Exit Sub
        End If
        If ComboBox2.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            ComboBox2.Focus()
            Exit Sub
        End If
        Try
            ' The key is reread from the main grid's current row, so that selection must stay on
            ' this record. Status comes from ComboBox1, which is bound to the record's status.
            Me.DataTable1TableAdapter.UpdateQuery(TextBox4.Text, TextBox1.Text, ComboBox1.Text, ComboBox2.Text, TextBox6.Text, CDec(StockDetailForm.DataGridView1.CurrentRow.Cells(0).Value))
            StockDetailForm.DataTable1TableAdapter.Fill(StockDetailForm.DrabeDexDataSet11.DataTable1)
            MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")

            ' Disabled after success, so each opening saves once.
            Button2.Enabled = False
        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
    End Sub
End Class
