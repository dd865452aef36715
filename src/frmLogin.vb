' Counts the Users rows matching the typed name and password. When at least one matches, it sets
' DialogResult to OK, which closes the modal dialog frmMain shows at start-up.
Imports System.Data.SqlClient

Public Class frmLogin

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("请输入用户名和密码！", MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End If
        Using con As New SqlConnection(myConnection)
            Dim cmd As New SqlCommand("SELECT COUNT(*) FROM Users WHERE UserName = @UserName AND Password = @Password", con)
            cmd.Parameters.AddWithValue("@UserName", TextBox1.Text)
            cmd.Parameters.AddWithValue("@Password", TextBox2.Text)
            con.Open()
            ' With no match the password box is cleared and the dialog stays open for another try.
            If CInt(cmd.ExecuteScalar()) = 0 Then
                MsgBox("用户名或密码错误！", MsgBoxStyle.OkOnly, "提示")
                TextBox2.Text = ""
                Exit Sub
            End If
        End Using
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
