Public Class frmHTPRINT

    ''' <summary>
    ''' Every fill is keyed by the value in cell index 1 of the selected row of
    ''' ContractInfoForm.DataGridView1, so a row must be current there before this form loads. Each adapter
    ''' clears its table before filling, so reopening shows only the current contract.
    ''' </summary>
    Private Sub frmHTPRINT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HireTableAdapter.FillByBH(Me.drabeDexDataSet2.Hire, ContractInfoForm.DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireTableAdapter.Connection.Close()
        Me.HireNR2TableAdapter.Fill(Me.drabeDexDataSet2.HireNR2, ContractInfoForm.DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireNR2TableAdapter.Connection.Close()
        Me.HireghNRTableAdapter.FillByBH(Me.drabeDexDataSet6.HireghNR, ContractInfoForm.DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireghNRTableAdapter.Connection.Close()
        Me.CLBTNRTableAdapter.FillByBH(Me.drabeDexDataSet2.CLBTNR, ContractInfoForm.DataGridView1.CurrentRow.Cells(1).Value)
        Me.CLBTNRTableAdapter.Connection.Close()
        Me.DSPCNRTableAdapter.FillByBH(Me.drabeDexDataSet2.DSPCNR, ContractInfoForm.DataGridView1.CurrentRow.Cells(1).Value)
        Me.DSPCNRTableAdapter.Connection.Close()
        Me.JSDTableAdapter.FillByHTBH(Me.drabeDexDataSet2.JSD, ContractInfoForm.DataGridView1.CurrentRow.Cells(1).Value)
        Me.JSDTableAdapter.Connection.Close()
        ' YS and YS1 come from the same table adapter type with different queries and feed report
        ' datasets DataSet7 and DataSet8 respectively.
        Me.YSTableAdapter.FillWANCHENG(Me.drabeDexDataSet2.YS, ContractInfoForm.DataGridView1.CurrentRow.Cells(1).Value)
        Me.YSTableAdapter.Connection.Close()
        Me.YS1TableAdapter.FillDAIFU(Me.drabeDexDataSet2.YS1, ContractInfoForm.DataGridView1.CurrentRow.Cells(1).Value)
        Me.YS1TableAdapter.Connection.Close()


        ' Rendering runs only after all tables are filled, so the report reads the loaded rows.
        Me.ReportViewer1.RefreshReport()


    End Sub

End Class
