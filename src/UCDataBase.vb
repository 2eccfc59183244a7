' Builds a connection string from the server, database and optional credential boxes, shows it,
' and tests it by opening and closing a MySQL connection. ButtonX2 must run first, since Conn is
' unset until then, and a successful test enables ButtonX1.
Imports System.Data.SqlClient

Public Class UCDataBase
    Dim Conn As String
    Dim connEF As String
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click

    End Sub
    Private Sub BTXSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSave.Click
        Dim real = New MySql.Data.MySqlClient.MySqlConnection(Conn)
        Try
            real.Open()
            real.Close()
            ButtonX1.Enabled = True
            MessageBox.Show("ارتباط با بانک برقرار شد")
        Catch ex As Exception
            MessageBox.Show("ارتباط با بانک برقرار نشد" & Environment.NewLine & ex.ToString)
        End Try

    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        ' User ID and Password are added below only when they are entered.
        Conn = "Data Source=" & TXBServerName.Text & ";Initial Catalog=" & TXBDatabaseName.Text & ";Persist Security Info=True ;Check Parameters=false"
        ' A blank box adds no key, so a user "u" with no password gives a string ending in ";User
        ' ID=u".
        If TextBox2.Text <> "" Then
            Conn = Conn & ";User ID=" & TextBox2.Text
        End If
        If TXB_Pass.Text <> "" Then
            Conn = Conn & ";Password=" & TXB_Pass.Text
        End If
        TextBox1.Text = Conn
    End Sub
End Class
