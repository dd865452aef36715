''' <summary>
''' Adds one rented unit as a line on the order open in frmHire, and reads and writes that form's
''' default instance directly. Loading fills the product grid. Clicking a product copies its fields
''' into the text boxes, and the new code refills the unit grid. Clicking a unit puts its serial
''' into SLTextBox. Button1 validates the input, inserts the line under frmHire's order number,
''' refreshes that form's lines, rent and total, and marks the unit rented.
''' </summary>
Public Class frmHireNR

    Private Sub frmHireNR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
            HWXX1TableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub HWXX1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub

    Private Sub HWXX1DataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        ' Cell indexes are positional, so a change to the grid's column order puts the wrong
        ' values in these boxes; setting BMTextBox also fires its TextChanged handler, which
        ' refills the unit grid for this code.
        BMTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString
        MCTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString
        GuiGTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString
        TextBox1.Text = HWXX1DataGridView.CurrentRow.Cells(1).Value.ToString
        PriceTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(5).Value.ToString
        JLDWTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString
        ' The serial is cleared so a unit picked for the previous product cannot be saved under
        ' the new one.
        SLTextBox.Text = ""

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rent As Decimal
        Dim price As Decimal

        ' Column 3 is Status; only units showing "待租" can be added, and a product without units has none.
        If DataGridView1.CurrentRow Is Nothing OrElse DataGridView1.CurrentRow.Cells(3).Value <> "待租" Then
            MsgBox("所选择器材当前不可租！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If BMTextBox.Text = "" Then
            MsgBox("编码不能为空！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If MCTextBox.Text = "" Then
            MsgBox("名称不能为空！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If SLTextBox.Text = "" Then
            MsgBox("器材序列号不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        If PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        If IsNumeric(PriceTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' TextBox8 on the order form holds its running total, and once the line is saved this price
        ' is added to it in Decimal, e.g. 100 + 25.5 gives 125.5.
        rent = CType(frmHire.TextBox8.Text, Decimal)
        price = CType(PriceTextBox.Text, Decimal)
        Try
            ' The price goes into both of its two parameters, and frmHire's order number ties the
            ' line to the order. No transaction wraps these steps, so an exception after the
            ' insert leaves the row saved while the later steps are skipped.
            Me.HireNR2TableAdapter1.InsertQuery(BMTextBox.Text, TextBox1.Text, MCTextBox.Text, GuiGTextBox.Text, JLDWTextBox.Text, SLTextBox.Text, PriceTextBox.Text, PriceTextBox.Text, frmHire.BHTextBox.Text)
            frmHire.HireNR2TableAdapter.Fill(frmHire.DrabeDexDataSet2.HireNR2, frmHire.BHTextBox.Text)
            frmHire.HireNR2TableAdapter.Connection.Close()
            ' The price text is negated through VB's implicit string-to-number conversion before
            ' being passed with the order number.
            frmHire.HireTableAdapter.UpdateQueryZuJin(-PriceTextBox.Text, frmHire.BHTextBox.Text)
            frmHire.TextBox8.Text = price + rent
            ' Column 0 of the unit row is the key given to UpdateStatus; after this the unit no
            ' longer shows "待租", so it fails the check at the top of this method.
            Me.DataTable1TableAdapter.UpdateStatus("租出", DataGridView1.CurrentRow.Cells(0).Value)
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")

        ' The form closes only on success; each error path exits earlier and leaves it open for
        ' correction.
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub BMTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BMTextBox.TextChanged
        ' Runs on every keystroke and on every product click, querying units whose code matches
        ' the box's current text.
        DataTable1TableAdapter.FillByBM(DrabeDexDataSet11.DataTable1, BMTextBox.Text)
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' Column 1 holds the serial number that Button1 requires and saves with the line.
        SLTextBox.Text = DataGridView1.CurrentRow.Cells(1).Value
    End Sub
End Class
