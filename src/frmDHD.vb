''' <summary>
''' Loads the arrival notes, their lines and the purchase orders into DrabeDexDataSet3 when the form
''' opens. Save ends pending edits in both binding sources before TableAdapterManager writes every
''' changed table of the set.
''' </summary>
Public Class frmDHD

    Private Sub frmDHD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DHDNRTableAdapter.Fill(Me.DrabeDexDataSet3.DHDNR)
        Me.CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD)
        Me.DHDTableAdapter.Fill(Me.DrabeDexDataSet3.DHD)
    End Sub

    Private Sub DHDBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DHDBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.DHDBindingSource1.EndEdit()
        Me.DHDNRBindingSource1.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet3)
    End Sub
End Class
