Imports System.Data.SqlClient

Partial Public Class frmHire
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the warehouse drop-down from the collection that ShowCK returns. It clears the list
    ''' first, so calling it again does not add duplicates.
    ''' </summary>
    Public Sub CKShow()
        Me.ComboBox2.Items.Clear()
        Dim myCall As New eCommDBCall()
        Dim CKcollection As Collection
        CKcollection = myCall.ShowCK()
        ' Every item in the collection is cast to WarehouseRecord, so an item of another type
        ' raises InvalidCastException.
        For Each AItem As WarehouseRecord In CKcollection

            Me.ComboBox2.Items.Add(AItem.MC)

        Next
    End Sub
    ''' <summary>
    ''' Maps one permission code to the toolbar buttons it controls. Code 278 turns off two buttons.
    ''' Codes 224 and any code without a Case leave every button as it is.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 222
                Me.ToolStripButton1.Enabled = False
            Case 223
                Me.ToolStripButton2.Enabled = False
            Case 225
                Me.ToolStripButton3.Enabled = False
            Case 278
                Me.ToolStripButton6.Enabled = False
                Me.ToolStripButton7.Enabled = False
            Case 226
                Me.ToolStripButton8.Enabled = False
            Case 224

        End Select

    End Sub
    ''' <summary>
    ''' Fills DataTable1 and Hire, loads the lists, passes the text of frmMain's status label to
    ''' GetPo, and then applies permissions.
    ''' </summary>
    Private Sub frmHire_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono sizes a tool strip text box to its text, which leaves an empty one 0 wide; keep the
        ' designer's width so the search text can be typed.
        Me.ToolStripTextBox1.TextBox.MinimumSize = New Size(60, 0)
        Me.DataTable1TableAdapter.Fill(Me.DrabeDexDataSet11.DataTable1)
        Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
        Me.HireTableAdapter.Connection.Close()

        EMShow()
        CKShow()

        GetPo(frmMain.ToolStripStatusLabel5.Text)


        Dim i As Integer
        ' Every code from 222 to 278 is tested, which is 57 calls to TestPower. Only codes that
        ' DisableMenu handles change anything, and a result of False is what turns a button off.
        For i = 222 To 278
            If TestPower(i) = False Then
                DisableMenu(i)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Resets the contract fields for a new entry. Both date pickers go to today at midnight, and
    ''' the three amount boxes start at "0.00" rather than empty.
    ''' </summary>
    Private Sub QK()
        BHTextBox.Text = ""
        TextBox10.Text = ""
        DateOnDateTimePicker.Value = Today
        DateTimePicker1.Value = Today '合同时间
        TextBox1.Text = "" '客户编号
        TextBox2.Text = "" '客户名称
        TextBox3.Text = ""
        TextBox4.Text = "" '经办人
        TextBox5.Text = "" '联系电话
        TextBox6.Text = ""
        TextBox7.Text = "0.00"
        TextBox8.Text = "0.00"
        TextBox9.Text = "0.00"
        DescriTextBox.Text = "" '备注
    End Sub
    ''' <summary>
    ''' Shows Button1, Button2 and Button5, then clears the form through QK before writing the new
    ''' contract number. The order matters, because QK blanks BHTextBox and would erase a number
    ''' written first.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Button1.Visible = True
        Button2.Visible = True
        Button5.Visible = True
        Call QK()
        '加载合同编号
        BHTextBox.Text = "HT" & Format(Now, "yyyyMMddHHmmss")

    End Sub
    ''' <summary>
    ''' Runs the customer dialog and then looks up the name for whatever TextBox1 holds once that
    ''' modal dialog has closed.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' ShowDialog blocks here until frmCusCX is closed, so the query below runs only after the
        ' dialog is finished.
        frmCusCX.ShowDialog()

        Try

            ' Using closes the connection, and with it the reader, on success and on error.
            Using eCon As SqlConnection = New SqlConnection(myConnection)
                eCon.Open()
                ' The customer number is passed as the named parameter @CustomerNumber.
                Dim eCmd As SqlCommand = New SqlCommand("SELECT CustomerName From Cus where CustomerNumber=@CustomerNumber", eCon)
                eCmd.Parameters.AddWithValue("@CustomerNumber", TextBox1.Text)
                Dim eDr As SqlDataReader = _
                   eCmd.ExecuteReader()
                ' Each returned row overwrites TextBox2, so with several matches the last one wins.
                ' With no match, TextBox2 keeps its previous text.
                While eDr.Read()
                    TextBox2.Text = eDr.GetValue(0).ToString


                End While
            End Using

        Catch ex As DBConcurrencyException
            ' A concurrency error and any other error, such as a failed open, both end in the same
            ' message box, and TextBox2 is not changed.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")

        End Try
    End Sub
    ''' <summary>
    ''' Finds the last day of TmpD's month by building the first day of the following month and
    ''' stepping back one day.
    ''' </summary>
    Function Data_GetMonth_Last_Day(ByVal TmpD As Date) As Date
        ' If any statement raises an error, execution moves on to the next statement instead of
        ' stopping.
        On Error Resume Next
        Dim lngY As Integer, lngM As Integer, lngD As Integer
        lngY = DatePart("yyyy", TmpD)
        lngM = DatePart("m", TmpD)
        lngD = DatePart("d", TmpD)
        ' December rolls over to January of the next year, because month 13 could not be turned
        ' into a date.
        If lngM = 12 Then
            lngY = lngY + 1
            lngM = 1
        Else
            lngM = lngM + 1
        End If
        ' For example, February of a leap year becomes "Y-3-01", and minus one day gives
        ' "Y-02-29". The result is formatted as "yyyy-MM-dd" and converted back to a Date on
        ' return.
        Data_GetMonth_Last_Day = Format(DateAdd("D", -1, CDate(CStr(lngY) & "-" & CStr(lngM) & "-01")), "yyyy-MM-dd")
    End Function
End Class
