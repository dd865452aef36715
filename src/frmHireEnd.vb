' Lists hire records in a top grid, loads the selected record's items into a second grid, and
' marks one item with the status text "归还" and a date. On load the Hire table is filled, GetPo
' receives the main form's status label text, and toolbar buttons are disabled for the numbers
' that TestPower rejects. Clicking a hire row loads HireNR2 and enables Button1, and Button1 then
' updates the chosen item and reloads both this form's and frmHire's item lists. Every adapter
' call here is followed by closing that adapter's connection.
Imports VBprinter.DGVprint

Public Class frmHireEnd
    Private Sub frmHireEnd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
        Me.HireTableAdapter.Connection.Close()
        Dim RightIndex As Integer
        ' GetPo runs before the loop, so every TestPower check below follows it.
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        ' All 20 numbers from 260 to 279 are tested, but DisableMenu acts only on 260 and 279, so
        ' a failed check on any other number changes nothing.
        For RightIndex = 260 To 279
            If TestPower(RightIndex) = False Then
                DisableMenu(RightIndex)
            End If
        Next
    End Sub
    Private Sub DisableMenu(ByVal i As Integer)
        ' 279 disables both status buttons (6 and 7) together, and 260 disables only the print
        ' button.
        Select Case i
            Case 260
                Me.ToolStripButton3.Enabled = False
            Case 279
                Me.ToolStripButton6.Enabled = False
                Me.ToolStripButton7.Enabled = False
        End Select
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' An empty grid has no CurrentRow, so the method exits before any Cells access.
        If Me.DataGridView1.Rows.Count = 0 Then Exit Sub
        ' The second cell (index 1) filters HireNR2, and Button1 later reloads with the same cell
        ' from whatever hire row is current.
        Me.HireNR2TableAdapter.Fill(Me.DrabeDexDataSet2.HireNR2, DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireNR2TableAdapter.Connection.Close()
        Me.Label1.Text = DataGridView1.CurrentRow.Cells(1).Value
        Me.TextBox1.Text = DataGridView1.CurrentRow.Cells(9).Value
        ' Button1 is usable only after a row click, and a finished return turns it off again.
        Me.Button1.Enabled = True
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Rows alternate by index, so row 0 is AntiqueWhite and row 1 is PowderBlue.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub

    Private Sub DataGridView2_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.NavajoWhite
        Else
            e.CellStyle.BackColor = Color.DarkSeaGreen
        End If
    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub

    Private Sub DataGridView3_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.NavajoWhite
        Else
            e.CellStyle.BackColor = Color.DarkSeaGreen
        End If
    End Sub

#Region "两个"
    Private Sub DataGridView2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.Click
        If Me.DataGridView2.Rows.Count = 0 Then Exit Sub

        ' Cell 2 goes to both TextBox2 and TextBox1, replacing the value that a hire-row click put
        ' into TextBox1.
        TextBox2.Text = DataGridView2.CurrentRow.Cells(2).Value
        Me.BMTextBox.Text = DataGridView2.CurrentRow.Cells(1).Value
        Me.TextBox1.Text = DataGridView2.CurrentRow.Cells(2).Value
        Me.MCTextBox.Text = DataGridView2.CurrentRow.Cells(3).Value
        Me.SLTextBox.Text = DataGridView2.CurrentRow.Cells(4).Value
        Me.Button1.Enabled = True

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        ' Empty or non-numeric text warns and resets to 0, and because "0" is numeric the change
        ' that the reset triggers passes without a second warning.
        If IsNumeric(TextBox5.Text) = False Then
            MsgBox("数量应为数字！", vbExclamation, "提示 ")
            TextBox5.Text = 0
        End If
    End Sub


    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "归还明细表"
        ' Only the item grid is printed, under a centred title.
        DgVprint1.PrintType = mytype.DataGrid
        DgVprint1.Print(Me.DataGridView2, False)
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        If Me.DataGridView1.Rows.Count = 0 Then Exit Sub
        ' The hire row's first cell identifies the record for SHENHE, and the refill makes the
        ' grid show the new status.
        Me.HireTableAdapter.SHENHE("完成", DataGridView1.CurrentRow.Cells(0).Value)
        Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
        Me.HireTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If Me.DataGridView1.Rows.Count = 0 Then Exit Sub
        Me.HireTableAdapter.SHENHE("审核", DataGridView1.CurrentRow.Cells(0).Value)
        Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
        Me.HireTableAdapter.Connection.Close()
    End Sub

    Private Sub DataGridView2_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Label1 is set only by a hire-row click, so an empty label means no hire record has been
        ' chosen.
        If Me.Label1.Text = "" Then
            MsgBox("合同编号不能为空！", vbExclamation, "提示 ")
            Exit Sub
        End If

        ' A contract without items has no current item to return.
        If DataGridView2.CurrentRow Is Nothing Then
            MsgBox("内容不能为空！", vbExclamation, "提示 ")
            Exit Sub
        End If

        ' Cell 6 holds the item status, and an item already marked "归还" is refused so its recorded
        ' date stays unchanged.
        If DataGridView2.CurrentRow.Cells(6).Value.ToString = "归还" Then
            MsgBox("该器材已经归还！", vbExclamation, "提示 ")
            Exit Sub
        End If

        ' The item's first cell selects the row, and the date comes from the picker.
        Me.HireNRTableAdapter.UpdateStatus("归还", DateOnDateTimePicker.Value, DataGridView2.CurrentRow.Cells(0).Value)
        ' frmHire's item list is refilled by its BHTextBox value so that form shows the new
        ' status.
        frmHire.HireNRTableAdapter.FillBYBH(frmHire.DrabeDexDataSet2.HireNR, frmHire.BHTextBox.Text)
        frmHire.HireNRTableAdapter.Connection.Close()

        Me.HireNR2TableAdapter.Fill(Me.DrabeDexDataSet2.HireNR2, Me.DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireNR2TableAdapter.Connection.Close()
        MsgBox("归还完成！", MsgBoxStyle.Exclamation, "提示 ")
        ' A further return needs a fresh item click to enable the button again.
        Me.Button1.Enabled = False
    End Sub
#End Region

End Class
