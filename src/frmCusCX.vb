' Fills the grid from the Cus table when the form opens. Button1 and a double-click on a cell both
' send the first column of the current row to frmHire's default instance.
Imports System.Data.SqlClient

''' <summary>
''' Customer picker opened by frmHire's 查询 button: lists the customers, and choosing one writes its number
''' into frmHire.TextBox1 and closes.
''' </summary>
Public Class frmCusCX

    Private Sub frmCusCX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim CusTable As New DataTable
        ' Given a connection string, the adapter makes its own connection, and Fill opens and
        ' closes it.
        Dim eDa As New SqlDataAdapter("SELECT CustomerNumber, CustomerName FROM Cus", myConnection)
        eDa.Fill(CusTable)
        DataGridView1.DataSource = CusTable
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, DataGridView1.CellDoubleClick
        ' An empty grid has no current row, so nothing is sent and the form stays open.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Cells(0) is CustomerNumber because of the SELECT column order.
        frmHire.TextBox1.Text = DataGridView1.CurrentRow.Cells(0).Value
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Rows 0, 2, 4… are AntiqueWhite and odd rows are PowderBlue.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
End Class
