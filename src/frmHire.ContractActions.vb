Partial Public Class frmHire
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the JBRComboBox list from the collection returned by ShowEmployee, adding only each
    ''' EmployeeName. Clearing first keeps repeated calls from duplicating names. Approval and
    ''' reversal later pass the combo box Text on as it stands, whether picked or typed.
    ''' </summary>
    Public Sub EMShow()
        JBRComboBox.Items.Clear()
        Dim objAdoDbCall As New eCommDBCall
        Dim objReturn As Collection
        objReturn = objAdoDbCall.ShowEmployee
        Dim objEmployee As Employee
        For Each objEmployee In objReturn
            JBRComboBox.Items.Add(objEmployee.EmployeeName)
        Next
    End Sub
    ''' <summary>
    ''' Runs for each cell being formatted, so besides striping rows it recomputes the column 8
    ''' total over all rows every time, in Decimal so that cents stay exact. With rows holding 100,
    ''' 50.5 and 0, TextBox8 becomes 150.5, and with no rows it becomes 0.
    ''' </summary>
    Private Sub HireNRDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HireNRDataGridView.CellFormatting
        If (e.RowIndex Mod 2 = 0) Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
        ' CDec of an empty cell (Nothing) yields 0. A DBNull or non-numeric value throws, which
        ' shows the message from inside formatting and leaves TextBox8 unchanged.
        Try
            Dim i As Integer = 0
            Dim Num As Decimal = 0
            While i < HireNRDataGridView.RowCount
                Num += CDec(HireNRDataGridView.Rows(i).Cells(8).Value)
                i += 1
            End While
            ' Button3 validates TextBox8 and saves it as the rent, so the saved rent is this total
            ' unless the text is edited afterwards.
            TextBox8.Text = Num
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Reloads every Hire row, replacing any filter applied by ToolStripButton5. Each Fill in
        ' this form is followed by an explicit Connection.Close.
        Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
        Me.HireTableAdapter.Connection.Close()

    End Sub

    ''' <summary>
    ''' Approves the selected contract. The guards run in order: a key must be loaded, the status
    ''' must not already be "审核", and a warehouse must be chosen. After confirmation it writes one
    ''' KCZ header typed "租赁出库", then one DQKC and one KCZNR row per grid line. Finally SHENHE sets
    ''' the status, so a second approval is stopped by the guard above.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        If TextBox10.Text = "" Then
            MsgBox("内容为空！审核无法进行。", vbExclamation, "提示 ")
            Exit Sub
        End If
        If StatusTextBox.Text = "审核" Then
            MsgBox("该单已经审核。", vbExclamation, "提示 ")
            Exit Sub
        End If
        If ComboBox2.Text = "" Then
            MsgBox("仓库不能为空。", vbExclamation, "提示 ")
            Exit Sub
        End If
        ' vbDefaultButton2 makes No the default, so pressing Enter cancels.
        If MsgBox("您是否确定要审核该项记录", vbYesNo + vbCritical + vbDefaultButton2, "提示") = vbYes Then
            KCZTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, "租赁出库", ComboBox2.Text, "", JBRComboBox.Text, "", "")
            Dim i As Integer = 0
            Dim bm, mc, sl, price, guig, jldw, descri As String
            While i < HireNRDataGridView.RowCount
                bm = HireNRDataGridView.Rows(i).Cells(1).Value
                mc = HireNRDataGridView.Rows(i).Cells(3).Value
                ' Quantity is the same -1 for every line here. DQKC receives price * sl, with both
                ' strings converted by late binding, so a cell 7 of 120 yields -120.
                sl = "-1"
                price = HireNRDataGridView.Rows(i).Cells(7).Value
                guig = HireNRDataGridView.Rows(i).Cells(4).Value
                jldw = HireNRDataGridView.Rows(i).Cells(5).Value
                descri = ""
                ' The stock row is dated Today, not the lease date. No transaction or Try wraps
                ' these inserts, so an exception on one line leaves the rows written before it in
                ' place.
                DQKCTableAdapter.InsertQuery(BHTextBox.Text, bm, price, sl, price * sl, Today, ComboBox2.Text)
                KCZNRTableAdapter.InsertQuery(BHTextBox.Text, bm, mc, sl, price, guig, jldw, descri)
                i += 1
            End While
            ' The status is set only after all lines are written. The refill then lets the list
            ' show the new status.
            HireTableAdapter.SHENHE("审核", CDec(TextBox10.Text))
            HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
            HireTableAdapter.Connection.Close()
        End If
    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub


    ''' <summary>
    ''' Saves edits to the selected contract. Every check returns before any write: the required
    ''' fields, numeric deposit, rent and payment (TextBox7, 8, 9), start not after return, a loaded
    ''' key, and a status other than "审核".
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim descri As String
        descri = DescriTextBox.Text
        If TextBox1.Text = "" Then
            MsgBox("客户编号不能为空！", vbExclamation, "提示 ")
            Exit Sub
        End If
        If TextBox2.Text = "" Then
            MsgBox("客户名称不能为空！", vbExclamation, "提示 ")
            Exit Sub
        End If
        If BHTextBox.Text = "" Then
            MsgBox("合同编号不能为空！", vbExclamation, "提示 ")
            Exit Sub
        End If
        If TextBox4.Text = "" Then
            MsgBox("联系人不能为空！", vbExclamation, "提示 ")
            Exit Sub
        End If
        If TextBox6.Text = "" Then
            MsgBox("联系人电话不能为空！", vbExclamation, "提示 ")
            Exit Sub
        End If
        If CKComboBox.Text = "" Then
            MsgBox("计费方式不能为空！", vbExclamation, "提示 ")
            Exit Sub
        End If
        If ComboBox1.Text = "" Then
            MsgBox("付款方式不能为空！", vbExclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(TextBox7.Text) Then
            MsgBox("押金应为数字！", vbExclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(TextBox8.Text) Then
            MsgBox("租金应为数字！", vbExclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(TextBox9.Text) Then
            MsgBox("本次付款应为数字！", vbExclamation, "提示 ")
            Exit Sub
        End If

        ' Compares full DateTime values, time of day included. Equal values pass, and only a
        ' strictly later start is rejected.
        If DateOnDateTimePicker.Value > DateTimePicker1.Value Then
            MsgBox("租赁时间不能晚于归还时间！", vbExclamation, "提示 ")
            Exit Sub
        End If
        If TextBox10.Text = "" Then
            MsgBox("内容为空！修改无法进行。", vbExclamation, "提示 ")
            Exit Sub
        End If
        If StatusTextBox.Text = "审核" Then
            MsgBox("该单已经审核，无法修改。", vbExclamation, "提示 ")
            Exit Sub
        End If

        If MsgBox("您是否确定要提交该项记录", vbYesNo + vbCritical + vbDefaultButton2, "提示") = vbYes Then

            Try
                ' Writes all header fields keyed by CDec(TextBox10.Text). The status argument is
                ' always "在租", and a fixed date literal is passed in the slot after the return
                ' date.
                HireTableAdapter.UpdateQuery(BHTextBox.Text, TextBox1.Text, TextBox2.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox3.Text, DateOnDateTimePicker.Value, DateTimePicker1.Value, CDate("2069-1-1"), CKComboBox.Text, descri, "在租", CDec(TextBox7.Text), ComboBox1.Text, CDec(TextBox8.Text), CDec(TextBox10.Text))
            Catch ex As DBConcurrencyException
                MsgBox(ex.Message, vbExclamation, "提示")
                Exit Sub
            Catch ex As Exception
                MsgBox(ex.Message, vbExclamation, "提示")
                Exit Sub
            End Try

            ' Both Catch branches show the message and leave, so the success message and refill
            ' run only when UpdateQuery succeeded.
            MsgBox("信息修改成功！", vbExclamation, "提示 ")
            Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
            Me.HireTableAdapter.Connection.Close()

            ' ToolStripButton2 is the only handler here that shows these buttons again, so a
            ' further edit starts there.
            Button3.Visible = False
            Button4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Only reveals Button3 and Button4. The status and key checks happen later, when Button3 is
    ''' clicked.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Button3.Visible = True
        Button4.Visible = True
    End Sub

    ''' <summary>
    ''' Deletes an unapproved contract: first the Hire row by key, then the HireNR, YS and JSD rows
    ''' matched by BHTextBox.Text. All four calls share one Try, so a failure skips the later
    ''' deletes while the earlier ones remain, and shows the error instead of the success message.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click

        If TextBox10.Text = "" Then
            MsgBox("内容为空！删除无法进行。", vbExclamation, "提示 ")
            Exit Sub
        End If
        If StatusTextBox.Text = "审核" Then
            MsgBox("该单已经审核，无法删除。", vbExclamation, "提示 ")
            Exit Sub
        End If


        If MsgBox("您是否确定要删除该项记录", vbYesNo + vbCritical + vbDefaultButton2, "提示") = vbYes Then
            Try
                HireTableAdapter.DeleteQuery(CDec(TextBox10.Text))
                HireNRTableAdapter.DeleteQueryBH(BHTextBox.Text)
                YsTableAdapter1.DeleteQueryBH(BHTextBox.Text)
                JSDTableAdapter.DeleteQueryHTBH(BHTextBox.Text)
            Catch ex As DBConcurrencyException
                MsgBox(ex.Message, vbExclamation, "提示")
                Exit Sub
            Catch ex As Exception
                MsgBox(ex.Message, vbExclamation, "提示")
                Exit Sub
            End Try

            MsgBox("信息删除成功！", vbExclamation, "提示 ")
            Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
            Me.HireTableAdapter.Connection.Close()
        End If


    End Sub

    ''' <summary>
    ''' Reverses an approval by the same steps as ToolStripButton6. It requires status "审核", types
    ''' its header "租赁撤销入库" with DescriTextBox.Text added, and sets the status back to "未审核". New
    ''' stock rows are appended, and the approval rows are not removed.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If TextBox10.Text = "" Then
            MsgBox("内容为空！撤销无法进行。", vbExclamation, "提示 ")
            Exit Sub
        End If
        If StatusTextBox.Text <> "审核" Then
            MsgBox("该单未审核，无法撤销。", vbExclamation, "提示 ")
            Exit Sub
        End If
        If ComboBox2.Text = "" Then
            MsgBox("仓库不能为空。", vbExclamation, "提示 ")
            Exit Sub
        End If
        If MsgBox("您是否确定要撤销审核该项记录", vbYesNo + vbCritical + vbDefaultButton2, "提示") = vbYes Then
            KCZTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, "租赁撤销入库", ComboBox2.Text, "", JBRComboBox.Text, "", DescriTextBox.Text)
            Dim i As Integer = 0
            Dim bm, mc, sl, price, guig, jldw, descri As String
            While i < HireNRDataGridView.RowCount
                bm = HireNRDataGridView.Rows(i).Cells(1).Value
                mc = HireNRDataGridView.Rows(i).Cells(3).Value
                ' Quantity is the same 1 for every line here, undoing the approval's -1: cell 6 is the
                ' serial number, not a quantity. A cell 7 of 50 gives DQKC a product of 50.
                sl = "1"
                price = HireNRDataGridView.Rows(i).Cells(7).Value
                guig = HireNRDataGridView.Rows(i).Cells(4).Value
                jldw = HireNRDataGridView.Rows(i).Cells(5).Value
                descri = ""
                DQKCTableAdapter.InsertQuery(BHTextBox.Text, bm, price, sl, price * sl, Today, ComboBox2.Text)
                KCZNRTableAdapter.InsertQuery(BHTextBox.Text, bm, mc, sl, price, guig, jldw, descri)
                i += 1
            End While
            HireTableAdapter.SHENHE("未审核", CDec(TextBox10.Text))
            HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
            HireTableAdapter.Connection.Close()
        End If
    End Sub

    ''' <summary>
    ''' Filters Hire by the field chosen in ToolStripComboBox1, using ToolStripTextBox1 as the
    ''' value, and each Fill replaces the table contents. An empty search text leaves the rows
    ''' untouched for every choice except "显示全部", which ignores the text. Combo text that matches no
    ''' branch does nothing.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If ToolStripComboBox1.Text = "显示全部" Then
            HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
            HireTableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "合同单编号" Then
            If ToolStripTextBox1.Text <> "" Then
                HireTableAdapter.FillByBH(Me.DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
                HireTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "客户编号" Then
            If ToolStripTextBox1.Text <> "" Then
                HireTableAdapter.FillByKHBH(Me.DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
                HireTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "客户名称" Then
            If ToolStripTextBox1.Text <> "" Then
                HireTableAdapter.FillByMC(Me.DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
                HireTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "状态" Then
            If ToolStripTextBox1.Text <> "" Then
                HireTableAdapter.FillByZT(Me.DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
                HireTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "联系人" Then
            If ToolStripTextBox1.Text <> "" Then
                HireTableAdapter.FillByLXR(Me.DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
                HireTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "联系电话" Then
            If ToolStripTextBox1.Text <> "" Then
                HireTableAdapter.FillByPHONE(Me.DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
                HireTableAdapter.Connection.Close()
            End If
        End If



    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        ' ShowDialog on the default instance is modal, so this form waits until the return screen
        ' closes.
        frmHireGHNR.ShowDialog()
    End Sub

    ''' <summary>
    ''' Removes the current line from an unapproved contract. First DataTable1 is updated with "待租"
    ''' for the value in cell 6. Then the HireNR row keyed by cell 0 is deleted, and finally HireNR2
    ''' is refilled for the contract number. Approved contracts are sent to the return screen
    ''' instead.
    ''' </summary>
    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        If StatusTextBox.Text = "审核" Then
            MsgBox("该合同已经审核，不能直接删除，请点击归还！", vbExclamation, "提示 ")
            Exit Sub
        End If
        ' Checked before CurrentRow is read, because an empty grid has no current row to supply
        ' cells 6 and 0.
        If HireNRDataGridView.Rows.Count = 0 Then
            MsgBox("内容不能为空！", vbExclamation, "提示 ")
            Exit Sub
        End If
        ' The status update runs before the delete. If the delete then fails, the DataTable1
        ' change stays and the line remains listed.
        DataTable1TableAdapter.UpdateQuery1("待租", HireNRDataGridView.CurrentRow.Cells(6).Value)
        HireNRTableAdapter.DeleteQuery(HireNRDataGridView.CurrentRow.Cells(0).Value)
        ' Reloading HireNR2 by contract number brings back the remaining lines after the delete.
        HireNR2TableAdapter.Fill(Me.DrabeDexDataSet2.HireNR2, BHTextBox.Text)
        HireNR2TableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

    End Sub

    Private Sub ToolStrip2_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip2.ItemClicked

    End Sub
End Class
