''' <summary>
''' Drives one master-data grid form through the Data Barang, Data Supplier and Data Pegawai menu
''' items and checks the rows written to the database. Tests seed reference rows with isiPendukung,
''' log in, pick a table by menu click, then use Button5 before working on stored rows, Button2 for
''' a new numbered row, Button6 to delete and Button7 to save. Confirmations are answered through
''' jawab, and results are read back with ambilnilai.
''' </summary>
Public Class UjiMasterData
    Inherits Uji

    ''' <summary>
    ''' Seeds the codes that the new goods rows point at; supplier SPL0000001 also makes supplier
    ''' numbering start at SPL0000002.
    ''' </summary>
    Private Sub isiPendukung()
        exedb("INSERT INTO tblbarangsatuan VALUES ('PCS', 'Pieces')")
        exedb("INSERT INTO tblbarangmerek VALUES ('M01', 'Merek')")
        exedb("INSERT INTO tblbarangjenis VALUES ('J01', 'Jenis')")
        exedb("INSERT INTO tblsupplier VALUES ('SPL0000001', 'Sumber', 'Jl. Raya', 'Solo', '0271', '12')")
    End Sub

    <Fact>
    Public Sub Baru_dan_Simpan_menyisipkan_baris_bernomor()
        isiPendukung()
        masuk("admin", "admin")
        Dim m = F.FrmMasterData
        F.FrmMenuUtama.DataBarangToolStripMenuItem.PerformClick()
        m.Button5.PerformClick()
        m.Button2.PerformClick()
        m.Button2.PerformClick()
        ' Two clicks on the empty goods table number rows 0 and 1 consecutively before anything is
        ' saved.
        Assert.Equal({"BRG0000001", "BRG0000002"}, {m.dg(0, 0).Value, m.dg(0, 1).Value})
        For r = 0 To 1
            m.dg(1, r).Value = "89912" & r : m.dg(2, r).Value = "Barang " & r : m.dg(6, r).Value = "5" : m.dg(7, r).Value = "1000"
            m.dg(9, r).Value = "PCS" : m.dg(10, r).Value = "M01" : m.dg(11, r).Value = "J01" : m.dg(12, r).Value = "SPL0000001"
        Next
        Assert.Equal({"Apakah anda yakin ingin menyimpan ini?"}, jawab(Sub() m.Button7.PerformClick()))
        Assert.Equal("PCS M01 J01 SPL0000001", ambilnilai("SELECT CONCAT_WS(' ', kode_satuan, kode_merek, kode_jenis, kode_supplier) FROM tblbarang WHERE kode_barang = 'BRG0000002'"))

        ' The next table numbers its own rows and takes no values left from the goods.
        F.FrmMenuUtama.DataSupplierToolStripMenuItem.PerformClick()
        m.Button2.PerformClick()
        Assert.Equal("SPL0000002", m.dg(0, 0).Value)
        For c = 1 To 5
            ' Column c gets "S" & c, so kota, column 3, holds S3.
            m.dg(c, 0).Value = "S" & c
        Next
        Assert.Equal({"Apakah anda yakin ingin menyimpan ini?"}, jawab(Sub() m.Button7.PerformClick()))
        Assert.Equal("S3", ambilnilai("SELECT kota FROM tblsupplier WHERE kode_supplier = 'SPL0000002'"))

        ' Pegawai: No KTP typed, a date and the three combo columns.
        F.FrmMenuUtama.DataPegawaiToolStripMenuItem.PerformClick()
        m.Button2.PerformClick()
        ' Columns 0 to 7 get "30" to "37"; column 0 is the No KTP, so the row is found by no_ktp =
        ' '30'.
        For c = 0 To 7
            m.dg(c, 0).Value = "3" & c
        Next
        ' The date is typed in the current culture's short date format and must be stored as the
        ' same day.
        m.dg(8, 0).Value = New Date(1990, 5, 17).ToShortDateString
        m.dg(12, 0).Value = "Perempuan" : m.dg(13, 0).Value = "Islam" : m.dg(14, 0).Value = "Menikah"
        Assert.Equal({"Apakah anda yakin ingin menyimpan ini?"}, jawab(Sub() m.Button7.PerformClick()))
        Assert.Equal("1990-05-17 Perempuan Islam Menikah", ambilnilai("SELECT CONCAT_WS(' ', tanggal_lahir, jenis_kelamin, agama, status) FROM tblpegawai WHERE no_ktp = '30'"))
    End Sub

    <Fact>
    Public Sub Perubahan_ditolak_tanpa_hak_menyimpan_dan_ditulis_dengan_hak()
        isiPendukung()
        exedb("INSERT INTO tbluser VALUES ('tamu', 'tamu', 0)")
        ' tamu, stored with 0 in its third field, tries first; admin then edits the same supplier
        ' row.
        For Each pengguna In {"tamu", "admin"}
            masuk(pengguna, pengguna)
            F.FrmMenuUtama.DataSupplierToolStripMenuItem.PerformClick()
            Dim m = F.FrmMasterData
            m.Button5.PerformClick()
            m.dg(3, 0).Value = "Klaten " & pengguna
            Dim pesan = jawab(Sub() m.Button7.PerformClick())
            ' Only whether the access-denied text appears is checked, so other messages do not
            ' matter.
            Assert.Equal(pengguna = "tamu", pesan.Contains("Tidak mendapatkan akses!"))
            F.FrmMenuUtama.KeluarToolStripMenuItem.PerformClick()
        Next
        ' tamu's edit never reached the single supplier row.
        Assert.Equal("Klaten admin", ambilnilai("SELECT kota FROM tblsupplier"))
    End Sub

    <Fact>
    Public Sub Hapus_lalu_Simpan_menghapus_baris()
        isiPendukung()
        exedb("INSERT INTO tblsupplier VALUES ('SPL0000002', 'Kedua', 'Jl', 'Solo', '1', '2')")
        masuk("admin", "admin")
        Dim m = F.FrmMasterData
        F.FrmMenuUtama.DataSupplierToolStripMenuItem.PerformClick()
        m.Button5.PerformClick()
        ' klik on row 0 picks SPL0000001 for Hapus.
        m.dg.klik(1, 0)
        Assert.Equal({"Apakah anda yakin ingin menghapus ini?"}, jawab(Sub() m.Button6.PerformClick()))
        Assert.Equal({"Apakah anda yakin ingin menyimpan ini?"}, jawab(Sub() m.Button7.PerformClick()))
        ' The table is checked only after Simpan, and just SPL0000002 is left.
        Assert.Equal("SPL0000002", ambilnilai("SELECT GROUP_CONCAT(kode_supplier) FROM tblsupplier"))
        ' Baru after a deletion numbers past the highest code left, and after a save it offers only a new row.
        m.Button2.PerformClick()
        Assert.Equal("SPL0000003", m.dg(0, 0).Value)
        m.dg(1, 0).Value = "Ketiga"
        Assert.Equal({"Apakah anda yakin ingin menyimpan ini?"}, jawab(Sub() m.Button7.PerformClick()))
        m.Button2.PerformClick()
        Assert.Equal({"SPL0000004"}, m.dg.Rows.Cast(Of DataGridViewRow).Select(Function(b) b.Cells(0).Value))
    End Sub
End Class
