''' <summary>
''' Fills eight tables across DrabeDexDataSet3, DrabeDexDataSet41 and DrabeDexDataSet4 when the form
''' opens; nothing on this form writes them back.
''' </summary>
Public Class frmFKD

    Private Sub frmFKD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.YFDTableAdapter.Fill(Me.DrabeDexDataSet3.YFD)
        Me.YUFDTableAdapter.Fill(Me.DrabeDexDataSet41.YUFD)
        Me.FKDNRTableAdapter.Fill(Me.DrabeDexDataSet4.FKDNR)
        Me.ZHMXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHMX)
        Me.DataTable1TableAdapter.Fill(Me.DrabeDexDataSet4.DataTable1)
        Me.DataTable2TableAdapter.Fill(Me.DrabeDexDataSet4.DataTable2)
        Me.ZHXXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHXX)
        Me.FKDTableAdapter.Fill(Me.DrabeDexDataSet4.FKD)
    End Sub
End Class
