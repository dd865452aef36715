' Manages purchase-order headers (CGDD) and their lines (CGDDNR) through typed table adapters over
' DrabeDexDataSet3. Save handlers check the header fields, insert or update the order row, and
' then reload the order grid filtered by BHTextBox. Any change to BHTextBox reloads that order's
' lines. The delete and cancel handlers read those lines from CGDDNRDataGridView and pass each
' line's column-8 value to GYSXZTableAdapter.XDFH. StatusTextBox drives the workflow: auditing
' sets "审核", marks the supplier-selection record "已下单" and copies the header into a YFD row, and
' reversing the audit undoes all three. Button1/Button2 show while adding a record,
' Button3/Button4 while editing one, and Button5 opens frmGYSXD.
Partial Public Class frmCGDD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has no Handles clause, so this declaration attaches it to no event; Button1_Click_1 is the
    ''' handler bound to Button1.Click.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The checks run in a fixed order, so the user sees only the first failing message: order
        ' number, then empty price, then non-numeric price.
        If BHTextBox.Text = "" Then
            MsgBox("订单编号不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        If PriceTextBox.Text = "" Then
            MsgBox("合同金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        ' IsNumeric accepts text such as "12.5" and rejects "12a", so the price text can be passed
        ' straight to the query below.
        If Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        Try
            ' Arguments are positional and must match the query's parameter order. Status is not
            ' passed here, while DYSQDBHTextBox and YFDHTextBox are the last two values.
            Me.CGDDTableAdapter.InsertQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.LXComboBox.Text, Me.CKComboBox.Text, Me.EmployeeComboBox.Text, Me.BMComboBox.Text, Me.GYSComboBox.Text, Me.AddressTextBox.Text, Me.HTBHTextBox.Text, Me.PhoneTextBox.Text, Me.JHFSComboBox.Text, Me.JHSJDateTimePicker.Value, Me.JHAddressTextBox.Text, Me.FKYDTextBox.Text, Me.ZFFSComboBox.Text, Me.SFKPComboBox.Text, Me.FPLXComboBox.Text, Me.JSFSComboBox.Text, PriceTextBox.Text, Me.DescriTextBox.Text, Me.DYSQDBHTextBox.Text, Me.YFDHTextBox.Text)
            ' Refills the CGDD table with only the rows whose order number matches BHTextBox, so
            ' the grid narrows to the record just written.
            Me.CGDDTableAdapter.FillBy(Me.DrabeDexDataSet3.CGDD, BHTextBox.Text)
            Me.CGDDTableAdapter.Connection.Close()

        Catch ex1 As Data.DBConcurrencyException
            MsgBox(ex1.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try

        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        ' Hides the add-mode buttons so the same record cannot be inserted twice from this form
        ' state.
        Button1.Visible = False
        Button2.Visible = False
    End Sub
    ''' <summary>
    ''' Has no Handles clause. It reloads every order, replacing any filtered view, and then leaves
    ''' add mode.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD)
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmGYSXD.Show()
    End Sub

    Private Sub PriceTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Validated runs after focus leaves the box. An empty price also gets the error mark, because
    ''' IsNumeric("") is False, and passing "" to SetError removes the mark.
    ''' </summary>
    Private Sub PriceTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriceTextBox.Validated
        If Not IsNumeric(PriceTextBox.Text) Then
            ErrorProvider1.SetError(PriceTextBox, "请输入数字")
        Else
            ErrorProvider1.SetError(PriceTextBox, "")
        End If
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        '防止已审核订单修改
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，修改无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If

        If Trim(StatusTextBox.Text) = "到货" Then
            MsgBox("该单已经到货，修改无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If

        ' Enters edit mode: Button3 and Button4 appear, the add buttons are hidden, and Button5
        ' becomes available for opening frmGYSXD.
        Button3.Visible = True
        Button4.Visible = True
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = True
    End Sub

    ''' <summary>
    ''' Has no Handles clause; Button4_Click_1 is the handler bound to Button4.Click and adds more
    ''' field checks.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If BHTextBox.Text = "" Then
            MsgBox("订单编号不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        If PriceTextBox.Text = "" Then
            MsgBox("合同金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        If Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        Try
            ' Unlike InsertQuery, this call passes StatusTextBox, and its last argument,
            ' CGDDIDTextBox, identifies the row to update. YFDHTextBox is not sent.
            Me.CGDDTableAdapter.UpdateQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.LXComboBox.Text, Me.CKComboBox.Text, Me.EmployeeComboBox.Text, Me.BMComboBox.Text, Me.StatusTextBox.Text, Me.GYSComboBox.Text, Me.AddressTextBox.Text, Me.HTBHTextBox.Text, Me.PhoneTextBox.Text, Me.JHFSComboBox.Text, Me.JHSJDateTimePicker.Value, Me.JHAddressTextBox.Text, Me.FKYDTextBox.Text, Me.ZFFSComboBox.Text, Me.SFKPComboBox.Text, Me.FPLXComboBox.Text, Me.JSFSComboBox.Text, PriceTextBox.Text, Me.DescriTextBox.Text, Me.DYSQDBHTextBox.Text, Me.CGDDIDTextBox.Text)
            Me.CGDDTableAdapter.FillBy(Me.DrabeDexDataSet3.CGDD, BHTextBox.Text)
            Me.CGDDTableAdapter.Connection.Close()
        Catch ex1 As Data.DBConcurrencyException
            MsgBox(ex1.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try

        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False

    End Sub

    Private Sub CGDDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Closes only this form, and changes nothing in the database.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Has no Handles clause; BHTextBox_TextChanged_1 is the bound version of the same reload.
    ''' </summary>
    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.CGDDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.CGDDNR, BHTextBox.Text)
        Me.CGDDNRTableAdapter.Connection.Close()
    End Sub
    ''' <summary>
    ''' Has no Handles clause. It reloads all orders and leaves edit mode, so nothing typed into the
    ''' header is written.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD)
        Me.CGDDTableAdapter.Connection.Close()
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
    End Sub

    ''' <summary>
    ''' Show is modeless, so this handler returns at once while frmGYSXD stays open alongside this
    ''' form.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        frmGYSXD.Show()

    End Sub


    ''' <summary>
    ''' Enters the same edit mode as ToolStripButton2 but runs no status checks, and it opens
    ''' frmGYSXD at once.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Button3.Visible = True
        Button4.Visible = True
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = True
        frmGYSXD.Show()
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        ' Manually reloads the lines for the current order number. The result is the same as
        ' editing BHTextBox.
        Me.CGDDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.CGDDNR, BHTextBox.Text)
        Me.CGDDNRTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click

    End Sub

    ''' <summary>
    ''' Reloads the lines whenever Button5 receives focus, including when it is clicked, so column 8
    ''' reflects the database before frmGYSXD is used.
    ''' </summary>
    Private Sub Button5_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.GotFocus
        Me.CGDDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.CGDDNR, BHTextBox.Text)
        Me.CGDDNRTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Runs on every text change. Typing "PO12" one key at a time queries "P", "PO", "PO1" and then
    ''' "PO12", and each query replaces the lines grid's contents.
    ''' </summary>
    Private Sub BHTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        Me.CGDDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.CGDDNR, BHTextBox.Text)
        Me.CGDDNRTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Bound save for edit mode. Seven fields are checked in order; a failing combo box takes
    ''' focus, while the two text boxes only show a message.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If BHTextBox.Text = "" Then
            MsgBox("订单编号不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        If LXComboBox.Text = "" Then
            MsgBox("采购类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            LXComboBox.Focus()
            Return
        End If
        If GYSComboBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation, "提示 ")
            GYSComboBox.Focus()
            Return
        End If
        If EmployeeComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            EmployeeComboBox.Focus()
            Return
        End If
        If BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            BMComboBox.Focus()
            Return
        End If
        If PriceTextBox.Text = "" Then
            MsgBox("合同金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        If Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        Try
            ' Uses the same parameter order as the unbound Button4_Click: the status is written as
            ' shown, and the row is keyed by CGDDIDTextBox.
            Me.CGDDTableAdapter.UpdateQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.LXComboBox.Text, Me.CKComboBox.Text, Me.EmployeeComboBox.Text, Me.BMComboBox.Text, Me.StatusTextBox.Text, Me.GYSComboBox.Text, Me.AddressTextBox.Text, Me.HTBHTextBox.Text, Me.PhoneTextBox.Text, Me.JHFSComboBox.Text, Me.JHSJDateTimePicker.Value, Me.JHAddressTextBox.Text, Me.FKYDTextBox.Text, Me.ZFFSComboBox.Text, Me.SFKPComboBox.Text, Me.FPLXComboBox.Text, Me.JSFSComboBox.Text, PriceTextBox.Text, Me.DescriTextBox.Text, Me.DYSQDBHTextBox.Text, Me.CGDDIDTextBox.Text)
            Me.CGDDTableAdapter.FillBy(Me.DrabeDexDataSet3.CGDD, BHTextBox.Text)
            Me.CGDDTableAdapter.Connection.Close()
        Catch ex1 As Data.DBConcurrencyException
            MsgBox(ex1.Message, MsgBoxStyle.Exclamation, "提示")
            ' Returning here skips the success message and keeps Button3 and Button4 visible, so
            ' the user can correct the data and try again.
            Return
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Return
        End Try

        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        ' Leaves edit mode only after UpdateQuery and FillBy have both completed without an
        ' exception.
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False

    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        ' An empty id means no order is loaded. The method then shows a message and deletes
        ' nothing.
        If Me.CGDDIDTextBox.Text = "" Then
            MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
        Else
            '防止已审核订单删除
            If Trim(StatusTextBox.Text) = "审核" Then
                MsgBox("该单已经审核，删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
                Return
            End If

            If Trim(StatusTextBox.Text) = "到货" Then
                MsgBox("该单已经到货，删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
                Return
            End If


            ' DefaultButton2 makes "No" the default, so pressing Enter by reflex cancels the
            ' delete.
            ' The grid loop must run before DeleteQueryBH: it reads each line's supplier-selection
            ' key from column 8 of CGDDNRDataGridView, which still holds this order's lines only
            ' while BHTextBox keeps them loaded.
            If MsgBox("您是否确定要删除该项记录", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示") = vbYes Then
                '修改供与选择中供应商寻单的信息
                For i = 0 To CGDDNRDataGridView.RowCount - 1
                    ' Makes one XDFH call per line currently shown, passing the column-8 cell
                    ' value unchanged. With no lines loaded, the loop runs zero times.
                    GYSXZTableAdapter.XDFH(CGDDNRDataGridView.Rows(i).Cells(8).Value)
                Next

                '使供应商选择表恢复标准
                GYSXZTableAdapter.UpdateQuery1("审核", DYSQDBHTextBox.Text)
                '删除订单内容
                Me.CGDDNRTableAdapter.DeleteQueryBH(Me.BHTextBox.Text)

                '删除采购订单本体内容
                Me.CGDDTableAdapter.DeleteQuery(Me.CGDDIDTextBox.Text)
                ' Reloads all orders, because the filter by BHTextBox would now match nothing.
                Me.CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD)
                Me.CGDDTableAdapter.Connection.Close()
            Else
                ' Answering No leaves the database untouched.
                Exit Sub
            End If
        End If
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Auditing needs a loaded order; an empty id stops here.
        If Me.CGDDIDTextBox.Text = "" Then
            MsgBox("内容为空！审核无法进行。", MsgBoxStyle.Exclamation, "提示 ")
        Else
            '防止重复审核订单
            If Trim(StatusTextBox.Text) = "审核" Then
                MsgBox("该单已经审核。", MsgBoxStyle.Exclamation, "提示 ")
                Return
            End If

            If Trim(StatusTextBox.Text) = "到货" Then
                MsgBox("该单已经到货。", MsgBoxStyle.Exclamation, "提示 ")
                Return
            End If


            ' "No" is the default button, as in the delete dialog, so pressing Enter cancels the
            ' audit.
            If MsgBox("您是否确定要审核该项记录", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示") = vbYes Then
                '修改供与选择中表的信息
                GYSXZTableAdapter.UpdateQuery1("已下单", DYSQDBHTextBox.Text)
                '将采购订单状态设为审核

                CGDDTableAdapter.SH("审核", Me.CGDDIDTextBox.Text)
                '直接复制采购订单到到货单
                YFDTableAdapter.InsertQuery(Me.YFDHTextBox.Text, LXComboBox.Text, DateOnDateTimePicker.Value, Me.GYSComboBox.Text, LXComboBox.Text, Me.PhoneTextBox.Text, Me.ZFFSComboBox.Text, Me.DateOnDateTimePicker.Value, Me.SFKPComboBox.Text, Me.FPLXComboBox.Text, Me.JSFSComboBox.Text, Me.EmployeeComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text, Me.PriceTextBox.Text, Me.BHTextBox.Text)
                ' Reloads the audited order so the grid shows its new "审核" status.
                CGDDTableAdapter.FillBy(Me.DrabeDexDataSet3.CGDD, BHTextBox.Text)
                CGDDTableAdapter.Connection.Close()

            Else
                Exit Sub
            End If
        End If
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' Reversing an audit needs a loaded order; an empty id stops here.
        If Me.CGDDIDTextBox.Text = "" Then
            MsgBox("内容为空！撤销审核无法进行。", MsgBoxStyle.Exclamation, "提示 ")
        Else
            ' Only "未审核" and "到货" are blocked here. Any other status, including "审核", proceeds to
            ' the reversal.
            If Trim(StatusTextBox.Text) = "未审核" Then
                MsgBox("该单未审核。", MsgBoxStyle.Exclamation, "提示 ")
                Return
            End If


            If Trim(StatusTextBox.Text) = "到货" Then
                MsgBox("该单已经到货。", MsgBoxStyle.Exclamation, "提示 ")
                Return
            End If

            If MsgBox("您是否确定要撤销审核该项记录", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示") = vbYes Then
                ' Puts the supplier-selection record back to "审核", undoing the "已下单" value that
                ' the audit set.
                GYSXZTableAdapter.UpdateQuery1("审核", DYSQDBHTextBox.Text)
                ' Sets the order back to "未审核", which makes it editable and deletable again
                ' through the status checks.
                CGDDTableAdapter.SH("未审核", Me.CGDDIDTextBox.Text)
                CGDDTableAdapter.FillBy(Me.DrabeDexDataSet3.CGDD, BHTextBox.Text)
                ' Removes the YFD row by YFDHTextBox, the same number the audit used as that row's
                ' first argument.
                YFDTableAdapter.DeleteQueryBH(Me.YFDHTextBox.Text)
                CGDDTableAdapter.Connection.Close()
                ' The YFD adapter is closed here as well because this path is the only one in this
                ' handler that uses it.
                YFDTableAdapter.Connection.Close()
            Else
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bound add handler. It applies the same seven checks as the edit save before inserting.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If BHTextBox.Text = "" Then
            MsgBox("订单编号不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        If LXComboBox.Text = "" Then
            MsgBox("采购类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            LXComboBox.Focus()
            Return
        End If
        If GYSComboBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation, "提示 ")
            GYSComboBox.Focus()
            Return
        End If
        If EmployeeComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            EmployeeComboBox.Focus()
            Return
        End If
        If BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            BMComboBox.Focus()
            Return
        End If
        If PriceTextBox.Text = "" Then
            MsgBox("合同金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        If Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        Try
            ' Uses the same positional insert as Button1_Click: no status argument, with
            ' DYSQDBHTextBox and YFDHTextBox last.
            Me.CGDDTableAdapter.InsertQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.LXComboBox.Text, Me.CKComboBox.Text, Me.EmployeeComboBox.Text, Me.BMComboBox.Text, Me.GYSComboBox.Text, Me.AddressTextBox.Text, Me.HTBHTextBox.Text, Me.PhoneTextBox.Text, Me.JHFSComboBox.Text, Me.JHSJDateTimePicker.Value, Me.JHAddressTextBox.Text, Me.FKYDTextBox.Text, Me.ZFFSComboBox.Text, Me.SFKPComboBox.Text, Me.FPLXComboBox.Text, Me.JSFSComboBox.Text, PriceTextBox.Text, Me.DescriTextBox.Text, Me.DYSQDBHTextBox.Text, Me.YFDHTextBox.Text)
            Me.CGDDTableAdapter.FillBy(Me.DrabeDexDataSet3.CGDD, BHTextBox.Text)
            Me.CGDDTableAdapter.Connection.Close()

        Catch ex1 As Data.DBConcurrencyException
            MsgBox(ex1.Message, MsgBoxStyle.Exclamation, "提示")
            ' Returning on failure keeps Button1 and Button2 visible so the user can correct the
            ' data and retry.
            Return
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Return
        End Try

        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        ' Hides all three add-mode buttons, including Button5, only after a successful insert.
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False

    End Sub

    ''' <summary>
    ''' Bound cancel for add mode. It works through the lines loaded for BHTextBox, then reloads all
    ''' orders and hides the add buttons.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' s1 to s6 hold columns 2 to 7 as strings. Cell values are converted implicitly, so a
        ' non-string cell value is turned into text.
        Dim s1 As String
        Dim s2, s3, s4, s5, s6 As String
        Dim i7 As Decimal

        ' Each row adds its column 4 by column 5 to i7, e.g. 3 × 12.50 gives 37.50. Column 8 is
        ' passed to XDFH here, as in the delete handler.
        For i = 0 To CGDDNRDataGridView.RowCount - 1
            '获取待更新内容
            s1 = CGDDNRDataGridView.Rows(i).Cells(2).Value
            s2 = CGDDNRDataGridView.Rows(i).Cells(3).Value
            s3 = CGDDNRDataGridView.Rows(i).Cells(4).Value
            s4 = CGDDNRDataGridView.Rows(i).Cells(5).Value
            s5 = CGDDNRDataGridView.Rows(i).Cells(6).Value
            s6 = CGDDNRDataGridView.Rows(i).Cells(7).Value
            ' The two strings are multiplied through implicit numeric conversion. A cell holding
            ' non-numeric text raises InvalidCastException, which this handler does not catch.
            i7 += s3 * s4
            ' DeleteQueryBH changes only the database, not CGDDNRDataGridView, so later passes of
            ' the loop can still read column 8 from the grid rows.
            Me.CGDDNRTableAdapter.DeleteQueryBH(Me.BHTextBox.Text)
            '修改供与选择中供应商寻单的信息
            Me.GYSXZTableAdapter.XDFH(CGDDNRDataGridView.Rows(i).Cells(8).Value)

        Next
        ' Reloads every order so the grid no longer shows a filter left over from the add.
        Me.CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD)
        Me.CGDDTableAdapter.Connection.Close()
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False

    End Sub

    Private Sub CGDDNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub CGDDNRDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGDDNRDataGridView.CellFormatting
        ' Row 0 gets AntiqueWhite, row 1 PowderBlue, row 2 AntiqueWhite again, and so on. The
        ' colour is set while each cell is formatted, so the stripes follow display position and
        ' are not stored with the data.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CGDDNRDataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGDDNRDataGridView.CellContentClick

    End Sub

    Private Sub CGDDDataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGDDDataGridView.CellContentClick

    End Sub

    Private Sub CGDDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGDDDataGridView.CellFormatting
        ' Applies the same alternating row colours to the order grid, so both grids look alike.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
End Class
