Public Class frmHireGHNR
    Private Sub frmHireGHNR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Reads frmHire's selected row. If HireNRDataGridView has no current row, CurrentRow is
        ' Nothing and loading fails. Cells 0–7 must match that grid's column order.
        DescriTextBox.Text = frmHire.BHTextBox.Text
        TextBox2.Text = frmHire.HireNRDataGridView.CurrentRow.Cells(0).Value
        BMTextBox.Text = frmHire.HireNRDataGridView.CurrentRow.Cells(1).Value
        TextBox1.Text = frmHire.HireNRDataGridView.CurrentRow.Cells(2).Value
        MCTextBox.Text = frmHire.HireNRDataGridView.CurrentRow.Cells(3).Value
        GuiGTextBox.Text = frmHire.HireNRDataGridView.CurrentRow.Cells(4).Value
        JLDWTextBox.Text = frmHire.HireNRDataGridView.CurrentRow.Cells(5).Value
        SLTextBox.Text = frmHire.HireNRDataGridView.CurrentRow.Cells(6).Value
        TextBox6.Text = frmHire.HireNRDataGridView.CurrentRow.Cells(7).Value


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            Dim HireSL As Single
            ' Non-numeric text fails conversion here and reaches the general Catch before any
            ' database call.
            HireSL = SLTextBox.Text

            ' The key is cell 0 (HireNRID) of the item grid's current row, the line this form opened with.
            HireNRTableAdapter.UpdateStatus("归还", DateOnDateTimePicker.Value, frmHire.HireNRDataGridView.CurrentRow.Cells(0).Value)
            ' frmHire's item table is refilled after the update, so it holds the new status.
            frmHire.HireNRTableAdapter.FillBYBH(frmHire.DrabeDexDataSet2.HireNR, frmHire.BHTextBox.Text)
            frmHire.HireNRTableAdapter.Connection.Close()

            MsgBox("归还完成！", MsgBoxStyle.Exclamation, "提示 ")
        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
        ' This also runs after errors, so each opening allows one save attempt.
        Button1.Enabled = False
    End Sub


    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
