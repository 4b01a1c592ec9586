''' <summary>
''' The login. TextBox1 keeps the user id after a login, and FrmKasir writes it as id_user.
''' </summary>
Public Class FrmMasuk
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("User ID dan password harus diisi!", MsgBoxStyle.Exclamation, "Notification")
            Exit Sub
        End If
        cari("SELECT IFNULL(menyimpan, 0) AS menyimpan FROM " & tbluser & " WHERE id_user = @p0 AND password = @p1", TextBox1.Text, TextBox2.Text)
        If dr.Read Then
            FrmMenuUtama.CheckBox1.Checked = dr("menyimpan")
            dr.Close()
            FrmMenuUtama.Show()
            Me.Hide()
        Else
            dr.Close()
            MsgBox("User ID atau password salah!", MsgBoxStyle.Critical, "Notification")
        End If
    End Sub
End Class
