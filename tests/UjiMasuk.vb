''' <summary>
''' Checks login: a right ID and password hide the login form and show the main menu. The menu's
''' CheckBox1 and status label follow the save flag in the third tbluser field, while a wrong
''' password or an empty box is refused with one message.
''' </summary>
Public Class UjiMasuk
    Inherits Uji

    <Fact>
    Public Sub Pasangan_benar_membuka_menu_dengan_hak_menyimpan()
        exedb("INSERT INTO tbluser VALUES ('kasir', 'rahasia', 0)")
        masuk("admin", "admin")
        Assert.True(F.FrmMenuUtama.Visible)
        Assert.False(F.FrmMasuk.Visible)
        Assert.True(F.FrmMenuUtama.CheckBox1.Checked)
        ' DoEvents runs queued messages so the status label is updated before it is read.
        Application.DoEvents()
        Assert.Equal("Dapat Menyimpan", F.FrmMenuUtama.ToolStripStatusLabel5.Text)

        ' Keluar brings the login back, and a second login works.
        F.FrmMenuUtama.KeluarToolStripMenuItem.PerformClick()
        Assert.True(F.FrmMasuk.Visible)
        masuk("kasir", "rahasia")
        Assert.False(F.FrmMenuUtama.CheckBox1.Checked)
        Application.DoEvents()
        Assert.Equal("Tidak dapat menyimpan", F.FrmMenuUtama.ToolStripStatusLabel5.Text)
        ' The login box keeps the last user ID.
        Assert.Equal("kasir", F.FrmMasuk.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub Pasangan_salah_atau_kotak_kosong_ditolak()
        Assert.Equal({"User ID atau password salah!"}, jawab(Sub() masuk("admin", "salah")))
        Assert.Equal({"User ID dan password harus diisi!"}, jawab(Sub() masuk("", "admin")))
        Assert.Equal({"User ID dan password harus diisi!"}, jawab(Sub() masuk("admin", "")))
        Assert.True(F.FrmMasuk.Visible)
        Assert.False(F.FrmMenuUtama.Visible)
    End Sub
End Class
