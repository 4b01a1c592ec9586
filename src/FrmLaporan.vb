Imports MySql.Data.MySqlClient
''' <summary>
''' Shows a report as rows in a grid under its title. TextBox1 holds the key and TextBox2 the
''' caller: "2" FrmMasterData (the name search text), "1" FrmRiwayatTransaksi (a purchase or
''' return number, a month as MMM-yy, a day as dd-MMM-yy, or a customer code). It reads through
''' its own adapter, so FrmMasterData's da and dt stay as they were.
''' </summary>
Public Class FrmLaporan
    ''' <summary>
    ''' ambildt replaces this adapter with a new one on every printlaporan call. Nothing here calls
    ''' Update on it, so the report grid is read-only as far as the database goes.
    ''' </summary>
    Private daLaporan As MySqlDataAdapter

    Sub printlaporan()
        Dim kunci As String = TextBox1.Text
        ' nilai keeps the raw key unless a branch below replaces it with a LIKE pattern or a
        ' parsed date.
        Dim judul As String, sql As String, nilai As Object = kunci
        ' Dates are parsed in the current culture, the same one Format uses in the tests to build
        ' the key. A key in another form makes ParseExact throw, and nothing here catches it.
        Dim budaya As Globalization.CultureInfo = Globalization.CultureInfo.CurrentCulture
        If TextBox2.Text = "2" Then
            ' With % on both sides, LIKE matches the text anywhere in the name: "Sab" becomes
            ' "%Sab%", which finds "Sabun". An empty key gives "%%", which matches every non-null
            ' name.
            nilai = "%" & kunci & "%"
            If FrmMasterData.TextBox2.Text = "plgn" Then
                judul = "Laporan Data Pelanggan"
                sql = "SELECT * FROM " & tblpelanggan & " WHERE nama LIKE @p0"
            Else
                judul = "Laporan Data Barang"
                sql = "SELECT * FROM " & tblbarang & " WHERE nama_barang LIKE @p0"
            End If
        Else
            Select Case FrmRiwayatTransaksi.TextBox1.Text
                Case "1"
                    judul = "Laporan Pembelian"
                    ' Columns found in more than one joined table carry their table name. The
                    ' joins are inner, so there is one row per detail line and no rows for a
                    ' purchase without detail lines.
                    sql = "SELECT " & tblbeli & ".no_pembelian, " & tblbeli & ".kode_supplier, nama_supplier, tanggal_beli, " & tblbeli & ".ppn, " & tblbeli & ".pot, " & tblbelidetail & ".kode_barang, nama_barang, jumlah_beli, harga_beli FROM " & tblbeli & jointbl(tblsupplier, tblbeli, "kode_supplier") & jointbl(tblbelidetail, tblbeli, "no_pembelian") & jointbl(tblbarang, tblbelidetail, "kode_barang") & " WHERE " & tblbeli & ".no_pembelian = @p0"
                Case "2"
                    judul = "Laporan Retur"
                    sql = "SELECT " & tblretur & ".no_retur, no_pembelian, tanggal_retur, " & tblreturdetail & ".kode_barang, nama_barang, jumlah_retur FROM " & tblretur & jointbl(tblreturdetail, tblretur, "no_retur") & jointbl(tblbarang, tblreturdetail, "kode_barang") & " WHERE " & tblretur & ".no_retur = @p0"
                Case "3"
                    judul = "Laporan Kas"
                    ' A month key such as Nov-26 parses to midnight on the first day of that
                    ' month.
                    nilai = Date.ParseExact(kunci, "MMM-yy", budaya)
                    ' The half-open range from the first of the month up to one month later covers
                    ' every day of any month length, and no day of the next month.
                    sql = "SELECT * FROM " & tblkas & " WHERE tanggal_kas >= @p0 AND tanggal_kas < @p0 + INTERVAL 1 MONTH ORDER BY tanggal_kas"
                Case "4"
                    judul = "Laporan Stok"
                    ' A day key parses to midnight, and tanggal_stok must equal that day exactly.
                    nilai = Date.ParseExact(kunci, "dd-MMM-yy", budaya)
                    sql = "SELECT " & tblstok & ".kode_barang, nama_barang, stok_awal, barang_masuk, barang_keluar, stok_akhir, jam_pembaharuan FROM " & tblstok & jointbl(tblbarang, tblstok, "kode_barang") & " WHERE tanggal_stok = @p0"
                Case "5"
                    judul = "Laporan Penjualan Harian"
                    nilai = Date.ParseExact(kunci, "dd-MMM-yy", budaya)
                    sql = "SELECT no_jual, " & tbljual & ".kode_pelanggan, nama, jam_jual, ppn, pot, total_harga, id_user, id_pc FROM " & tbljual & jointbl(tblpelanggan, tbljual, "kode_pelanggan") & " WHERE tanggal_jual = @p0"
                Case Else
                    ' RadioButton1 chooses the monthly totals. Otherwise the key is used unchanged
                    ' as a customer code.
                    If FrmRiwayatTransaksi.RadioButton1.Checked Then
                        judul = "Laporan Penjualan Bulanan"
                        nilai = Date.ParseExact(kunci, "MMM-yy", budaya)
                        ' This gives one row per customer with the month's total_harga summed.
                        ' FrmKasir already stores each sale total after POT and PPN.
                        sql = "SELECT " & tbljual & ".kode_pelanggan, nama, SUM(total_harga) AS total_harga FROM " & tbljual & jointbl(tblpelanggan, tbljual, "kode_pelanggan") & " WHERE tanggal_jual >= @p0 AND tanggal_jual < @p0 + INTERVAL 1 MONTH GROUP BY " & tbljual & ".kode_pelanggan, nama"
                    Else
                        judul = "Laporan Penjualan Pelanggan"
                        sql = "SELECT no_jual, tanggal_jual, jam_jual, ppn, pot, total_harga, id_user, id_pc FROM " & tbljual & " WHERE kode_pelanggan = @p0 ORDER BY tanggal_jual"
                    End If
            End Select
        End If
        ' The title shows the raw key, so a search shows "Sab" rather than "%Sab%".
        Label1.Text = judul & " " & kunci
        dg.DataSource = ambildt(sql, daLaporan, nilai)
    End Sub
End Class
