' Lets the user pick an item from a filtered list and record a new stock entry for it in a chosen
' warehouse. On load it fills the type combo, the warehouse combo and the item list from
' collections returned by eCommDBCall. Changing Combo1, ComboBox1 or BHTextBox builds a SELECT on
' hwxx and reloads the list through HPSearchWN. Choosing a type also stores its ID in Label3, so
' leaving Combo1 loads that type's names into ComboBox1. Clicking a row copies its BH into
' TextBox1, which fills TextBox2 and TextBox3 and enables Button2; Button2 validates the fields,
' inserts the record and then disables itself.
Imports System.Data
Imports System.Data.OleDb
Imports System.Convert

Public Class EquipmentAddForm
    ''' <summary>
    ''' Builds the ListView item key from an ID by prefixing "e", so ID 42 becomes "e42"; the fill
    ''' methods use the same key afterwards to find each row they just added.
    ''' </summary>
    Public Function toKey(ByVal ID) As String
        Return "e" & ID
    End Function

    Private Sub EquipmentAddForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CPLXShow()
        HPSearch()
        CKShow()
    End Sub
    Sub CPLXShow()
        Dim cplx As CPLX
        Dim sCplx As New eCommDBCall
        Dim colSCPLX As Collection
        Combo1.Items.Clear()
        colSCPLX = sCplx.ShowCPLX()
        For Each cplx In colSCPLX
            Combo1.Items.Add(cplx.MC)
        Next
    End Sub
    Sub CKShow()
        Dim ck As WarehouseRecord
        Dim sCk As New eCommDBCall
        Dim colSCK As Collection
        ComboBox2.Items.Clear()
        colSCK = sCk.ShowCK()
        For Each ck In colSCK
            ComboBox2.Items.Add(ck.MC)
        Next
    End Sub
    ''' <summary>
    ''' Leaves Label3 holding the ID of the type whose MC matches sMC. Label3 is cleared first, so
    ''' it stays empty when nothing matches and an old ID cannot carry over; when several rows
    ''' match, the last one wins.
    ''' </summary>
    Sub CPLXShowByMC(ByVal sMC As String)
        Dim cplx As CPLX
        Dim sCplx As New eCommDBCall
        Dim colSCPLX As Collection
        Label3.Text = ""
        colSCPLX = sCplx.ShowCPLXByMC(sMC)
        For Each cplx In colSCPLX
            Label3.Text = cplx.ID
        Next
    End Sub
    ''' <summary>
    ''' Replaces ComboBox1's entries with the names for the given type ID. Label4 ends up holding
    ''' the ID of the last name added.
    ''' </summary>
    Sub CPMCShowByLX(ByVal sCPLXID As Integer)
        Dim cpmc As CPMC
        Dim sCPMC As New eCommDBCall
        Dim colSCPMC As Collection
        ComboBox1.Items.Clear()
        colSCPMC = sCPMC.ShowCPMCByLX(sCPLXID)
        For Each cpmc In colSCPMC
            ComboBox1.Items.Add(cpmc.MC)
            Label4.Text = cpmc.ID
        Next
    End Sub

    Private Sub Combo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo1.SelectedIndexChanged
        CPLXShowByMC(Combo1.Text)
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.TextChanged

    End Sub

    ''' <summary>
    ''' Loads names only after a type has been chosen and its ID resolved into Label3; Label3's text
    ''' is passed as the Integer type ID.
    ''' </summary>
    Private Sub Combo1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo1.LostFocus
        If Combo1.Text <> "" AndAlso Label3.Text <> "" Then
            CPMCShowByLX(Label3.Text)
        End If

    End Sub
    ''' <summary>
    ''' Fills the list with every row from ShowHWXX, showing BH as the item text and the other
    ''' fields as columns 1 to 11.
    ''' </summary>
    Sub HPSearch()
        Dim iCount As Integer
        Dim Hp As HWXX
        Dim sHp As New eCommDBCall
        Dim colSHP As Collection
        iCount = 0
        ItemListView.Items.Clear()
        colSHP = sHp.ShowHWXX()
        For Each Hp In colSHP
            ItemListView.Items.Add(toKey(Hp.ID), Hp.BH, "")
            ' Items.Add already placed BH at subitem 0, so inserting at 1 through 11 in order lays
            ' out the remaining columns left to right.
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, Hp.CPLX))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Hp.CPMC))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(3, New ListViewItem.ListViewSubItem(Nothing, Hp.GuiG))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(4, New ListViewItem.ListViewSubItem(Nothing, Hp.TXM))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(5, New ListViewItem.ListViewSubItem(Nothing, Hp.PP))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(6, New ListViewItem.ListViewSubItem(Nothing, Hp.JLDW))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(7, New ListViewItem.ListViewSubItem(Nothing, Hp.JHJ))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(8, New ListViewItem.ListViewSubItem(Nothing, Hp.Price))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(9, New ListViewItem.ListViewSubItem(Nothing, Hp.DKC))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(10, New ListViewItem.ListViewSubItem(Nothing, Hp.GKC))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(11, New ListViewItem.ListViewSubItem(Nothing, Hp.Descri))
            ' Alternates row colours: the first row (iCount 0) is PowderBlue, the second
            ' AntiqueWhite, and so on.
            If iCount Mod 2 = 1 Then
                ItemListView.Items(toKey(Hp.ID)).BackColor = Color.AntiqueWhite   '设定背景色
            Else
                ItemListView.Items(toKey(Hp.ID)).BackColor = Color.PowderBlue             '设定背景色
            End If
            iCount = iCount + 1
        Next
    End Sub
    ''' <summary>
    ''' Same layout and striping as HPSearch, but the rows come from the SQL text in sStr.
    ''' </summary>
    Sub HPSearchWN(ByVal sStr As String)
        Dim iCount As Integer
        Dim Hp As HWXX
        Dim sHp As New eCommDBCall
        Dim colSHP As Collection
        iCount = 0
        ItemListView.Items.Clear()
        colSHP = sHp.ShowHWXXByWN(sStr)
        For Each Hp In colSHP
            ItemListView.Items.Add(toKey(Hp.ID), Hp.BH, "")
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, Hp.CPLX))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, Hp.CPMC))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(3, New ListViewItem.ListViewSubItem(Nothing, Hp.GuiG))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(4, New ListViewItem.ListViewSubItem(Nothing, Hp.TXM))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(5, New ListViewItem.ListViewSubItem(Nothing, Hp.PP))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(6, New ListViewItem.ListViewSubItem(Nothing, Hp.JLDW))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(7, New ListViewItem.ListViewSubItem(Nothing, Hp.JHJ))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(8, New ListViewItem.ListViewSubItem(Nothing, Hp.Price))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(9, New ListViewItem.ListViewSubItem(Nothing, Hp.DKC))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(10, New ListViewItem.ListViewSubItem(Nothing, Hp.GKC))
            ItemListView.Items(toKey(Hp.ID)).SubItems.Insert(11, New ListViewItem.ListViewSubItem(Nothing, Hp.Descri))

            If iCount Mod 2 = 1 Then
                ItemListView.Items(toKey(Hp.ID)).BackColor = Color.AntiqueWhite   '设定背景色
            Else
                ItemListView.Items(toKey(Hp.ID)).BackColor = Color.PowderBlue             '设定背景色
            End If


            iCount = iCount + 1
        Next
    End Sub
    ''' <summary>
    ''' Runs the query and copies CPLX and CPMC into TextBox2 and TextBox3; the last returned row
    ''' wins, and with no rows both boxes keep their old text.
    ''' </summary>
    Sub HPSearchBH(ByVal sStr As String)
        Dim Hp As HWXX
        Dim sHp As New eCommDBCall
        Dim colSHP As Collection
        colSHP = sHp.ShowHWXXByWN(sStr)
        For Each Hp In colSHP
            TextBox2.Text = Hp.CPLX
            TextBox3.Text = Hp.CPMC
        Next

    End Sub

    ''' <summary>
    ''' Selecting an entry in Combo1 also changes its text, so this handler and
    ''' Combo1_SelectedIndexChanged both run.
    ''' </summary>
    Private Sub Combo1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo1.TextChanged
        ' The always-true hwxxID>=1 condition lets an optional filter be appended with " and ...";
        ' when the text is empty the query lists every row.
        Dim sStr As String = "select * from hwxx where hwxxID>=1"
        If Combo1.Text <> "" Then
            sStr = sStr & " and cplx="
            ' Doubling single quotes keeps the typed value inside the SQL string literal, so
            ' O'Neil is sent as 'O''Neil'.
            sStr = sStr + "'" & Replace(Combo1.Text, "'", "''") & "'"
        End If
        HPSearchWN(sStr)
    End Sub

    ''' <summary>
    ''' Clearing each non-empty box fires its TextChanged handler, which runs an unfiltered search;
    ''' HPSearch then reloads the full list.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ComboBox1.Text = ""
        Combo1.Text = ""
        BHTextBox.Text = ""
        HPSearch()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        Dim sStr As String = "select * from hwxx where hwxxID>=1"
        If ComboBox1.Text <> "" Then
            sStr = sStr & " and cpmc="
            sStr = sStr + "'" & Replace(ComboBox1.Text, "'", "''") & "'"
        End If
        HPSearchWN(sStr)
    End Sub

    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        Dim sStr As String = "select * from hwxx where hwxxID>=1"
        If BHTextBox.Text <> "" Then
            sStr = sStr & " and bh="
            sStr = sStr + "'" & Replace(BHTextBox.Text, "'", "''") & "'"
        End If
        HPSearchWN(sStr)
    End Sub

    Private Sub ItemListView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemListView.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Setting TextBox1 triggers TextBox1_TextChanged, which fills TextBox2 and TextBox3 for the
    ''' chosen BH. The serial number, warehouse and TextBox6 are cleared so each new entry starts
    ''' blank.
    ''' </summary>
    Private Sub ItemListView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemListView.Click
        TextBox1.Text = ItemListView.SelectedItems(0).Text
        TextBox4.Text = ""
        ComboBox2.Text = ""
        TextBox6.Text = ""
        Button2.Enabled = True
    End Sub

    ''' <summary>
    ''' When TextBox1 is emptied the query is unfiltered, so HPSearchBH leaves the last row's CPLX
    ''' and CPMC in the boxes.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim sStr As String = "select * from hwxx where hwxxID>=1"
        If TextBox1.Text <> "" Then
            sStr = sStr & " and bh="
            sStr = sStr + "'" & Replace(TextBox1.Text, "'", "''") & "'"
        End If

        HPSearchBH(sStr)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks the item code, serial number and warehouse in that order, in turn. Focus moves to the
    ''' first empty one and nothing is inserted; ComboBox3 and TextBox6 may be empty.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox1.Text = "" Then
            MsgBox("物品编码不能为空", MsgBoxStyle.Exclamation, "提示 ")
            TextBox1.Focus()
        Else
            If TextBox4.Text = "" Then
                MsgBox("序列号不能为空", MsgBoxStyle.Exclamation, "提示 ")
                TextBox4.Focus()
            Else
                If ComboBox2.Text = "" Then
                    MsgBox("仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
                    ComboBox2.Focus()
                Else

                    Try
                        ' Arguments go in the adapter's order: serial number, item code,
                        ' ComboBox3, warehouse name, then TextBox6.
                        DataTable1TableAdapter.InsertQuery(TextBox4.Text, TextBox1.Text, ComboBox3.Text, ComboBox2.Text, TextBox6.Text)
                        ' Reloads the stock list on the inventory form. Reading My.Forms.StockDetailForm
                        ' creates that form's default instance if none exists.
                        My.Forms.StockDetailForm.DataTable1TableAdapter.Fill(My.Forms.StockDetailForm.DrabeDexDataSet11.DataTable1)

                        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
                        ' Disabling the button blocks a second insert of the same entry until
                        ' another list row is clicked.
                        Button2.Enabled = False
                    Catch ex As DBConcurrencyException
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                    End Try
                End If
            End If
        End If

    End Sub
End Class
