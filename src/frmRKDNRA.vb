''' <summary>
''' Adds a line to the stock-in note open on frmRKD. Clicking the product grid fills code, name,
''' specification and unit; the user types quantity, price and remarks. Button1 inserts the line
''' under the number in frmRKD.BHTextBox and reloads frmRKD's line grid so the new line shows.
''' </summary>
Public Class frmRKDNRA

    Private Sub frmRKDNRA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
        Me.HWXX1TableAdapter.Connection.Close()
    End Sub

    Private Sub HWXX1DataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        ' Cell indexes follow the designer column order (0 BH, 2 CPMC, 3 GuiG, 4 JLDW).
        BMTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString
        MCTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString
        GuiGTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString
        JLDWTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(4).Value.ToString
    End Sub

    ''' <summary>Adds the line to the stock-in note shown on frmRKD and refreshes its line grid.</summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If BMTextBox.Text = "" Then
            MsgBox("编码不能为空！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' Quantity and price must both pass IsNumeric, but they are passed on to InsertQuery as
        ' the typed text.
        If IsNumeric(SLTextBox.Text) = False Or IsNumeric(PriceTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            ' The line belongs to whatever note number frmRKD.BHTextBox holds at the moment of the
            ' click.
            Me.RKDNRTableAdapter.InsertQuery(frmRKD.BHTextBox.Text, BMTextBox.Text, MCTextBox.Text, SLTextBox.Text, PriceTextBox.Text, GuiGTextBox.Text, JLDWTextBox.Text, DescriTextBox.Text)
            ' Refilling by the same number makes frmRKD's grid show the inserted line.
            frmRKD.RKDNRTableAdapter.FillByBH(frmRKD.DrabeDexDataSet3.RKDNR, frmRKD.BHTextBox.Text)
            frmRKD.RKDNRTableAdapter.Connection.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
