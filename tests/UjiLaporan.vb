''' <summary>
''' Seeds two days a month apart with a supplier, customers, goods, and purchase, return, sale, cash
''' and stock rows, then logs in as admin. Each test opens a history list from the main menu and
''' clicks a row, which fills the detail grids. It then presses Cetak and compares the report title
''' and first row. That row text is the DataTable's ItemArray joined by spaces, so the expected
''' strings hold Date.ToString values, two-place decimals and hh:mm:ss times.
''' </summary>
Public Class UjiLaporan
    Inherits Uji

    ''' <summary>
    ''' All first-month rows use hari. hari2 holds only the later month's rows.
    ''' </summary>
    Private ReadOnly hari As New Date(2026, 11, 20)
    Private ReadOnly hari2 As New Date(2026, 12, 20)

    Public Sub New()
        exedb("INSERT INTO tblsupplier (kode_supplier, nama_supplier) VALUES ('SPL0000001', 'Sumber')")
        exedb("INSERT INTO tblpelanggan (kode_pelanggan, nama) VALUES ('PLG0000001', 'Budi')")
        exedb("INSERT INTO tblbarang (kode_barang, nama_barang, kode_satuan) VALUES ('BRG0000001', 'Sabun', 'PCS')")
        ' Ten items at 3000 make 30000. With POT 0 and PPN 10, hitungtotal gives the 33000 kept as
        ' total_pembelian in the cash row.
        exedb("INSERT INTO tblbeli VALUES ('PBL0000001', 'SPL0000001', @p0, 10, 0)", hari)
        exedb("INSERT INTO tblbelidetail VALUES ('PBL0000001', 'BRG0000001', 10, 3000)")
        exedb("INSERT INTO tblretur VALUES ('RTR0000001', 'PBL0000001', @p0)", hari)
        exedb("INSERT INTO tblreturdetail VALUES ('RTR0000001', 'BRG0000001', 2)")
        exedb("INSERT INTO tbljual VALUES ('PJL0000001', 'PLG0000001', @p0, '10:00', 0, 0, 15000, 'admin', 'pc')", hari)
        exedb("INSERT INTO tbljualdetail VALUES ('PJL0000001', 'BRG0000001', 3)")
        ' The cash row is 33000 purchased, 6000 returned (2 × 3000) and 15000 sold.
        exedb("INSERT INTO tblkas VALUES (@p0, 33000, 6000, 15000, '10:00')", hari)
        ' barang_keluar 5 is the 3 sold plus the 2 returned, so stok_akhir is 0 + 10 − 5 = 5.
        exedb("INSERT INTO tblstok VALUES ('BRG0000001', @p0, 0, 10, 5, 5, '10:00')", hari)
        ' A later month's rows: the newest list first, so the tests click the second row.
        exedb("INSERT INTO tblpelanggan (kode_pelanggan, nama) VALUES ('PLG0000002', 'Ani')")
        exedb("INSERT INTO tblbeli VALUES ('PBL0000002', 'SPL0000001', @p0, 0, 0)", hari2)
        exedb("INSERT INTO tblretur VALUES ('RTR0000002', 'PBL0000002', @p0)", hari2)
        exedb("INSERT INTO tbljual VALUES ('PJL0000002', 'PLG0000002', @p0, '11:00', 0, 0, 20000, 'admin', 'pc')", hari2)
        exedb("INSERT INTO tblkas VALUES (@p0, 0, 0, 20000, '11:00')", hari2)
        ' The later day's stock starts at 5, the latest earlier stok_akhir, as catatstok would set
        ' it.
        exedb("INSERT INTO tblstok VALUES ('BRG0000001', @p0, 5, 0, 0, 5, '11:00')", hari2)
        masuk("admin", "admin")
    End Sub

    ''' <summary>
    ''' Cetak on the history screen; returns the report's title and its first row.
    ''' </summary>
    Private Function cetak() As String
        F.FrmRiwayatTransaksi.Button2.PerformClick()
        Dim laporan = F.FrmLaporan
        ' The report must be shown inside the main menu's Panel2 as its first control.
        Assert.Same(laporan, F.FrmMenuUtama.Panel2.Controls(0))
        Dim baris = CType(laporan.dg.DataSource, DataTable).Rows
        Return laporan.Label1.Text & If(baris.Count = 0, "", ": " & String.Join(" ", baris(0).ItemArray))
    End Function

    <Fact>
    Public Sub Pembelian()
        F.FrmMenuUtama.PembelianToolStripMenuItem.PerformClick()
        Dim r = F.FrmRiwayatTransaksi
        Assert.Equal("Sumber", r.dg(3, 1).Value)
        ' Clicking a purchase fills dg6 with its detail lines.
        r.dg.klik(1, 1)
        Assert.Equal({"BRG0000001", 10}, {r.dg6(1, 0).Value, r.dg6(2, 0).Value})
        Assert.Equal("Laporan Pembelian PBL0000001: PBL0000001 SPL0000001 Sumber " & hari.ToString() & " 10 0 BRG0000001 Sabun 10 3000.00", cetak())
    End Sub

    <Fact>
    Public Sub Retur()
        F.FrmMenuUtama.ReturToolStripMenuItem.PerformClick()
        Dim r = F.FrmRiwayatTransaksi
        Assert.Equal("PBL0000001", r.dg2(2, 1).Value)
        r.dg2.klik(1, 1)
        Assert.Equal(2, r.dg6(2, 0).Value)
        Assert.Equal("Laporan Retur RTR0000001: RTR0000001 PBL0000001 " & hari.ToString() & " BRG0000001 Sabun 2", cetak())
    End Sub

    <Fact>
    Public Sub Kas()
        F.FrmMenuUtama.PenjualanToolStripMenuItem.PerformClick()
        Dim r = F.FrmRiwayatTransaksi
        ' dg3 lists the cash rows, and column 2 is total_pembelian.
        Assert.Equal(33000D, CDec(r.dg3(2, 1).Value))
        r.dg3.klik(1, 1)
        Assert.Equal("Laporan Kas " & Format(hari, "MMM-yy") & ": " & hari.ToString() & " 33000.00 6000.00 15000.00 10:00:00", cetak())
    End Sub

    <Fact>
    Public Sub Stok()
        F.FrmMenuUtama.StokToolStripMenuItem.PerformClick()
        Dim r = F.FrmRiwayatTransaksi
        r.dg7.klik(1, 1)
        Assert.Equal({"Sabun", 5}, {r.dg4(2, 0).Value, r.dg4(7, 0).Value})
        Assert.Equal("Laporan Stok " & Format(hari, "dd-MMM-yy") & ": BRG0000001 Sabun 0 10 5 5 10:00:00", cetak())
        ' A day without stock rows gives an empty report under its title.
        exedb("UPDATE tblstok SET tanggal_stok = '2026-11-21' WHERE tanggal_stok = @p0", hari)
        ' The day is clicked again so its grids are read anew after the update.
        r.dg7.klik(1, 1)
        ' With no rows, only the title is returned.
        Assert.Equal("Laporan Stok " & Format(hari, "dd-MMM-yy"), cetak())
    End Sub

    <Fact>
    Public Sub Penjualan_harian()
        F.FrmMenuUtama.HarianToolStripMenuItem.PerformClick()
        Dim r = F.FrmRiwayatTransaksi
        ' Picking the day fills dg5 with that day's sales. Clicking a sale then fills dg6 with its
        ' goods.
        r.dg7.klik(1, 1)
        Assert.Equal("Budi", r.dg5(2, 0).Value)
        r.dg5.klik(0, 0)
        Assert.Equal(3, r.dg6(2, 0).Value)
        Assert.Equal("Laporan Penjualan Harian " & Format(hari, "dd-MMM-yy") & ": PJL0000001 PLG0000001 Budi 10:00:00 0 0 15000.00 admin pc", cetak())
    End Sub

    <Fact>
    Public Sub Penjualan_bulanan()
        F.FrmMenuUtama.BulananToolStripMenuItem.PerformClick()
        Dim r = F.FrmRiwayatTransaksi
        r.dg8.klik(1, 1)
        Assert.Equal(20000D, CDec(r.dg9(3, 1).Value))
        ' The monthly report key is the later month, whose only customer is Ani.
        Assert.Equal("Laporan Penjualan Bulanan " & Format(hari2, "MMM-yy") & ": PLG0000002 Ani 20000.00", cetak())
        ' After a customer row in dg9 is clicked, the same Cetak prints that customer's sales
        ' instead of the monthly totals.
        r.dg9.klik(1, 1)
        Assert.Equal("Laporan Penjualan Pelanggan PLG0000002: PJL0000002 " & hari2.ToString() & " 11:00:00 0 0 20000.00 admin pc", cetak())
    End Sub

    <Fact>
    Public Sub Cetak_data_barang_dengan_teks_cari()
        F.FrmMenuUtama.DataBarangToolStripMenuItem.PerformClick()
        Dim m = F.FrmMasterData
        m.TextBox1.Text = "Sab"
        ' dt is kept so the test can check that printing left Koneksi's shared table as the same
        ' object.
        Dim tabel = dt
        m.Button1.PerformClick()
        Assert.Equal("Laporan Data Barang Sab", F.FrmLaporan.Label1.Text)
        Assert.Equal("BRG0000001", F.FrmLaporan.dg(0, 0).Value)
        Assert.Same(tabel, dt)
    End Sub
End Class
