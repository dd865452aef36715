''' <summary>
''' Keeps RKD header rows and their RKDNR line items in DrabeDexDataSet3 through typed table
''' adapters, and fills the warehouse, employee, department and supplier drop-downs from
''' eCommDBCall. Load fills the header grid and the lists, then turns off toolbar buttons for each
''' permission code from 43 to 48 that TestPower rejects. Adding and editing take two steps: a
''' toolbar button shows Button1/Button2 or Button3/Button4, and those buttons check the fields and
''' run InsertQuery or UpdateQuery. BHTextBox is the shared key: changing it reloads RKDNR, and
''' approval, reversal and deletion write or remove KCZ, KCZNR and DQKC rows under the same number.
''' A StatusTextBox value of "审核" blocks edits, and nearly every query is followed by closing that
''' adapter's connection.
''' </summary>
Public Class frmRKD
    Private Sub RKDBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.RKDBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet3)

    End Sub


    ''' <summary>
    ''' Reloads the line items for the current BH each time the form gets focus, so the RKDNR grid
    ''' shows the database state again after frmRKDNRA or frmRKDNRM has been in front.
    ''' </summary>
    Private Sub frmRKD_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
        Me.RKDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKDNR, Me.BHTextBox.Text)
    End Sub

    ''' <summary>
    ''' Maps one permission code to the toolbar buttons it turns off. Codes other than 43, 44, 46,
    ''' 47 and 48 (45, for example) match no Case and change nothing. Buttons 4, 10 and 14 are
    ''' covered by both 43 and 44. The method only disables buttons and never turns them back on.
    ''' </summary>
    Private Sub DisableMenu(i As Integer)
        Select Case i
            Case 43
                ToolStripButton1.Enabled = False
                ToolStripButton4.Enabled = False
                ToolStripButton10.Enabled = False
                ToolStripButton14.Enabled = False
            Case 44
                ToolStripButton2.Enabled = False
                ToolStripButton4.Enabled = False
                ToolStripButton10.Enabled = False
                ToolStripButton14.Enabled = False
            Case 46
                ToolStripButton6.Enabled = False
                ToolStripButton7.Enabled = False
            Case 47
                ToolStripButton3.Enabled = False
            Case 48
                ToolStripButton8.Enabled = False
        End Select
    End Sub
    Private Sub frmRKD_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono sizes a tool strip text box to its text, which leaves an empty one 0 wide; keep the
        ' designer's width so the search text can be typed.
        Me.ToolStripTextBox1.TextBox.MinimumSize = New Size(79, 0)
        ' Loads every RKD header into the grid; the search button and the cancel buttons later go
        ' back to this full list.
        Me.RKDTableAdapter.Fill(Me.DrabeDexDataSet3.RKD)
        Me.RKDTableAdapter.Connection.Close()

        LoadEmployees()

        LoadWarehouses()
        LoadDepartments()
        LoadSuppliers()
        ' Runs before the permission loop below, so buttons 4, 10 and 14 turned on here can still
        ' be turned off again by DisableMenu.
        If ToolStripButton1.Enabled = True Or ToolStripButton2.Enabled = True Then
            ToolStripButton4.Enabled = True
            ToolStripButton10.Enabled = True
            ToolStripButton14.Enabled = True
        End If

        GetPo(frmMain.ToolStripStatusLabel5.Text)

        ' Each code is checked separately, and each failure adds its buttons to the disabled set.
        ' For example, if TestPower(43) passes but TestPower(44) fails, buttons 2, 4, 10 and 14
        ' end up disabled while button 1 stays on, so a user can start a new entry but cannot
        ' touch its line items.
        For i = 43 To 48
            If TestPower(i) = False Then
                DisableMenu(i)
            End If
        Next

    End Sub
    ''' <summary>
    ''' Clears the header fields before a new entry. GYSComboBox, RKDIDTextBox and the date picker
    ''' are left as they were. Clearing BHTextBox fires BHTextBox_TextChanged, which reloads RKDNR
    ''' for an empty number.
    ''' </summary>
    Private Sub QK()
        BHTextBox.Text = ""
        CKComboBox.Text = ""
        LXComboBox.Text = ""
        DHDTextBox.Text = ""
        StatusTextBox.Text = ""
        JBRComboBox.Text = ""
        BMComboBox.Text = ""
        DescriTextBox.Text = ""
    End Sub
    ''' <summary>
    ''' Starts a new entry. It shows Button1 (insert), Button2 (cancel) and Button5 and hides the
    ''' update pair Button3/Button4, so only the insert path can be taken until one of those buttons
    ''' ends it.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        QK()
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = True

        DateOnDateTimePicker.Value = Today
        ' The time is written with fixed widths (yyyyMMddHHmmss), so no two times give the same
        ' number. Setting the text fires BHTextBox_TextChanged, which reloads RKDNR for the new
        ' number.
        BHTextBox.Text = "RKD" & Format(Date.Now, "yyyyMMddHHmmss")

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Me.DQKCTableAdapter.DeleteQuery(BHTextBox.Text)


        Me.RKDTableAdapter.Fill(Me.DrabeDexDataSet3.RKD)
        Me.RKDTableAdapter.Connection.Close()
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        Me.RKDTableAdapter.Fill(Me.DrabeDexDataSet3.RKD)
        Me.RKDTableAdapter.Connection.Close()
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
    End Sub
    ''' <summary>
    ''' Clear runs first, so calling this again replaces the entries instead of adding duplicates.
    ''' Each item in the Collection returned by ShowCK is converted to WarehouseRecord, and an item
    ''' of another type throws InvalidCastException. Only the MC text goes into the list, so the
    ''' header later stores the chosen name, not an id.
    ''' </summary>
    Public Sub LoadWarehouses()

        CKComboBox.Items.Clear()
        Dim cllCKItems As Collection
        Dim clsCKItem As WarehouseRecord
        Dim Comm As New eCommDBCall

        cllCKItems = Comm.ShowCK
        For Each clsCKItem In cllCKItems
            CKComboBox.Items.Add(clsCKItem.MC)
        Next

    End Sub
    ''' <summary>
    ''' Uses the same clear-then-fill pattern as LoadWarehouses, but adds EmployeeName from each
    ''' Employee returned by ShowEmployee to the JBRComboBox list.
    ''' </summary>
    Public Sub LoadEmployees()

        JBRComboBox.Items.Clear()
        Dim cllEmItems As Collection
        Dim clsEmItem As Employee
        Dim Comm As New eCommDBCall

        cllEmItems = Comm.ShowEmployee
        For Each clsEmItem In cllEmItems
            JBRComboBox.Items.Add(clsEmItem.EmployeeName)
        Next

    End Sub
    ''' <summary>
    ''' Uses the same pattern for suppliers, adding MC from each SupplierRecord returned by ShowGYS
    ''' to GYSComboBox.
    ''' </summary>
    Public Sub LoadSuppliers()

        GYSComboBox.Items.Clear()
        Dim cllGYSItems As Collection
        Dim clsGYSItem As SupplierRecord
        Dim Comm As New eCommDBCall

        cllGYSItems = Comm.ShowGYS
        For Each clsGYSItem In cllGYSItems
            GYSComboBox.Items.Add(clsGYSItem.MC)
        Next

    End Sub
    ''' <summary>
    ''' Uses the same pattern for departments, adding MC from each DepartmentRecord returned by
    ''' ShowBM to BMComboBox.
    ''' </summary>
    Public Sub LoadDepartments()

        BMComboBox.Items.Clear()
        Dim cllBMItems As Collection
        Dim clsBMItem As DepartmentRecord
        Dim Comm As New eCommDBCall

        cllBMItems = Comm.ShowBM
        For Each clsBMItem In cllBMItems
            BMComboBox.Items.Add(clsBMItem.MC)
        Next

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        If BHTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If
        If DHDTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If
        If LXComboBox.Text = "" Then
            MsgBox("入库类型不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If
        If CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If
        If GYSComboBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If

        If JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If

        If BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If

        Try
            Me.RKDTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CKComboBox.Text, GYSComboBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, DHDTextBox.Text)
            Me.RKDTableAdapter.Fill(Me.DrabeDexDataSet3.RKD)
            Me.RKDTableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Button1.Visible = False
        Button2.Visible = False

    End Sub



    Private Sub Button5_Click(sender As Object, e As EventArgs)
        frmDHDXZ.Show()


    End Sub


    ''' <summary>
    ''' Deletes a whole document. An approved document (StatusTextBox trimmed to "审核") and an empty
    ''' RKDIDTextBox are both refused before the user is asked to confirm. The confirmation defaults
    ''' to No through DefaultButton2.
    ''' </summary>
    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If RKDIDTextBox.Text = "" Then
            MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示") = MsgBoxResult.Yes Then
            '将到货单改为未使用
            Me.DHDTableAdapter.FH("审核", DHDTextBox.Text)

            ' Removes the header by its RKDID. The ledger tables KCZ, KCZNR and DQKC and the line
            ' items in RKDNR are then removed by BH, so every row under this number is gone,
            ' whatever its approval state was.
            Me.RKDTableAdapter.DeleteQuery(RKDIDTextBox.Text)
            Me.KCZTableAdapter.DeleteQuery(BHTextBox.Text)
            Me.KCZNRTableAdapter.DeleteQuery(BHTextBox.Text)
            Me.DQKCTableAdapter.DeleteQuery(BHTextBox.Text)
            Me.RKDNRTableAdapter.DELETEQUERYBH(BHTextBox.Text)
            ' Reloads the full header list, because the deleted header can no longer be shown by
            ' FillByBH.
            Me.RKDTableAdapter.Fill(Me.DrabeDexDataSet3.RKD)
            Me.RKDTableAdapter.Connection.Close()
        Else
            ' Answering No leaves the database and the grids unchanged.
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Approves the document. It refuses an empty RKDIDTextBox first and an already approved status
    ''' second. After confirmation it writes one KCZ header, then a DQKC row and a KCZNR row for
    ''' each grid line, marks the DHD row with FH("入库"), and sets the RKD status to "审核" with SH.
    ''' </summary>
    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        If RKDIDTextBox.Text = "" Then
            MsgBox("内容为空！审核无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MsgBox("您是否确定要审核该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示") = MsgBoxResult.Yes Then
            ' Copies the header into KCZ. The fifth argument is an empty string where the RKD
            ' insert passes GYSComboBox.Text.
            Me.KCZTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CKComboBox.Text, "", JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text)

            Dim FBM, FSL, FMC, FPrice, FGuiG, FJLDW, FDescri As String
            Dim j As Integer
            ' Goes through the grid rows by index from 0 to RowCount - 1. An empty grid runs no
            ' iterations, so only the KCZ header and the status changes are written.
            For j = 0 To RKDNRDataGridView.RowCount - 1
                ' Cells are read by position, and the grid's column order is RKDNRID, BH, BM, MC,
                ' SL, Price, GuiG, JLDW, Descri (indexes 0 to 8). Reordering the columns in the
                ' designer changes what gets written.
                FBM = RKDNRDataGridView.Rows(j).Cells(2).Value.ToString
                FMC = RKDNRDataGridView.Rows(j).Cells(3).Value.ToString
                FSL = RKDNRDataGridView.Rows(j).Cells(4).Value
                ' FPrice and FSL are Strings, so FPrice * FSL converts both to Double at run time.
                ' For example, a row with SL 10 and Price 2.5 passes 25. Text that does not parse
                ' as a number throws InvalidCastException.
                FPrice = RKDNRDataGridView.Rows(j).Cells(5).Value
                FGuiG = RKDNRDataGridView.Rows(j).Cells(6).Value.ToString
                FJLDW = RKDNRDataGridView.Rows(j).Cells(7).Value.ToString
                FDescri = RKDNRDataGridView.Rows(j).Cells(8).Value.ToString
                '生成库存账
                Me.DQKCTableAdapter.InsertQuery(Me.BHTextBox.Text, FBM, FPrice, FSL, FPrice * FSL, Today, CKComboBox.Text)

                '生成库存账内容
                Me.KCZNRTableAdapter.InsertQuery(BHTextBox.Text, FBM, FMC, FSL, FPrice, FGuiG, FJLDW, FDescri)

            Next

            '将到货单改为已使用
            Me.DHDTableAdapter.FH("入库", DHDTextBox.Text)
            '将入库单改为审核
            Me.RKDTableAdapter.SH("审核", RKDIDTextBox.Text, RKDIDTextBox.Text)
            ' Refills RKD with only this BH, so after approval the header grid shows just the
            ' approved document.
            Me.RKDTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKD, BHTextBox.Text)
            Me.RKDTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Undoes an approval. The DHD row goes back to "审核", the RKD status becomes "未审核", and the
    ''' DQKC, KCZ and KCZNR rows for this BH are deleted. The RKDNR line items are kept, so the
    ''' document can be edited and approved again.
    ''' </summary>
    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        If RKDIDTextBox.Text = "" Then
            MsgBox("内容为空！撤销审核无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' Only the exact trimmed text "未审核" is refused here; any other status text, including
        ' empty, goes on to the confirmation.
        If Trim(StatusTextBox.Text) = "未审核" Then
            MsgBox("该单未审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MsgBox("您是否确定要撤销审核该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示") = MsgBoxResult.Yes Then
            Me.DHDTableAdapter.FH("审核", DHDTextBox.Text)
            Me.RKDTableAdapter.SH("未审核", RKDIDTextBox.Text, RKDIDTextBox.Text)
            Me.DQKCTableAdapter.DeleteQuery(BHTextBox.Text)
            Me.KCZTableAdapter.DeleteQuery(BHTextBox.Text)
            Me.KCZNRTableAdapter.DeleteQuery(BHTextBox.Text)
            Me.RKDTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKD, BHTextBox.Text)
            Me.RKDTableAdapter.Connection.Close()

        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Prints the header grid RKDDataGridView through DgVprint1 as a table with a centred title, so
    ''' the printout holds whatever rows the current filter has loaded.
    ''' </summary>
    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click

        Me.DgVprint1.Alignment = StringAlignment.Center
        Me.DgVprint1.MainTitle = "入库单明细表"
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.表格
        Me.DgVprint1.Print(RKDDataGridView, False)

    End Sub


    ''' <summary>
    ''' Starts an edit. Approved documents are refused. Button3 (update) and Button4 (cancel) are
    ''' shown and the insert pair is hidden, so only the update path is available.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Button3.Visible = True
        Button4.Visible = True
        Button1.Visible = False
        Button2.Visible = False

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

        If BHTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If
        If DHDTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If
        If LXComboBox.Text = "" Then
            MsgBox("入库类型不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If
        If CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If

        If GYSComboBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If

        If JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If

        If BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If
        Try
            Me.RKDTableAdapter.UpdateQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CKComboBox.Text, GYSComboBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, RKDIDTextBox.Text, RKDIDTextBox.Text)
            Me.RKDTableAdapter.FillByBH(DrabeDexDataSet3.RKD, BHTextBox.Text)
            Me.RKDTableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Button3.Visible = False
        Button4.Visible = False
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs)
        frmRKDNRA.Show()
    End Sub


    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs)
        frmRKDNRM.Show()
    End Sub


    Private Sub ToolStripButton14_Click(sender As Object, e As EventArgs)
        If RKDNRDataGridView.CurrentCell.Value.ToString = "" Then
            MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示") = MsgBoxResult.Yes Then
            Me.RKDNRTableAdapter.DeleteQuery(CInt(RKDNRDataGridView.CurrentCell.Value.ToString))
            Me.RKDNRTableAdapter.FillBy(Me.DrabeDexDataSet3.RKDNR, CInt(BHTextBox.Text))
            Me.RKDNRTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Closes the form. No pending grid edits are saved first.
    ''' </summary>
    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub RKDNRDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles RKDNRDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Sets the colour for each cell as it is painted. Rows with an even index (0, 2, 4) get
    ''' AntiqueWhite and odd rows get PowderBlue, so the bands stay correct after every refill or
    ''' sort.
    ''' </summary>
    Private Sub RKDNRDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles RKDNRDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub RKDDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles RKDDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Uses the same banding for the header grid: an even row index gives AntiqueWhite and an odd
    ''' one gives PowderBlue.
    ''' </summary>
    Private Sub RKDDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles RKDDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub


    ''' <summary>
    ''' Opens frmDHDXZ modally, so this handler waits until that dialog closes. When focus comes
    ''' back to Button5, Button5_GotFocus reloads the line items.
    ''' </summary>
    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        frmDHDXZ.ShowDialog()
    End Sub

    ''' <summary>
    ''' Saves a new header. The checks run in the order shown and stop at the first empty field,
    ''' with DHDTextBox not among them. A failure inside the Try shows the message and exits with
    ''' Button1/Button2 still visible, so the user can correct the fields and press Button1 again.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        If BHTextBox.Text = "" Then
            MsgBox("入库单不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If

        If LXComboBox.Text = "" Then
            MsgBox("入库类型不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If
        If CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If
        If GYSComboBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If

        If JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If

        If BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If

        Try
            ' Argument order for InsertQuery: BH, date, LX, CK, GYS, JBR, BM, Descri, DHD. This
            ' differs from UpdateQuery, which ends with the RKDID twice and has no DHD.
            Me.RKDTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CKComboBox.Text, GYSComboBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, DHDTextBox.Text)
            ' The FH call runs after InsertQuery, so if the insert fails the arrival note stays
            ' free. It goes through frmDHD's default instance adapter, not this form's
            ' DHDTableAdapter.
            frmDHD.DHDTableAdapter.FH("入库", DHDTextBox.Text)
            ' Refills RKD with only the new BH, so the grid shows the header that was just saved.
            Me.RKDTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKD, BHTextBox.Text)
            Me.RKDTableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示") : Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示") : Exit Sub
        End Try
        ' Runs only when the Try caught no exception.
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        ' Hiding the pair ends insert mode. Button5 stays visible.
        Button1.Visible = False
        Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Saves changes to an existing header. It checks the same fields as the insert plus
    ''' DHDTextBox. On an exception it exits with Button3/Button4 still shown, so the edit can be
    ''' retried.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        If BHTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If
        If DHDTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If
        If LXComboBox.Text = "" Then
            MsgBox("入库类型不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If
        If CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If

        If GYSComboBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If

        If JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If

        If BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ") : Exit Sub
        End If
        Try
            ' RKDIDTextBox.Text is passed as both of the last two parameters. DHDTextBox is
            ' checked above but is not an argument here.
            Me.RKDTableAdapter.UpdateQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CKComboBox.Text, GYSComboBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, RKDIDTextBox.Text, RKDIDTextBox.Text)
            Me.RKDTableAdapter.FillByBH(DrabeDexDataSet3.RKD, BHTextBox.Text)
            Me.RKDTableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示") : Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示") : Exit Sub
        End Try
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Button3.Visible = False
        Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Cancels the edit and reloads every RKD header from the database. The grid then shows the
    ''' stored values instead of the single row left by an earlier FillByBH.
    ''' </summary>
    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        Button3.Visible = False
        Button4.Visible = False
        Me.RKDTableAdapter.Fill(Me.DrabeDexDataSet3.RKD)
        Me.RKDTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Cancels a new entry by deleting every RKDNR line item filed under the new BH. Line items can
    ''' exist before the header is saved, because ToolStripButton4 only refuses approved documents.
    ''' It then reloads all headers and hides the insert pair.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Me.RKDNRTableAdapter.DELETEQUERYBH(BHTextBox.Text)


        Me.RKDTableAdapter.Fill(Me.DrabeDexDataSet3.RKD)
        Me.RKDTableAdapter.Connection.Close()
        Button1.Visible = False
        Button2.Visible = False
    End Sub
    ''' <summary>
    ''' TextChanged fires on every keystroke and on every change made in code, including QK and the
    ''' number built by ToolStripButton1. Each one is a database round trip. Errors are shown in a
    ''' message box instead of propagating to the caller.
    ''' </summary>
    Private Sub BHTextBox_TextChanged(sender As Object, e As EventArgs) Handles BHTextBox.TextChanged

        Try
            Me.RKDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKDNR, BHTextBox.Text)

            Me.RKDNRTableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try


    End Sub

    ''' <summary>
    ''' Reloads the RKDNR grid for the current BH whenever Button5 gets focus, including when focus
    ''' returns to it after the frmDHDXZ dialog closes.
    ''' </summary>
    Private Sub Button5_GotFocus(sender As Object, e As EventArgs) Handles Button5.GotFocus
        Me.RKDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKDNR, BHTextBox.Text)
        Me.RKDNRTableAdapter.Connection.Close()

    End Sub

    ''' <summary>
    ''' Opens frmRKDNRA without blocking, so this form stays usable and its grid is refreshed later
    ''' by the GotFocus handlers. Approved documents are refused.
    ''' </summary>
    Private Sub ToolStripButton4_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        frmRKDNRA.Show()

    End Sub

    ''' <summary>
    ''' Opening frmRKDNRM needs an unapproved document and at least one line item in the grid.
    ''' </summary>
    Private Sub ToolStripButton10_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton10.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If RKDNRDataGridView.RowCount = 0 Then
            MsgBox("内容为空！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        frmRKDNRM.Show()


    End Sub

    ''' <summary>
    ''' Deletes the current line item by reading its first cell, RKDNRID in the grid's column order.
    ''' It then reloads RKDNR for the same BH. Approved documents and an empty grid are refused
    ''' before the confirmation.
    ''' </summary>
    Private Sub ToolStripButton14_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton14.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需删除请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If RKDNRDataGridView.RowCount = 0 Then
            MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示") = MsgBoxResult.Yes Then
            Me.RKDNRTableAdapter.DeleteQuery(RKDNRDataGridView.CurrentRow.Cells(0).Value.ToString)
            Me.RKDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKDNR, BHTextBox.Text)
            Me.RKDNRTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Runs a search. ToolStripComboBox1 chooses the field and ToolStripTextBox1 gives the value.
    ''' Each If is checked on its own, so text that matches none of them loads nothing. Every field
    ''' except "显示全部" ignores an empty value and leaves the grid as it was. "显示全部" ignores the text
    ''' box entirely.
    ''' </summary>
    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.RKDTableAdapter.Fill(Me.DrabeDexDataSet3.RKD)
            Me.RKDTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "入库单编号" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.RKDTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKD, ToolStripTextBox1.Text)
                Me.RKDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "入库类型" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.RKDTableAdapter.FillByLX(Me.DrabeDexDataSet3.RKD, ToolStripTextBox1.Text)
                Me.RKDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "仓库" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.RKDTableAdapter.FillByCK(Me.DrabeDexDataSet3.RKD, ToolStripTextBox1.Text)
            End If
        End If

        If ToolStripComboBox1.Text = "供应商" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.RKDTableAdapter.FillByGYS(Me.DrabeDexDataSet3.RKD, ToolStripTextBox1.Text)
                Me.RKDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "状态" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.RKDTableAdapter.FillBySTATUS(Me.DrabeDexDataSet3.RKD, ToolStripTextBox1.Text)
                Me.RKDTableAdapter.Connection.Close()
            End If
        End If


        If ToolStripComboBox1.Text = "经办人" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.RKDTableAdapter.FillByJBR(Me.DrabeDexDataSet3.RKD, ToolStripTextBox1.Text)
                Me.RKDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "申请部门" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.RKDTableAdapter.FillByBM(Me.DrabeDexDataSet3.RKD, ToolStripTextBox1.Text)
                Me.RKDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "入库时间" Then
            Dim parsedDate As DateTime
            ' TryParse runs before the empty check, so empty text shows the format error. The text
            ' itself, not parsedDate, is passed to the queries.
            If Not DateTime.TryParse(ToolStripTextBox1.Text, parsedDate) Then
                MessageBox.Show("时间格式错误 ")
                Me.ToolStripTextBox1.Focus()
                Exit Sub
            End If
            If ToolStripTextBox1.Text <> "" Then
                ' ToolStripComboBox2 chooses the comparison: "=", ">", "<", "<=" and ">=" go to
                ' FillBySJ, FillBySJD, FillBySJX, FillBySJXD and FillBySJDD in that order. Any
                ' other operator text, including empty, loads nothing. For example, ">=" with a
                ' date that parses runs FillBySJDD with the text as typed.
                If ToolStripComboBox2.Text = "=" Then
                    Me.RKDTableAdapter.FillBySJ(Me.DrabeDexDataSet3.RKD, ToolStripTextBox1.Text)
                    Me.RKDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = ">" Then
                    Me.RKDTableAdapter.FillBySJD(Me.DrabeDexDataSet3.RKD, ToolStripTextBox1.Text)
                    Me.RKDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = "<" Then
                    Me.RKDTableAdapter.FillBySJX(Me.DrabeDexDataSet3.RKD, ToolStripTextBox1.Text)
                    Me.RKDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = "<=" Then
                    Me.RKDTableAdapter.FillBySJXD(Me.DrabeDexDataSet3.RKD, ToolStripTextBox1.Text)
                    Me.RKDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = ">=" Then
                    Me.RKDTableAdapter.FillBySJDD(Me.DrabeDexDataSet3.RKD, ToolStripTextBox1.Text)
                    Me.RKDTableAdapter.Connection.Close()
                End If
            End If
        End If



    End Sub
End Class
