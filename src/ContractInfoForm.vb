''' <summary>
''' Lists contracts and loads the selected contract's detail tabs, all from DrabeDexDataSet2.
''' </summary>
Public Class ContractInfoForm

    ''' <summary>
    ''' Closing this form only closes it; the DataGrids and adapters hold nothing that needs saving
    ''' first.
    ''' </summary>
    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub ContractInfoForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono sizes a tool strip text box to its text, which leaves an empty one 0 wide; keep the
        ' designer's width so the search text can be typed.
        Me.ToolStripTextBox1.TextBox.MinimumSize = New Size(79, 0)

        ' The initial contract list comes from the FillByshenhe query rather than the unfiltered
        ' Fill used by the "显示全部" search option, so the first view may be narrower than "show
        ' all".
        Me.HireTableAdapter.FillByshenhe(Me.DrabeDexDataSet2.Hire)

        ' Each fill in this form is followed by closing that adapter's connection, so no
        ' connection stays open between user actions.
        Me.HireTableAdapter.Connection.Close()

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Clicking anywhere in the contract grid reloads every detail table for the current row, so
    ''' the detail tabs always follow the selected contract.
    ''' </summary>
    Private Sub DataGridView1_Click(sender As Object, e As EventArgs) Handles DataGridView1.Click
        ' With no rows there is no current row to read a key from, so the reloads are skipped.
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        ' Cell 1 of the current row is used as the key for all six detail queries below; if the
        ' grid's column order changes, every query gets the wrong value.
        Me.HireNR2TableAdapter.Fill(Me.DrabeDexDataSet2.HireNR2, DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireNR2TableAdapter.Connection.Close()

        Me.CLBTNRTableAdapter.FillByBH(Me.DrabeDexDataSet2.CLBTNR, DataGridView1.CurrentRow.Cells(1).Value)
        Me.CLBTNRTableAdapter.Connection.Close()

        Me.DSPCNRTableAdapter.FillByBH(Me.DrabeDexDataSet2.DSPCNR, DataGridView1.CurrentRow.Cells(1).Value)
        Me.DSPCNRTableAdapter.Connection.Close()

        Me.JSDTableAdapter.FillByHTBH(Me.DrabeDexDataSet2.JSD, DataGridView1.CurrentRow.Cells(1).Value)
        Me.JSDTableAdapter.Connection.Close()

        Me.YSTableAdapter.FillWANCHENG(Me.DrabeDexDataSet2.YS, DataGridView1.CurrentRow.Cells(1).Value)
        Me.YSTableAdapter.Connection.Close()

        Me.YS1TableAdapter.FillDAIFU(Me.DrabeDexDataSet2.YS1, DataGridView1.CurrentRow.Cells(1).Value)
        Me.YS1TableAdapter.Connection.Close()
        ' The fills must run first. The two derived columns below are then recomputed on each
        ' click, for every row in DataGridView6.
        Dim i As Integer
        For i = 0 To Me.DataGridView6.Rows.Count - 1


            ' Cell 11 is cell 10 minus the same sum written to cell 15. For example, with cells 6
            ' to 9 of 100, 20, 10 and 5 the sum is 115, and a cell 10 of 200 gives 85.
            Me.DataGridView6.Rows(i).Cells(11).Value = Me.DataGridView6.Rows(i).Cells(10).Value - (Me.DataGridView6.Rows(i).Cells(6).Value + Me.DataGridView6.Rows(i).Cells(7).Value - Me.DataGridView6.Rows(i).Cells(8).Value + Me.DataGridView6.Rows(i).Cells(9).Value)
            ' Cell 15 is cell 6 plus cell 7, minus cell 8, plus cell 9.
            Me.DataGridView6.Rows(i).Cells(15).Value = Me.DataGridView6.Rows(i).Cells(6).Value + Me.DataGridView6.Rows(i).Cells(7).Value - Me.DataGridView6.Rows(i).Cells(8).Value + Me.DataGridView6.Rows(i).Cells(9).Value


        Next
    End Sub

    ''' <summary>
    ''' Rows are striped by index: even rows, including row 0, get AntiqueWhite and odd rows get
    ''' PowderBlue. Since the colour depends only on RowIndex, sorting restripes the grid by the new
    ''' positions.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    ''' <summary>
    ''' Same alternating stripe as the contract grid, so all the detail grids look alike.
    ''' </summary>
    Private Sub DataGridView2_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView3_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub DataGridView3_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView4_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView4.CellContentClick

    End Sub

    Private Sub DataGridView4_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView4.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView5_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView5.CellContentClick

    End Sub

    Private Sub DataGridView5_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView5.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView6_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView6.CellContentClick

    End Sub

    Private Sub DataGridView6_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView6.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView7_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView7.CellContentClick

    End Sub

    Private Sub DataGridView7_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView7.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView8_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView8.CellContentClick

    End Sub

    Private Sub DataGridView8_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView8.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        ' ShowDialog blocks this form until the print form closes.
        My.Forms.frmHTPRINT.ShowDialog()
    End Sub
    ''' <summary>
    ''' Searches the contract list by whatever option is chosen in the combo box. The option texts
    ''' are distinct, so at most one branch runs; any other text leaves the grid as it is.
    ''' </summary>
    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click

        If Me.ToolStripComboBox1.Text = "显示全部" Then
            Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
            Me.HireTableAdapter.Connection.Close()
        End If

        If Me.ToolStripComboBox1.Text = "合同编号" Then

            ' An empty search box skips the query entirely, so the grid keeps its previous
            ' contents instead of being cleared.
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.HireTableAdapter.FillByBH(Me.DrabeDexDataSet2.Hire, Me.ToolStripTextBox1.Text)
                Me.HireTableAdapter.Connection.Close()
            End If
        End If

        If Me.ToolStripComboBox1.Text = "客户名称" Then

            If Me.ToolStripTextBox1.Text <> "" Then
                Me.HireTableAdapter.FillByMC(Me.DrabeDexDataSet2.Hire, Me.ToolStripTextBox1.Text)
                Me.HireTableAdapter.Connection.Close()
            End If
        End If

        If Me.ToolStripComboBox1.Text = "在租" Then

            ' The "在租" option filters on the status value "审核", not on its own label text, unlike
            ' "完成" below, which passes its label unchanged.
            Me.HireTableAdapter.FillByZT(Me.DrabeDexDataSet2.Hire, "审核")
            Me.HireTableAdapter.Connection.Close()

        End If
        If Me.ToolStripComboBox1.Text = "完成" Then

            Me.HireTableAdapter.FillByZT(Me.DrabeDexDataSet2.Hire, "完成")
            Me.HireTableAdapter.Connection.Close()

        End If
        If Me.ToolStripComboBox1.Text = "逾期" Then


            ' Today carries the date with no time part, so FillByYUQI compares against the start
            ' of the current day.
            Me.HireTableAdapter.FillByYUQI(Me.DrabeDexDataSet2.Hire, Today)
            Me.HireTableAdapter.Connection.Close()

        End If
    End Sub

End Class
