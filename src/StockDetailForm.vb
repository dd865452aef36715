''' <summary>
''' Partner of the designer partial class; the grid reads DrabeDexDataSet11.DataTable1 through
''' DataTable1BindingSource, so refilling that table refreshes both the grid and the side navigator.
''' </summary>
Public Class StockDetailForm

    Private Sub StockDetailForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so each Fill replaces the table's rows instead of appending to
        ' them.
        DataTable1TableAdapter.Fill(DrabeDexDataSet11.DataTable1)
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        EquipmentAddForm.ShowDialog()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick


    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Row 0 gets AntiqueWhite, row 1 PowderBlue, row 2 AntiqueWhite again; every cell in a row
        ' takes the same colour.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        frmKCQCMXUpdate.ShowDialog()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' The report settings are set again on each click, replacing the designer's placeholder
        ' main title before printing.
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "器材明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.open_
        DgVprint1.Print(DataGridView1, False)
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        ' DefaultButton2 makes No the default, so pressing Enter cancels the delete.
        If MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示") = MsgBoxResult.Yes Then
            Try
                ' Cells(0) is the ID column bound to QCLBKID. With no current row, CurrentRow is
                ' Nothing and the error lands in the Catch blocks.
                DataTable1TableAdapter.DeleteQuery(DataGridView1.CurrentRow.Cells(0).Value)
                ' Reload so the deleted row leaves the grid.
                DataTable1TableAdapter.Fill(DrabeDexDataSet11.DataTable1)
                MsgBox("记录已经成功删除", MsgBoxStyle.Exclamation, "提示 ")
            Catch DBex As DBConcurrencyException
                MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
                MsgBox(DBex.Message, MsgBoxStyle.Exclamation, "提示")
            Catch ex As Exception
                MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            End Try
        End If


    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

    End Sub
End Class
