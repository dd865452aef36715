' Fills a data-entry form's tables and pick lists when it loads, switches off tool strip buttons
' through a numbered permission check, and resets the fields for a new entry with generated
' numbers. The load handler fills four table adapters, closing each connection right after its
' fill, and then runs the six combo box fillers. Each filler asks a new eCommDBCall for a
' Collection and copies one name field per record into its box. After GetPo, the numbers 25 to 30
' are tested through TestPower, and each one that fails goes to DisableMenu. ToolStripButton1
' clears the fields through QK and then writes the new numbers.
Imports VBprinter
Imports System.Data.SqlClient

Partial Public Class frmCGDD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps a permission number to the buttons it guards. 28 switches off two buttons, while 27 and
    ''' any number outside 25 to 30 switch off none, and nothing here switches a button back on.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 25
                ToolStripButton1.Enabled = False
            Case 26
                ToolStripButton2.Enabled = False
            Case 28
                ToolStripButton6.Enabled = False
                ToolStripButton7.Enabled = False
            Case 29
                ToolStripButton3.Enabled = False
            Case 30
                ToolStripButton8.Enabled = False
        End Select
    End Sub

    Private Sub frmCGDD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono sizes a tool strip text box to its text, which leaves an empty one 0 wide; keep the
        ' designer's width so the search text can be typed.
        Me.ToolStripTextBox1.TextBox.MinimumSize = New Size(79, 0)
        Me.YFDTableAdapter.Fill(Me.DrabeDexDataSet3.YFD)
        Me.YFDTableAdapter.Connection.Close()
        Me.GYSXZTableAdapter.Fill(Me.DrabeDexDataSet3.GYSXZ)
        Me.GYSXZTableAdapter.Connection.Close()
        Me.CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD)
        Me.CGDDTableAdapter.Connection.Close()
        ' The detail rows are filtered by whatever BHTextBox holds once the three earlier fills
        ' have run.
        Me.CGDDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.CGDDNR, Me.BHTextBox.Text)
        Me.CGDDNRTableAdapter.Connection.Close()

        CGLX()
        Em()
        GYS()
        BM()
        FKFS()
        CK()

        ' GetPo is given the text of frmMain's status label before any TestPower call in the loop
        ' below.
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        For i As Integer = 25 To 30
            If TestPower(i) = False Then
                DisableMenu(i)
            End If
        Next
    End Sub

    Private Sub JHFSLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Sub CK()
        ' Clearing first lets this filler run again without doubling entries. A record in the
        ' collection that is not a WarehouseRecord stops the loop with a cast error.
        CKComboBox.Items.Clear()
        Dim eCommdb As New eCommDBCall
        Dim CKcoll As Collection = eCommdb.ShowCK
        For Each CK1 As WarehouseRecord In CKcoll
            CKComboBox.Items.Add(CK1.MC)
        Next
    End Sub

    Sub CGLX()
        LXComboBox.Items.Clear()
        Dim eCommdb As New eCommDBCall
        Dim CGLXcoll As Collection = eCommdb.ShowCGLX
        For Each CGLX1 As CGLX In CGLXcoll
            LXComboBox.Items.Add(CGLX1.MC)
        Next
    End Sub

    Sub Em()
        EmployeeComboBox.Items.Clear()
        Dim eCommdb As New eCommDBCall
        Dim EmpColl As Collection = eCommdb.ShowEmployee
        ' Employees are listed by EmployeeName, while the other fillers use each record's MC
        ' field.
        For Each Emp As Employee In EmpColl
            EmployeeComboBox.Items.Add(Emp.EmployeeName)
        Next
    End Sub

    Sub GYS()
        GYSComboBox.Items.Clear()
        Dim eCommdb As New eCommDBCall
        Dim GYScoll As Collection = eCommdb.ShowGYS
        For Each GYS1 As SupplierRecord In GYScoll
            GYSComboBox.Items.Add(GYS1.MC)
        Next
    End Sub

    Sub BM()
        BMComboBox.Items.Clear()
        Dim eCommdb As New eCommDBCall
        Dim BMcoll As Collection = eCommdb.ShowBM
        For Each BM1 As DepartmentRecord In BMcoll
            BMComboBox.Items.Add(BM1.MC)
        Next
    End Sub

    Sub FKFS()
        ZFFSComboBox.Items.Clear()
        Dim eCommdb As New eCommDBCall
        Dim ZFFSColl As Collection = eCommdb.ShowZFFS
        For Each ZFFS1 As ZFFS In ZFFSColl
            ZFFSComboBox.Items.Add(ZFFS1.MC)
        Next
    End Sub

    ''' <summary>
    ''' QK leaves YFDHTextBox and the date picker alone, and the new-entry handler sets those right
    ''' after calling it.
    ''' </summary>
    Private Sub QK()
        HTBHTextBox.Text = ""
        BHTextBox.Text = ""
        CKComboBox.Text = ""
        GYSComboBox.Text = ""
        AddressTextBox.Text = ""
        PhoneTextBox.Text = ""
        JHFSComboBox.Text = ""
        JHAddressTextBox.Text = ""
        FKYDTextBox.Text = ""
        ZFFSComboBox.Text = ""
        JSFSComboBox.Text = ""
        SFKPComboBox.Text = ""
        FPLXComboBox.Text = ""
        ' The price resets to the number zero rather than an empty string, so the Double 0.0 is
        ' converted and the box shows "0".
        PriceTextBox.Text = 0.0
        EmployeeComboBox.Text = ""
        BMComboBox.Text = ""
        LXComboBox.Text = ""
        DescriTextBox.Text = ""
        DYSQDBHTextBox.Text = ""
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        QK()
        ' A new entry shows Button1, Button2 and Button5 and hides Button3 and Button4.
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = True

        ' The clock is read once and written with fixed widths (yyyyMMddHHmmss), so both numbers
        ' carry the same time and no two times give the same digits. The CGDD prefix marks order
        ' numbers and the YFD prefix marks freight numbers.
        Dim sj As String = Format(Date.Now, "yyyyMMddHHmmss")
        BHTextBox.Text = "CGDD" & sj
        YFDHTextBox.Text = "YFD" & sj
        ' Today carries a midnight time, so the picker is set to the current date with no time of
        ' day.
        DateOnDateTimePicker.Value = Today

    End Sub

End Class
