''' <summary>
''' Checks the purchase, return and cashier forms: each form shows the next document number and
''' saves a document with its lines. The test then reads the day's totals from tblkas and per-item
''' stock from tblstok. The constructor seeds a supplier, a customer and two goods and logs in as
''' admin before each test, and stok and kas join one day's columns into a space-separated string.
''' The second test expects unknown codes and empty grids to be refused with nothing written.
''' </summary>
Public Class UjiTransaksi
    Inherits Uji

    Public Sub New()
        exedb("INSERT INTO tblsupplier (kode_supplier, nama_supplier) VALUES ('SPL0000001', 'Sumber')")
        exedb("INSERT INTO tblpelanggan (kode_pelanggan, barcode, nama) VALUES ('PLG0000001', '111', 'Budi')")
        ' BRG0000001 has barcode 899123, pot 10 and price 5000; BRG0000002 has pot 0 and price
        ' 7500.
        exedb("INSERT INTO tblbarang (kode_barang, barcode, nama_barang, pot, harga_jual) VALUES ('BRG0000001', 899123, 'Sabun', 10, 5000), ('BRG0000002', 899124, 'Sikat', 0, 7500)")
        masuk("admin", "admin")
    End Sub

    Private Function stok(ByVal kode As String, ByVal tanggal As Date) As String
        Return ambilnilai("SELECT CONCAT_WS(' ', stok_awal, barang_masuk, barang_keluar, stok_akhir) FROM tblstok WHERE kode_barang = @p0 AND tanggal_stok = @p1", kode, tanggal)
    End Function

    Private Function kas(ByVal tanggal As Date) As String
        Return ambilnilai("SELECT CONCAT_WS(' ', total_pembelian, total_retur, total_penjualan) FROM tblkas WHERE tanggal_kas = @p0", tanggal)
    End Function

    <Fact>
    Public Sub Pembelian_retur_dan_penjualan_mencatat_kas_dan_stok()
        Dim kemarin As Date = Today.AddDays(-1)
        F.FrmMenuUtama.PembelianBarangToolStripMenuItem.PerformClick()
        Dim b = F.FrmPembelianBrg
        Assert.Equal("PBL0000001", b.TextBox1.Text)
        ' Dating the purchase yesterday gives today's stock rows a previous day; TextBox3 carries
        ' PPN 10 and TextBox4 POT 5.
        b.TextBox2.Text = "SPL0000001" : b.DateTimePicker1.Value = kemarin : b.TextBox3.Text = "10" : b.TextBox4.Text = "5"
        b.dg.Rows.Add("BRG0000001", "10", "3000")
        b.dg.Rows.Add("BRG0000002", "4", "6000")
        Assert.Equal({"Sukses disimpan!"}, jawab(Sub() b.Button1.PerformClick()))
        ' After saving, the number advances and the grid is cleared down to one row.
        Assert.Equal("PBL0000002", b.TextBox1.Text)
        Assert.Equal(1, b.dg.RowCount)
        ' 54000 less 5% POT, plus 10% PPN.
        Assert.Equal("56430.00 0.00 0.00", kas(kemarin))
        Assert.Equal("0 10 0 10", stok("BRG0000001", kemarin))

        F.FrmMenuUtama.PengembalianBarangToolStripMenuItem.PerformClick()
        Dim r = F.FrmReturBrg
        Assert.Equal("RTR0000001", r.TextBox1.Text)
        r.TextBox2.Text = "PBL0000001"
        ' One of the four BRG0000002 bought at 6000 goes back.
        r.dg.Rows.Add("BRG0000002", "1")
        Assert.Equal({"Sukses disimpan!"}, jawab(Sub() r.Button1.PerformClick()))
        Assert.Equal("BRG0000002 1", ambilnilai("SELECT CONCAT_WS(' ', kode_barang, jumlah_retur) FROM tblreturdetail WHERE no_retur = 'RTR0000001'"))

        F.FrmMenuUtama.KasirToolStripMenuItem.PerformClick()
        Dim k = F.FrmKasir
        Assert.Equal("PJL0000001", k.TextBox1.Text)
        k.TextBox3.Text = Format(Today, "dd MMMM yyyy") : k.TextBox43.Text = "10:15:00"
        k.TextBox2.Text = "PLG0000001"
        ' TextBox5 takes barcode 899123 here and a goods code on the next line; both find their
        ' item.
        k.TextBox5.Text = "899123" : k.TextBox6.Text = "3" : k.Button2.PerformClick()
        k.TextBox5.Text = "BRG0000002" : k.TextBox6.Text = "2" : k.Button2.PerformClick()
        k.TextBox7.Text = "10"
        ' 5000 x 3 less its 10% pot, plus 7500 x 2, plus 10% PPN.
        Assert.Equal(13500D, k.dg(5, 0).Value)
        ' 13500 + 15000 = 28500, plus 10% = 31350, grouped in the current culture's N0 format.
        Assert.Equal(Format(31350, "N0"), k.TextBox9.Text)
        Assert.Equal({"Sukses disimpan!"}, jawab(Sub() k.Button1.PerformClick()))
        ' The header keeps PPN 10 and pot 0, and id_pc must match TextBox4.
        Assert.Equal("PLG0000001 10:15:00 10 0 31350.00 admin " & k.TextBox4.Text, ambilnilai("SELECT CONCAT_WS(' ', kode_pelanggan, jam_jual, ppn, pot, total_harga, id_user, id_pc) FROM tbljual WHERE no_jual = 'PJL0000001' AND tanggal_jual = CURDATE()"))
        Assert.Equal(5D, ambilnilai("SELECT SUM(jumlah_jual) FROM tbljualdetail WHERE no_jual = 'PJL0000001'"))
        Assert.Equal("PJL0000002", k.TextBox1.Text)

        ' Today's stock starts from yesterday's stok_akhir.
        Assert.Equal("0.00 6000.00 31350.00", kas(Today))
        ' BRG0000001: 10 carried, 3 sold, 7 left; BRG0000002: 4 carried, 1 returned plus 2 sold go
        ' out, 1 left.
        Assert.Equal("10 0 3 7", stok("BRG0000001", Today))
        Assert.Equal("4 0 3 1", stok("BRG0000002", Today))
    End Sub

    <Fact>
    Public Sub Kode_tak_dikenal_atau_tanpa_barang_ditolak()
        F.FrmMenuUtama.PembelianBarangToolStripMenuItem.PerformClick()
        Dim b = F.FrmPembelianBrg
        b.TextBox2.Text = "SPL0000009"
        b.dg.Rows.Add("BRG0000001", "1", "100")
        Assert.Equal({"Kode supplier tidak ditemukan!"}, jawab(Sub() b.Button1.PerformClick()))
        b.TextBox2.Text = "SPL0000001"
        b.dg.Rows.Add("BRG0000009", "1", "100")
        ' The unknown line's code is named even though a valid line comes before it.
        Assert.Equal({"Kode barang BRG0000009 tidak ditemukan!"}, jawab(Sub() b.Button1.PerformClick()))
        b.dg.Rows.Clear()
        Assert.Equal({"Belum ada barang!"}, jawab(Sub() b.Button1.PerformClick()))

        F.FrmMenuUtama.PengembalianBarangToolStripMenuItem.PerformClick()
        Dim r = F.FrmReturBrg
        r.TextBox2.Text = "PBL0000009"
        r.dg.Rows.Add("BRG0000001", "1")
        Assert.Equal({"No pembelian tidak ditemukan!"}, jawab(Sub() r.Button1.PerformClick()))

        F.FrmMenuUtama.KasirToolStripMenuItem.PerformClick()
        Dim k = F.FrmKasir
        k.TextBox5.Text = "BRG0000009"
        Assert.Equal({"Kode barang tidak ditemukan!"}, jawab(Sub() k.Button2.PerformClick()))
        ' A refused code adds no line.
        Assert.Equal(0, k.dg.RowCount)
        k.TextBox2.Text = "PLG0000001"
        Assert.Equal({"Belum ada barang!"}, jawab(Sub() k.Button1.PerformClick()))
        k.TextBox2.Text = "PLG0000009"
        k.TextBox5.Text = "BRG0000001" : k.Button2.PerformClick()
        ' With a line present, the unknown customer is what blocks the save.
        Assert.Equal({"Kode pelanggan tidak ditemukan!"}, jawab(Sub() k.Button1.PerformClick()))

        ' The five counts must sum to 0: no refused save left a header, kas or stock row.
        Assert.Equal(0L, ambilnilai("SELECT (SELECT COUNT(*) FROM tblbeli) + (SELECT COUNT(*) FROM tblretur) + (SELECT COUNT(*) FROM tbljual) + (SELECT COUNT(*) FROM tblkas) + (SELECT COUNT(*) FROM tblstok)"))
    End Sub
End Class
