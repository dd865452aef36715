''' <summary>
''' Fills the HWXX table of DrabeDexDataSet121 when the form loads, and the designer binds that
''' table through HWXXBindingSource1 to both the read-only grid and the side navigator. The query
''' button refills the same table through HWXXTableAdapter1, choosing a FillBy query from the field
''' picked in ToolStripComboBox1 and the text in ToolStripTextBox1. The report button prints
''' whatever rows the grid shows at that moment. Every fill is followed by closing the adapter's
''' connection.
''' </summary>
Public Class InventoryWarningForm

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub InventoryWarningForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono sizes a tool strip text box to its text, which leaves an empty one 0 wide; keep the
        ' designer's width so the search text can be typed.
        Me.ToolStripTextBox1.TextBox.MinimumSize = New Size(60, 0)
        Try
            ' A failed load shows its error, so an empty grid is not taken for no stock.
            Me.HWXXTableAdapter1.Fill(Me.DrabeDexDataSet121.HWXX)
            Me.HWXXTableAdapter1.Connection.Close()
        Catch ex1 As Data.DBConcurrencyException
            MsgBox(ex1.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try

    End Sub

    Private Sub HWXXDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXXDataGridView.CellContentClick

    End Sub

    Private Sub HWXXDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXXDataGridView.CellFormatting
        ' Even row indexes (0, 2, 4…) get AntiqueWhite and odd ones PowderBlue, giving alternating
        ' bands that are reapplied each time a cell is formatted.
        If (e.RowIndex Mod 2 = 0) Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Each branch compares the combo text exactly, so only the choices with a branch below
        ' start a query.
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.HWXXTableAdapter1.Fill(Me.DrabeDexDataSet121.HWXX)
            Me.HWXXTableAdapter1.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "编码" Then
            ' An empty filter text skips the query, leaving the previously loaded rows on screen.
            If ToolStripTextBox1.Text <> "" Then

                ' ClearBeforeFill is set for this adapter, so the filtered rows replace the
                ' table's contents rather than adding to them.
                Me.HWXXTableAdapter1.FillByBH(Me.DrabeDexDataSet121.HWXX, ToolStripTextBox1.Text)
                Me.HWXXTableAdapter1.Connection.Close()

            End If
        End If
        If ToolStripComboBox1.Text = "货品类型" Then
            If ToolStripTextBox1.Text <> "" Then

                Me.HWXXTableAdapter1.FillByLX(Me.DrabeDexDataSet121.HWXX, ToolStripTextBox1.Text)
                Me.HWXXTableAdapter1.Connection.Close()

            End If
        End If
        If ToolStripComboBox1.Text = "货品名称" Then
            If ToolStripTextBox1.Text <> "" Then

                Me.HWXXTableAdapter1.FillByMC(Me.DrabeDexDataSet121.HWXX, ToolStripTextBox1.Text)
                Me.HWXXTableAdapter1.Connection.Close()

            End If
        End If
        If ToolStripComboBox1.Text = "规格" Then
            If ToolStripTextBox1.Text <> "" Then

                Me.HWXXTableAdapter1.FillByGG(Me.DrabeDexDataSet121.HWXX, ToolStripTextBox1.Text)
                Me.HWXXTableAdapter1.Connection.Close()

            End If
        End If
        If ToolStripComboBox1.Text = "条形码" Then
            If ToolStripTextBox1.Text <> "" Then

                Me.HWXXTableAdapter1.FillByTXM(Me.DrabeDexDataSet121.HWXX, ToolStripTextBox1.Text)
                Me.HWXXTableAdapter1.Connection.Close()

            End If
        End If
        If ToolStripComboBox1.Text = "品牌" Then
            If ToolStripTextBox1.Text <> "" Then

                Me.HWXXTableAdapter1.FillByPP(Me.DrabeDexDataSet121.HWXX, ToolStripTextBox1.Text)
                Me.HWXXTableAdapter1.Connection.Close()

            End If
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "库存警告明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.Report
        ' The grid is printed as currently filtered, so the report lists only the rows from the
        ' last query.
        DgVprint1.Print(HWXXDataGridView, False)
    End Sub
End Class
