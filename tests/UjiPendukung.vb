''' <summary>
''' Checks FrmTabel dialogs reached from the main menu, and the user manager, asserting both what
''' Simpan reports and what reaches the database. buka works a dialog from a timer so that its menu
''' click can run inside jawab, while tambah clicks Tambah and types a row. The tests hand tambah to
''' buka as the isi callback.
''' </summary>
Public Class UjiPendukung
    Inherits Uji

    ''' <summary>
    ''' Opens a dialog as FrmMenuUtama does, lets isi change its grid, clicks Simpan and answers its messages.
    ''' </summary>
    Private Function buka(ByVal menu As ToolStripMenuItem, ByVal dialog As DRANOVAN.FrmTabel, ByVal isi As Action(Of DataGridView)) As List(Of String)
        ' A Windows Forms timer ticks on the UI thread, checking every 100 ms until the dialog is
        ' visible.
        Dim pewaktu As New Timer With {.Interval = 100}
        AddHandler pewaktu.Tick, Sub()
                                     If Not dialog.Visible Then Exit Sub
                                     ' Stopping first keeps later ticks, which a shown message box
                                     ' still delivers, from filling and saving the dialog a second
                                     ' time.
                                     pewaktu.Stop()
                                     isi(dialog.dg)
                                     dialog.Button1.PerformClick()
                                     dialog.Close()
                                 End Sub
        pewaktu.Start()
        ' The messages returned cover the whole menu click, Simpan's included.
        Return jawab(Sub() menu.PerformClick())
    End Function

    ''' <summary>
    ''' Tambah, then the new row's cells typed in.
    ''' </summary>
    Private Sub tambah(ByVal g As DataGridView, ByVal ParamArray isi() As Object)
        ' The grid must sit on a FrmTabel, and the row Tambah adds is taken to be the last one.
        CType(g.FindForm, DRANOVAN.FrmTabel).Button2.PerformClick()
        For c = 0 To isi.Length - 1
            ' Values go into columns from 0 in order; later cells keep what Tambah gave them.
            g(c, g.RowCount - 1).Value = isi(c)
        Next
    End Sub

    <Fact>
    Public Sub Teks_memilih_tabel_dan_baris_baru_tersimpan()
        exedb("INSERT INTO tblbarangsatuan VALUES ('PCS', 'Pieces')")
        masuk("admin", "admin")
        Dim kolom As String = ""
        ' One FrmDataPendukung serves both menus; column 0 bound to kode_satuan shows that the
        ' menu chose the table.
        buka(F.FrmMenuUtama.SatuanBarangToolStripMenuItem, F.FrmDataPendukung, Sub(g) kolom = g.Columns(0).DataPropertyName)
        Assert.Equal("kode_satuan", kolom)
        Dim pesan = buka(F.FrmMenuUtama.JenisBarangToolStripMenuItem, F.FrmDataPendukung, Sub(g)
                                                                                               ' The empty jenis table gives a grid with no rows
                                                                                               ' before Tambah.
                                                                                               Assert.Equal(0, g.RowCount)
                                                                                               tambah(g, "J01", "Makanan")
                                                                                           End Sub)
        Assert.Equal({"Sukses disimpan!"}, pesan)
        Assert.Equal("Makanan", ambilnilai("SELECT keterangan FROM tblbarangjenis WHERE kode_jenis = 'J01'"))
    End Sub

    <Fact>
    Public Sub Masa_berlaku_menolak_kode_yang_tidak_ada()
        exedb("INSERT INTO tblbarang (kode_barang, nama_barang) VALUES ('BRG0000001', 'Sabun')")
        masuk("admin", "admin")
        Dim pesan = buka(F.FrmMenuUtama.MasaBerlakuBarangToolStripMenuItem, F.FrmMasaBarang, Sub(g) tambah(g, "BRG0000009", New Date(2027, 1, 31)))
        Assert.Equal({"Kode barang BRG0000009 tidak ditemukan!"}, pesan)
        ' The refused code wrote nothing; COUNT comes back as a Long.
        Assert.Equal(0L, ambilnilai("SELECT COUNT(*) FROM tblmasabarang"))
        buka(F.FrmMenuUtama.MasaBerlakuBarangToolStripMenuItem, F.FrmMasaBarang, Sub(g) tambah(g, "BRG0000001", New Date(2027, 1, 31)))
        Assert.Equal(New Date(2027, 1, 31), ambilnilai("SELECT masa_berlaku FROM tblmasabarang WHERE kode_barang = 'BRG0000001'"))
    End Sub

    <Fact>
    Public Sub Pengguna_baru_langsung_dapat_masuk()
        masuk("admin", "admin")
        F.FrmMenuUtama.TambahPenggunaToolStripMenuItem.PerformClick()
        Dim u = F.FrmManagemenUser
        ' gudang's menyimpan box is left unticked, kepala's is ticked.
        tambah(u.dg, "gudang", "g123")
        tambah(u.dg, "kepala", "k123", True)
        Assert.Equal({"Sukses disimpan!"}, jawab(Sub() u.Button1.PerformClick()))
        F.FrmMenuUtama.KeluarToolStripMenuItem.PerformClick()
        masuk("gudang", "g123")
        Assert.True(F.FrmMenuUtama.Visible)
        ' Left unticked at creation, gudang logs in without the save right; kepala's tick gives
        ' it.
        Assert.False(F.FrmMenuUtama.CheckBox1.Checked)
        F.FrmMenuUtama.KeluarToolStripMenuItem.PerformClick()
        masuk("kepala", "k123")
        Assert.True(F.FrmMenuUtama.CheckBox1.Checked)
    End Sub
End Class
