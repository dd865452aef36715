Public Class frmGYSXD

    ''' <summary>
    ''' Lists the supplier-selection lines that are approved (审核) and not yet taken into an order (否).
    ''' </summary>
    Private Sub frmGYSXD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.GYSXZTableAdapter.FillByXD(Me.DrabeDexDataSet3.GYSXZ, "审核", "否")
        Me.GYSXZTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Each selected line becomes a line of the order shown on frmCGDD; the line keeps the selection
    ''' line's ID (column 0) in its Descri ("ID") column, and the selection line is marked ordered.
    ''' The order takes the selection number and the supplier from the lines.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            For Each row As DataGridViewRow In GYSXZDataGridView.Rows
                If row.Selected Then
                    Me.CGDDNRTableAdapter.InsertQuery(frmCGDD.BHTextBox.Text, row.Cells(5).Value.ToString, row.Cells(6).Value.ToString, row.Cells(7).Value, row.Cells(8).Value, row.Cells(9).Value.ToString, row.Cells(10).Value.ToString, row.Cells(0).Value.ToString)
                    Me.GYSXZTableAdapter.UpdateXD("是", row.Cells(0).Value)
                    frmCGDD.DYSQDBHTextBox.Text = row.Cells(1).Value.ToString
                    frmCGDD.GYSComboBox.Text = row.Cells(2).Value.ToString
                    frmCGDD.AddressTextBox.Text = row.Cells(3).Value.ToString
                    frmCGDD.PhoneTextBox.Text = row.Cells(4).Value.ToString
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub GYSXZDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles GYSXZDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
End Class
