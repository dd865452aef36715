Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office.Interop.Word.Document

Imports System
Imports System.Data
Imports System.Drawing.Printing

Partial Public Class frmHire
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the contract form one field at a time, then, after the user confirms, inserts the
    ''' contract row, a deposit receivable and, depending on the plan chosen in ComboBox1, rent
    ''' receivables and settlement rows, and writes a text payment schedule into DescriTextBox. The
    ''' month count in TextBox11 is kept current by both date pickers' ValueChanged handlers and
    ''' sets how many periods each plan loops over. Button6_Click uses the same count to preview the
    ''' schedule and the first payment without saving anything. Every receivable shares one
    ''' time-based code, and settlement rows extend it with a period suffix. After a save the Hire
    ''' table is refilled and the submit buttons are hidden, typing a contract number refills
    ''' HireNR2 for it, and the grid is shaded in alternating colours.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ysbh As String
        ' Builds the shared receivable code from the current time down to the second, each part
        ' zero-padded to its full width.
        ysbh = "YSBH" & Format(Now, "yyyyMMddHHmmss")
        Dim descri As String
        ' The description is captured before any branch below overwrites DescriTextBox with
        ' schedule text, so the saved rows carry what the user typed.
        descri = DescriTextBox.Text

        ' The checks run in order and stop at the first failure, so the user sees one message at a
        ' time. Nothing is saved until every check passes. TextBox11 is never checked here.
        If TextBox1.Text = "" Then
            MsgBox("客户编号不能为空！", MsgBoxStyle.Exclamation, "提示 ")
        Else
            If TextBox2.Text = "" Then
                MsgBox("客户名称不能为空！", MsgBoxStyle.Exclamation, "提示 ")
            Else
                If BHTextBox.Text = "" Then
                    MsgBox("合同编号不能为空！", MsgBoxStyle.Exclamation, "提示 ")
                Else
                    If TextBox4.Text = "" Then
                        MsgBox("联系人不能为空！", MsgBoxStyle.Exclamation, "提示 ")
                    Else
                        If TextBox6.Text = "" Then
                            MsgBox("联系人电话不能为空！", MsgBoxStyle.Exclamation, "提示 ")
                        Else
                            If CKComboBox.Text = "" Then
                                MsgBox("计费方式不能为空！", MsgBoxStyle.Exclamation, "提示 ")
                            Else
                                If ComboBox1.Text = "" Then
                                    MsgBox("付款方式不能为空！", MsgBoxStyle.Exclamation, "提示 ")
                                Else
                                    ' IsNumeric only guards the later CSng conversions of deposit,
                                    ' rent and this payment. It does not check that the amounts
                                    ' are positive.
                                    If Not IsNumeric(TextBox7.Text) Then
                                        MsgBox("押金应为数字！", MsgBoxStyle.Exclamation, "提示 ")
                                    Else
                                        If Not IsNumeric(TextBox8.Text) Then
                                            MsgBox("租金应为数字！", MsgBoxStyle.Exclamation, "提示 ")
                                        Else
                                            If Not IsNumeric(TextBox9.Text) Then
                                                MsgBox("本次付款应为数字！", MsgBoxStyle.Exclamation, "提示 ")
                                            Else
                                                ' Compares the full DateTime values, time of day
                                                ' included. An equal start and return time passes.
                                                If DateOnDateTimePicker.Value > DateTimePicker1.Value Then
                                                    MsgBox("租赁时间不能晚于归还时间！", MsgBoxStyle.Exclamation, "提示 ")
                                                Else
                                                    ' DefaultButton2 makes No the default, so pressing
                                                    ' Enter cancels. Only an explicit Yes goes on to
                                                    ' save.
                                                    If MsgBox("您是否确定要提交该项记录", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "提示") = MsgBoxResult.Yes Then
                                                        Try
                                                            ' The contract row is inserted first with status
                                                            ' "在租", the start and return dates, a fixed third
                                                            ' date, the billing method, the payment plan, the
                                                            ' deposit and the rent.
                                                            HireTableAdapter.InsertQuery(BHTextBox.Text, TextBox1.Text, TextBox2.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox3.Text, DateOnDateTimePicker.Value, DateTimePicker1.Value, CDate("2069-1-1"), CKComboBox.Text, descri, "在租", TextBox7.Text, ComboBox1.Text, TextBox8.Text)
                                                            Dim MonthFirstDay As DateTime
                                                            ' This first-of-month and month-end pair for the
                                                            ' start date is only written to a settlement row in
                                                            ' the yearly branch, which recomputes it anyway.
                                                            MonthFirstDay = New DateTime(DateOnDateTimePicker.Value.Year, DateOnDateTimePicker.Value.Month, 1)
                                                            Dim MonthLastDay As DateTime
                                                            MonthLastDay = Data_GetMonth_Last_Day(DateOnDateTimePicker.Value)

                                                            ' The deposit receivable is inserted for every plan.
                                                            ' Its amount is the deposit text in both amount
                                                            ' arguments, it is dated on the lease start, typed
                                                            ' "押金" and left as "待付".
                                                            YsTableAdapter1.InsertQuery(ysbh, BHTextBox.Text, TextBox1.Text, TextBox7.Text, TextBox7.Text, JBRComboBox.Text, DateOnDateTimePicker.Value, "押金", 0, "", Today, "待付", "", 1, 1, 0)

                                                            ' The monthly plan, like the others, starts with a
                                                            ' rent receivable dated today, then one receivable
                                                            ' and one settlement row per later month.
                                                            If ComboBox1.Text = "月付" Then
                                                                YsTableAdapter1.InsertQuery(ysbh, BHTextBox.Text, TextBox1.Text, CSng(TextBox8.Text), CSng(TextBox8.Text), JBRComboBox.Text, Today, descri, 0, "", Today, "待付", "", 1, 1, 0)
                                                                Dim schedule As String
                                                                schedule = ""

                                                                Dim periods, period As Integer
                                                                Dim jsdbh As String
                                                                Dim startDate As DateTime


                                                                ' The loop runs months−1 times, starting one month
                                                                ' after the start date. A 6-month lease lists the 5
                                                                ' dates at +1 to +5 months, each showing the rent
                                                                ' from TextBox8. A non-numeric TextBox11 throws here
                                                                ' and is caught below.
                                                                periods = TextBox11.Text - 1
                                                                startDate = DateOnDateTimePicker.Value
                                                                For period = 1 To periods
                                                                    jsdbh = ysbh & "-" & period

                                                                    Dim PeriodFirstDay As DateTime
                                                                    PeriodFirstDay = New DateTime(startDate.AddMonths(period).Year, startDate.AddMonths(period).Month, 1)
                                                                    Dim PeriodLastDay As DateTime
                                                                    PeriodLastDay = Data_GetMonth_Last_Day(startDate.AddMonths(period))

                                                                    schedule = schedule & startDate.AddMonths(period) & "需要付款：" & CSng(TextBox8.Text) & "元"
                                                                    YsTableAdapter1.InsertQuery(ysbh, BHTextBox.Text, TextBox1.Text, CSng(TextBox8.Text), CSng(TextBox8.Text), JBRComboBox.Text, startDate.AddMonths(period), descri, 0, "", Today, "待付", "", 1, 1, 0)
                                                                    JSDTableAdapter.InsertQuery(jsdbh, TextBox2.Text, BHTextBox.Text, Year(startDate.AddMonths(period)), Month(startDate.AddMonths(period)), PeriodFirstDay, PeriodLastDay, CSng(TextBox8.Text), 0, 0, 0, 0, 0, CKComboBox.Text, Today, "")
                                                                Next
                                                                DescriTextBox.Text = schedule
                                                            End If

                                                            If ComboBox1.Text = "季付" Then
                                                                ' An up-front rent receivable dated today, with
                                                                ' TextBox8 as the monthly rent and TextBox8×3 as the
                                                                ' amount due, is added before the quarterly ones.
                                                                YsTableAdapter1.InsertQuery(ysbh, BHTextBox.Text, TextBox1.Text, CSng(TextBox8.Text), CSng(TextBox8.Text) * 3, JBRComboBox.Text, Today, descri, 0, "", Today, "待付", "", 1, 1, 0)

                                                                Dim schedule As String
                                                                schedule = ""

                                                                Dim periods, period As Integer

                                                                Dim jsdbh As String
                                                                Dim startDate As DateTime

                                                                ' Computed as months/3−1 and rounded to an Integer
                                                                ' by VB's banker's rounding. 12 months gives 3
                                                                ' quarters (+3, +6, +9 months) after the up-front
                                                                ' one, and 24 months gives 7.
                                                                periods = TextBox11.Text / 3 - 1
                                                                startDate = DateOnDateTimePicker.Value
                                                                For period = 1 To periods

                                                                    ' Each settlement row gets the shared code plus "-"
                                                                    ' and the period number, so rows of one contract
                                                                    ' stay distinct within one submit.
                                                                    jsdbh = ysbh & "-" & period
                                                                    Dim PeriodFirstDay As DateTime
                                                                    ' The period's month boundaries come from the
                                                                    ' payment date 3×n months after the start. The first
                                                                    ' day is built directly, and the last is whatever
                                                                    ' Data_GetMonth_Last_Day returns for that date.
                                                                    PeriodFirstDay = New DateTime(startDate.AddMonths(period * 3).Year, startDate.AddMonths(period * 3).Month, 1)
                                                                    Dim PeriodLastDay As DateTime
                                                                    PeriodLastDay = Data_GetMonth_Last_Day(startDate.AddMonths(period * 3))


                                                                    ' Each schedule line shows the payment date and
                                                                    ' three times the TextBox8 rent. Lines are appended
                                                                    ' with no separator between them.
                                                                    schedule = schedule & startDate.AddMonths(period * 3) & "需要付款：" & CSng(TextBox8.Text) * 3 & "元"

                                                                    ' One receivable per quarter, dated on that
                                                                    ' quarter's payment date and otherwise identical to
                                                                    ' the up-front row.
                                                                    YsTableAdapter1.InsertQuery(ysbh, BHTextBox.Text, TextBox1.Text, CSng(TextBox8.Text), CSng(TextBox8.Text) * 3, JBRComboBox.Text, startDate.AddMonths(period * 3), descri, 0, "", Today, "待付", "", 1, 1, 0)

                                                                    '计算场地租金
                                                                    JSDTableAdapter.InsertQuery(jsdbh, TextBox2.Text, BHTextBox.Text, Year(startDate.AddMonths(period * 3)), Month(startDate.AddMonths(period * 3)), PeriodFirstDay, PeriodLastDay, CSng(TextBox8.Text), 0, 0, 0, 0, 0, CKComboBox.Text, Today, "")

                                                                Next

                                                                ' The generated schedule replaces the description
                                                                ' box. The saved rows already hold the earlier text
                                                                ' kept in descri.
                                                                DescriTextBox.Text = schedule


                                                            End If

                                                            If ComboBox1.Text = "半年付" Then

                                                                ' As with quarterly, an up-front receivable dated
                                                                ' today comes first. This branch inserts receivables
                                                                ' only, with no settlement rows.
                                                                YsTableAdapter1.InsertQuery(ysbh, BHTextBox.Text, TextBox1.Text, CSng(TextBox8.Text), CSng(TextBox8.Text) * 6, JBRComboBox.Text, Today, descri, 0, "", Today, "待付", "", 1, 1, 0)


                                                                MonthFirstDay = New DateTime(DateOnDateTimePicker.Value.Year, DateOnDateTimePicker.Value.Month, 1)
                                                                MonthLastDay = Data_GetMonth_Last_Day(DateOnDateTimePicker.Value)

                                                                Dim schedule As String
                                                                schedule = ""

                                                                Dim periods, period As Integer
                                                                Dim jsdbh As String
                                                                Dim startDate As DateTime

                                                                ' Computed as months/6−1 and then rounded. 12 months
                                                                ' gives one extra payment at +6 months, and 15
                                                                ' months gives 1.5, which rounds to 2 payments at +6
                                                                ' and +12.
                                                                periods = TextBox11.Text / 6 - 1
                                                                startDate = DateOnDateTimePicker.Value
                                                                For period = 1 To periods
                                                                    jsdbh = ysbh & "-" & period
                                                                    Dim PeriodFirstDay As DateTime
                                                                    PeriodFirstDay = New DateTime(startDate.AddMonths(period * 6).Year, startDate.AddMonths(period * 6).Month, 1)
                                                                    Dim PeriodLastDay As DateTime
                                                                    PeriodLastDay = Data_GetMonth_Last_Day(startDate.AddMonths(period * 6))
                                                                    ' Each schedule line shows six times the TextBox8
                                                                    ' rent.
                                                                    schedule = schedule & startDate.AddMonths(period * 6) & "需要付款：" & CSng(TextBox8.Text) * 6 & "元"

                                                                    YsTableAdapter1.InsertQuery(ysbh, BHTextBox.Text, TextBox1.Text, CSng(TextBox8.Text), CSng(TextBox8.Text) * 6, JBRComboBox.Text, startDate.AddMonths(period * 6), descri, 0, "", Today, "待付", "", 1, 1, 0)
                                                                Next
                                                                DescriTextBox.Text = schedule
                                                            End If

                                                            If ComboBox1.Text = "年付" Then

                                                                ' The yearly branch also starts with a receivable
                                                                ' dated today, followed by a "-0" settlement row for
                                                                ' the start month.
                                                                YsTableAdapter1.InsertQuery(ysbh, BHTextBox.Text, TextBox1.Text, CSng(TextBox8.Text), CSng(TextBox8.Text) * 12, JBRComboBox.Text, Today, descri, 0, "", Today, "待付", "", 1, 1, 0)

                                                                MonthFirstDay = New DateTime(DateOnDateTimePicker.Value.Year, DateOnDateTimePicker.Value.Month, 1)
                                                                MonthLastDay = Data_GetMonth_Last_Day(DateOnDateTimePicker.Value)
                                                                ' Suffix "-0" keeps the start-month settlement row
                                                                ' apart from the loop rows, which are numbered from
                                                                ' 1.
                                                                JSDTableAdapter.InsertQuery(ysbh & "-0", TextBox2.Text, BHTextBox.Text, Year(DateOnDateTimePicker.Value), Month(DateOnDateTimePicker.Value), MonthFirstDay, MonthLastDay, CSng(TextBox8.Text), 0, 0, 0, 0, 0, CKComboBox.Text, Today, "")

                                                                Dim schedule As String
                                                                schedule = ""

                                                                Dim periods As Integer
                                                                ' Computed as months/12−1 and rounded. 24 months
                                                                ' gives 1 extra year, 36 gives 2, and 12 gives 0, so
                                                                ' the loop body never runs and only the up-front
                                                                ' rows exist.
                                                                periods = TextBox11.Text / 12 - 1

                                                                Dim period As Integer
                                                                Dim startDate As DateTime
                                                                startDate = DateOnDateTimePicker.Value
                                                                For period = 1 To periods
                                                                    Dim jsdbh As String
                                                                    jsdbh = ysbh & "-" & period

                                                                    ' Schedule lines step by whole years from the start
                                                                    ' date and show twelve times the TextBox8 rent.
                                                                    schedule = schedule & startDate.AddYears(period) & "需要付款：" & CSng(TextBox8.Text) * 12 & "元"


                                                                    ' Each later year's receivable is dated that many
                                                                    ' years after the start.
                                                                    YsTableAdapter1.InsertQuery(ysbh, BHTextBox.Text, TextBox1.Text, CSng(TextBox8.Text), CSng(TextBox8.Text) * 12, JBRComboBox.Text, startDate.AddYears(period), descri, 0, "", Today, "待付", "", 1, 1, 0)

                                                                    ' The settlement row's period is the month of the
                                                                    ' receivable's date.
                                                                    MonthFirstDay = New DateTime(startDate.AddYears(period).Year, startDate.AddYears(period).Month, 1)
                                                                    MonthLastDay = Data_GetMonth_Last_Day(startDate.AddYears(period))

                                                                    JSDTableAdapter.InsertQuery(jsdbh, TextBox2.Text, BHTextBox.Text, Year(startDate.AddYears(period)), Month(startDate.AddYears(period)), MonthFirstDay, MonthLastDay, CSng(TextBox8.Text), 0, 0, 0, 0, 0, CKComboBox.Text, Today, "")
                                                                Next
                                                                DescriTextBox.Text = schedule


                                                            End If

                                                        Catch ex As DBConcurrencyException
                                                            ' Any failure in the inserts or conversions above is
                                                            ' reported here and ends the save, with the submit
                                                            ' buttons still shown. Rows already inserted before
                                                            ' the failure stay in place.
                                                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                                                            Exit Sub
                                                        Catch ex As Exception
                                                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                                                            Exit Sub
                                                        End Try

                                                        MsgBox("信息添加成功！", MsgBoxStyle.Exclamation, "提示 ")

                                                        ' Refills the Hire table so the bound grid shows the
                                                        ' new contract, then closes the adapter's connection
                                                        ' explicitly.
                                                        HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
                                                        HireTableAdapter.Connection.Close()
                                                        ' Hiding the submit button prevents a second save of
                                                        ' the same contract from this form instance. Button2
                                                        ' is hidden along with it.
                                                        Button1.Visible = False
                                                        Button2.Visible = False



                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If

                    End If
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Previews the plan without touching the database. TextBox12 gets a day-based total, TextBox9
    ''' a first payment including the deposit, and DescriTextBox a schedule built from the same loop
    ''' counts as Button1_Click.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If Not IsNumeric(TextBox7.Text) Then
            MsgBox("押金应为数字！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(TextBox8.Text) Then
            MsgBox("租金应为数字！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' The month count follows the dates as the pickers' ValueChanged handlers set it.
        TextBox11.Text = DateDiff("m", DateOnDateTimePicker.Value, DateTimePicker1.Value)
        Dim days As Single
        ' Whole calendar days between start and return, which can be negative if the return date
        ' is earlier. The day total is rent×days, for example 10 days at 50 gives 500.
        days = DateDiff("d", DateOnDateTimePicker.Value, DateTimePicker1.Value)

        ' Set for every plan before any branch. The "短租" branch below recomputes the same value.
        TextBox12.Text = CSng(TextBox8.Text) * days

        If ComboBox1.Text = "短租" Then
            TextBox12.Text = CSng(TextBox8.Text) * days
            ' For "短租" the payment shown is the full day-based rent plus the deposit.
            TextBox9.Text = CSng(TextBox8.Text) * days + CSng(TextBox7.Text)
        End If

        If ComboBox1.Text = "月付" Then
            ' Here TextBox8 is taken as a daily rate times 30 days. A rent of 100 with a 500
            ' deposit shows 3500 as the first payment.
            TextBox9.Text = CSng(TextBox8.Text) * 30 + CSng(TextBox7.Text)
            Dim schedule As String
            schedule = ""

            Dim periods, period As Integer
            Dim startDate As DateTime

            ' Same count as the saving code: months−1 schedule lines from one month after the
            ' start.
            periods = TextBox11.Text - 1
            startDate = DateOnDateTimePicker.Value
            For period = 1 To periods
                schedule = schedule & startDate.AddMonths(period) & "需要付款：" & CSng(TextBox8.Text) * 30 & "元"
            Next
            DescriTextBox.Text = schedule
        End If

        If ComboBox1.Text = "季付" Then
            ' Three 30-day months of rent plus the deposit, for example 100×90+500=9500.
            TextBox9.Text = CSng(TextBox8.Text) * 30 * 3 + CSng(TextBox7.Text)
            Dim schedule As String
            schedule = ""

            Dim periods, period As Integer
            Dim startDate As DateTime

            ' months/3−1, rounded exactly as when saving, so the preview and the saved
            ' quarterly receivables list the same dates.
            periods = TextBox11.Text / 3 - 1
            startDate = DateOnDateTimePicker.Value
            For period = 1 To periods
                schedule = schedule & startDate.AddMonths(period * 3) & "需要付款：" & CSng(TextBox8.Text) * 30 * 3 & "元"
            Next
            DescriTextBox.Text = schedule
        End If


        If ComboBox1.Text = "半年付" Then
            TextBox9.Text = CSng(TextBox8.Text) * 30 * 6 + CSng(TextBox7.Text)

            Dim schedule As String
            schedule = ""

            Dim periods, period As Integer
            Dim startDate As DateTime

            ' months/6−1, rounded. 12 months previews one extra half-year at +6 months, each line
            ' showing 180 days of rent.
            periods = TextBox11.Text / 6 - 1
            startDate = DateOnDateTimePicker.Value
            For period = 1 To periods
                schedule = schedule & startDate.AddMonths(period * 6) & "需要付款：" & CSng(TextBox8.Text) * 30 * 6 & "元"
            Next
            DescriTextBox.Text = schedule
        End If

        If ComboBox1.Text = "年付" Then
            ' A year is counted as 360 days, 30×12, of rent plus the deposit.
            TextBox9.Text = CSng(TextBox8.Text) * 30 * 12 + CSng(TextBox7.Text)
            Dim schedule As String
            schedule = ""

            Dim periods As Integer
            ' months/12−1, rounded. A 12-month lease previews no further years, so the schedule
            ' text ends up empty.
            periods = TextBox11.Text / 12 - 1

            Dim period As Integer
            Dim startDate As DateTime
            startDate = DateOnDateTimePicker.Value
            For period = 1 To periods
                schedule = schedule & startDate.AddYears(period) & "需要付款：" & CSng(TextBox8.Text) * 30 * 12 & "元"
            Next
            DescriTextBox.Text = schedule
        End If

    End Sub

    Private Sub DateOnDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateOnDateTimePicker.ValueChanged

        ' DateDiff with "m" counts month boundaries crossed, not full months, so the last day of
        ' one month to the first of the next gives 1. The result drives every plan's loop count.
        TextBox11.Text = DateDiff("m", DateOnDateTimePicker.Value, DateTimePicker1.Value)

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

        ' The same recalculation runs when the return date changes, so TextBox11 follows whichever
        ' picker moved last.
        TextBox11.Text = DateDiff("m", DateOnDateTimePicker.Value, DateTimePicker1.Value)

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Opens frmHireNR modally through its default instance. This form waits until that dialog
        ' closes.
        frmHireNR.ShowDialog()

    End Sub
    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        ' The HireNR2 table is refilled for the typed contract number on every keystroke, so a
        ' partly typed number filters with that partial text.
        Me.HireNR2TableAdapter.Fill(Me.DrabeDexDataSet2.HireNR2, BHTextBox.Text)
        Me.HireNR2TableAdapter.Connection.Close()

    End Sub
    Private Sub HireDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HireDataGridView.CellContentClick

    End Sub

    Private Sub HireDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HireDataGridView.CellFormatting

        ' Rows are shaded by whether the row index is even or odd, giving alternating bands that
        ' follow row position rather than data.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite

        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub HireNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HireNRDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Prints the contract through Word: a new document gets the contract's header fields and then its
    ''' equipment lines (the columns of HireNRDataGridView from 编码 to 单价), and Word is made visible with it.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim WordApp As Object
        Dim WordDoc As Object
        WordApp = CreateObject("Word.Application")
        WordDoc = WordApp.Documents.Add()
        WordDoc.Content.InsertAfter("租赁合同" & vbCrLf)
        WordDoc.Content.InsertAfter("合同编号：" & BHTextBox.Text & vbCrLf)
        WordDoc.Content.InsertAfter("客户编号：" & TextBox1.Text & "    客户名称：" & TextBox2.Text & vbCrLf)
        WordDoc.Content.InsertAfter("联系人姓名：" & TextBox4.Text & "    联系人身份证：" & TextBox5.Text & "    联系人电话：" & TextBox6.Text & vbCrLf)
        WordDoc.Content.InsertAfter("使用地址：" & TextBox3.Text & vbCrLf)
        WordDoc.Content.InsertAfter("开始时间：" & DateOnDateTimePicker.Value.ToShortDateString & "    归还时间：" & DateTimePicker1.Value.ToShortDateString & vbCrLf)
        WordDoc.Content.InsertAfter("计费方式：" & CKComboBox.Text & "    付款方式：" & ComboBox1.Text & vbCrLf)
        WordDoc.Content.InsertAfter("押金：" & TextBox7.Text & "    日租金：" & TextBox8.Text & vbCrLf)
        WordDoc.Content.InsertAfter("备注：" & DescriTextBox.Text & vbCrLf)
        WordDoc.Content.InsertAfter(vbCrLf & "租赁明细" & vbCrLf)
        Dim line As String
        Dim i, j As Integer
        line = ""
        For j = 1 To 7
            line = line & HireNRDataGridView.Columns(j).HeaderText & vbTab
        Next
        WordDoc.Content.InsertAfter(line & vbCrLf)
        For i = 0 To HireNRDataGridView.RowCount - 1
            line = ""
            For j = 1 To 7
                line = line & HireNRDataGridView.Rows(i).Cells(j).Value & vbTab
            Next
            WordDoc.Content.InsertAfter(line & vbCrLf)
        Next
        WordApp.Visible = True
    End Sub
End Class
