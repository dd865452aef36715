Public Class frmGHQDP

    ''' <summary>
    ''' Shows the returned lines of the contract picked in ReturnInventoryForm, whose number that form keeps in
    ''' TextBox7, through the report drabeDex.ReGHQD.rdlc.
    ''' </summary>
    Private Sub frmGHQDP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HireghNRTableAdapter.FillByBH(Me.DrabeDexDataSet6.HireghNR, ReturnInventoryForm.TextBox7.Text)
        Me.HireghNRTableAdapter.Connection.Close()

        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
