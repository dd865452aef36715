''' <summary>
''' Records the return of rented items into stock. On load it fills the stock, stock-entry and
''' contract tables, fills the warehouse and handler lists and applies permission checks. Clicking a
''' contract loads its returned items into the lower grid, and clicking an item copies that row's
''' cells into the edit fields. The check-in button validates those fields, updates the item row,
''' writes a stock-entry header, a current-stock row and an entry-detail row, then reloads the items
''' and clears the fields. TextBox7 carries the contract number and TextBox3 the item row ID between
''' these steps, so a contract and then an item must be picked before checking in.
''' </summary>
Public Class ReturnInventoryForm

    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Code 248 disables the report toolbar button; every other code leaves the menu unchanged.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 248
                Me.ToolStripButton3.Enabled = False
            Case 249
        End Select
    End Sub
    Private Sub ReturnInventoryForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each adapter's connection is closed straight after its Fill, so no connection stays open
        ' while the form is idle.
        Me.DQKCTableAdapter.Fill(Me.DrabeDexDataSet3.DQKC)
        Me.DQKCTableAdapter.Connection.Close()
        Me.KCZTableAdapter.Fill(Me.DrabeDexDataSet3.KCZ)
        Me.KCZTableAdapter.Connection.Close()
        Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
        Me.HireTableAdapter.Connection.Close()

        LoadEmployees()
        LoadWarehouses()

        GetPo(frmMain.ToolStripStatusLabel5.Text)
        Dim i As Integer
        ' Each code from 247 to 249 that TestPower rejects is passed to DisableMenu.
        For i = 247 To 249
            If TestPower(i) = False Then
                DisableMenu(i)
            End If
        Next
    End Sub
    Public Sub LoadWarehouses()
        ' Clearing first stops repeated calls from duplicating entries. Only the warehouse name is
        ' kept, and Button1_Click stores the combo's Text. Because the combo is not a drop-down
        ' list, a typed name that is not in the list is also accepted.
        Me.CKComboBox.Items.Clear()
        Dim objeComm As New eCommDBCall
        Dim myCK As Collection = objeComm.ShowCK
        Dim CK As WarehouseRecord
        For Each CK In myCK
            Me.CKComboBox.Items.Add(CK.MC)
        Next
    End Sub
    Public Sub LoadEmployees()
        ' Follows the same pattern as LoadWarehouses. Only employee names are listed, and the
        ' chosen or typed text becomes the handler.
        Me.JBRComboBox.Items.Clear()
        Dim objeComm As New eCommDBCall
        Dim myEmp As Collection = objeComm.ShowEmployee
        Dim Emp As Employee
        For Each Emp In myEmp
            Me.JBRComboBox.Items.Add(Emp.EmployeeName)
        Next

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Column 1 of the contract grid holds the contract number. It filters the item grid and is
        ' kept in TextBox7, which every insert in Button1_Click uses. CellContentClick fires only
        ' when the cell's text itself is clicked.
        Me.HireghNRTableAdapter.FillByBH(Me.DrabeDexDataSet6.HireghNR, Me.DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireghNRTableAdapter.Connection.Close()
        Me.TextBox7.Text = Me.DataGridView1.CurrentRow.Cells(1).Value
    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Row index parity picks the colour: rows 0, 2 and 4 get AntiqueWhite, and rows 1, 3 and 5
        ' get PowderBlue.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If

    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub DataGridView2_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView2_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseDown

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' Checks run in a fixed order and stop at the first failure: stock-in mark, item code,
        ' quantity, warehouse, then handler. TextBox8 holds column 8 (stock-in time) of the selected
        ' item row, which every check-in sets, so any non-empty value there blocks the check-in.
        If Me.TextBox8.Text <> "" Then
            MsgBox("该记录已经清点入库，不能重复操作！", MsgBoxStyle.Exclamation, "提示 ")
        Else
            If Me.BMTextBox.Text = "" Then
                MsgBox("归还内容不能为空！", MsgBoxStyle.Exclamation, "提示 ")
            Else
                ' TextBox2 is hidden and is set to 1 at design time, after each check-in and on
                ' each item click, so these two checks pass unless code changes it.
                If Not IsNumeric(Me.TextBox2.Text) Then
                    MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                Else
                    If (Me.TextBox2.Text = 0) Then
                        MsgBox("归还内容不能为0！", MsgBoxStyle.Exclamation, "提示 ")
                    Else
                        If Me.CKComboBox.Text = "" Then
                            MsgBox("归还仓库不能为空！", MsgBoxStyle.Exclamation, "提示 ")
                        Else
                            If Me.JBRComboBox.Text = "" Then
                                MsgBox("经办人不能为空！", MsgBoxStyle.Exclamation, "提示 ")
                            Else

                                Dim bianma As String = Me.BMTextBox.Text
                                ' The unit price is fixed at 0, so the amount danjia * sl is 0 for
                                ' any quantity; for example, 0 * 3 = 0.
                                Dim danjia As Single = 0
                                ' The checked quantity (TextBox2) is the quantity put back into stock.
                                Dim sl As Integer = Me.TextBox2.Text
                                Dim ggx As String = Me.GuiGTextBox.Text
                                Dim jldw As String = Me.JLDWTextBox.Text
                                ' The item row is matched by the ID in TextBox3 and gets the
                                ' quantity, remark and stock-in date. The stock-entry header is
                                ' then inserted with type 归还入库, the chosen warehouse and the
                                ' handler.
                                Me.HireghNRTableAdapter.UpdateQuery(Me.TextBox2.Text, Me.DescriTextBox.Text, Me.DateTimePicker1.Value, Me.TextBox3.Text)
                                Me.KCZTableAdapter.InsertQuery(Me.TextBox7.Text, Me.DateTimePicker1.Value, "归还入库", Me.CKComboBox.Text, "", Me.JBRComboBox.Text, "", Me.DescriTextBox.Text)


                                Me.DQKCTableAdapter.InsertQuery(Me.TextBox7.Text, bianma, danjia, sl, danjia * sl, Me.DateTimePicker1.Value, Me.CKComboBox.Text)
                                Me.KCZNRTableAdapter.InsertQuery(Me.TextBox7.Text, bianma, Me.MCTextBox.Text, sl, danjia, ggx, jldw, Me.DescriTextBox.Text)

                                ' The reload reads the contract grid's current row, not TextBox7,
                                ' so it shows whichever contract row is current.
                                Me.HireghNRTableAdapter.FillByBH(Me.DrabeDexDataSet6.HireghNR, Me.DataGridView1.CurrentRow.Cells(1).Value)

                                Me.HireghNRTableAdapter.Connection.Close()
                                Me.TextBox2.Text = 1
                                Me.DescriTextBox.Text = ""
                                Me.TextBox3.Text = ""
                                ' Clearing the code makes a second click fail the empty-code check
                                ' until another item is picked.
                                Me.BMTextBox.Text = ""
                                Me.TextBox1.Text = ""
                                Me.MCTextBox.Text = ""
                                Me.GuiGTextBox.Text = ""
                                Me.JLDWTextBox.Text = ""
                                Me.SLTextBox.Text = ""
                                Me.TextBox8.Text = ""
                            End If


                        End If

                    End If
                End If
            End If
        End If

    End Sub

    Private Sub DataGridView2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.Click
        ' The item grid has no rows when no contract has been clicked or the contract has no
        ' items.
        If Me.DataGridView2.Rows.Count = 0 Then
            MsgBox("归还内容不能为空", MsgBoxStyle.Exclamation, "提示 ")
        Else
            Me.TextBox2.Text = 1
            Me.DescriTextBox.Text = ""
            ' Cell indexes follow the designer's column order: 0 ID, 1 code, 2 type, 3 name, 4
            ' spec, 5 unit, 6 return time, 7 serial, 8 stock-in time. Reordering the columns breaks this
            ' mapping, and column 9 (remark) is not copied.
            Me.TextBox3.Text = Me.DataGridView2.CurrentRow.Cells(0).Value
            Me.BMTextBox.Text = Me.DataGridView2.CurrentRow.Cells(1).Value
            Me.TextBox1.Text = Me.DataGridView2.CurrentRow.Cells(2).Value
            Me.MCTextBox.Text = Me.DataGridView2.CurrentRow.Cells(3).Value
            Me.GuiGTextBox.Text = Me.DataGridView2.CurrentRow.Cells(4).Value
            Me.JLDWTextBox.Text = Me.DataGridView2.CurrentRow.Cells(5).Value

            Me.DateTimePicker2.Value = Me.DataGridView2.CurrentRow.Cells(6).Value
            Me.SLTextBox.Text = Me.DataGridView2.CurrentRow.Cells(7).Value
            ' ToString turns a DBNull into an empty string, so a line not yet checked in leaves
            ' TextBox8 empty and lets Button1_Click proceed.
            Me.TextBox8.Text = Me.DataGridView2.CurrentRow.Cells(8).Value.ToString
        End If
    End Sub


    Private Sub SplitContainer2_Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer2.Panel2.Paint

    End Sub

    Private Sub ToolStripButton9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        frmGHQDP.ShowDialog()


    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' These settings override the designer's title and settings at print time, then print the
        ' item grid as it currently stands.
        Me.DgVprint1.Alignment = StringAlignment.Center   '表格对齐方式
        Me.DgVprint1.MainTitle = "清点明细表"  '表格标题
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.D12

        Me.DgVprint1.Print(Me.DataGridView2, False)      '标题可以在此代码中修改 
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


End Class
