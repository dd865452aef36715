''' <summary>
''' Edits one line of the stock-in note on frmRKD. On open it copies the current row of frmRKD's
''' line grid into the boxes, and clicking the product grid can replace the product fields. Button1
''' writes the boxes back to the row with that RKDNRID and reloads frmRKD's lines. It works like
''' frmRKDNRA except that it updates a line instead of inserting one.
''' </summary>
Public Class frmRKDNRM

    ''' <summary>
    ''' Shows the current line of frmRKD's line grid (0 RKDNRID, 2 BM, 3 MC, 4 SL, 5 Price, 6 GuiG,
    ''' 7 JLDW, 8 Descri).
    ''' </summary>
    Private Sub frmRKDNRM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
        Me.HWXX1TableAdapter.Connection.Close()
        ' Reads frmRKD's default instance, so this form must be opened while frmRKD's line grid
        ' has a current row.
        Dim row As DataGridViewRow = frmRKD.RKDNRDataGridView.CurrentRow
        RKDNRIDTextBox.Text = row.Cells(0).Value.ToString
        BMTextBox.Text = row.Cells(2).Value.ToString
        MCTextBox.Text = row.Cells(3).Value.ToString
        SLTextBox.Text = row.Cells(4).Value.ToString
        PriceTextBox.Text = row.Cells(5).Value.ToString
        GuiGTextBox.Text = row.Cells(6).Value.ToString
        JLDWTextBox.Text = row.Cells(7).Value.ToString
        DescriTextBox.Text = row.Cells(8).Value.ToString
    End Sub

    ''' <summary>
    ''' Only code, name, specification and unit are replaced; quantity, price and remarks keep their
    ''' loaded or typed values.
    ''' </summary>
    Private Sub HWXX1DataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        ' Cell indexes follow the designer column order (0 BH, 2 CPMC, 3 GuiG, 4 JLDW).
        BMTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString
        MCTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString
        GuiGTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString
        JLDWTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(4).Value.ToString
    End Sub

    ''' <summary>Saves the line and refreshes frmRKD's line grid.</summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If BMTextBox.Text = "" Then
            MsgBox("编码不能为空！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' The same checks as on insert; the values are still passed on as text.
        If IsNumeric(SLTextBox.Text) = False Or IsNumeric(PriceTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            ' RKDNRIDTextBox, filled on load, is the last argument and picks the row to update, so
            ' changing its text changes which line is written.
            Me.RKDNRTableAdapter.UpdateQuery(BMTextBox.Text, MCTextBox.Text, SLTextBox.Text, PriceTextBox.Text, GuiGTextBox.Text, JLDWTextBox.Text, DescriTextBox.Text, RKDNRIDTextBox.Text)
            ' Refills by frmRKD's current note number so the grid shows the edited values.
            frmRKD.RKDNRTableAdapter.FillByBH(frmRKD.DrabeDexDataSet3.RKDNR, frmRKD.BHTextBox.Text)
            frmRKD.RKDNRTableAdapter.Connection.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
