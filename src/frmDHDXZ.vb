Public Class frmDHDXZ

    ''' <summary>
    ''' Lists the arrival notes that are approved and not yet taken by a stock-in note (status 审核;
    ''' a stock-in note sets 入库).
    ''' </summary>
    Private Sub frmDHDXZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DHDTableAdapter.FillByStatus(Me.DrabeDexDataSet3.DHD, "审核")
        Me.DHDTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Writes the chosen note's number (column 0), supplier (3) and warehouse (4) into frmRKD.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If DHDDataGridView.CurrentRow Is Nothing Then
            MsgBox("内容为空！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        frmRKD.DHDTextBox.Text = DHDDataGridView.CurrentRow.Cells(0).Value.ToString
        frmRKD.GYSComboBox.Text = DHDDataGridView.CurrentRow.Cells(3).Value.ToString
        frmRKD.CKComboBox.Text = DHDDataGridView.CurrentRow.Cells(4).Value.ToString
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub DHDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DHDDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
End Class
