''' <summary>
''' The cashier. FrmMenuUtama's timer keeps the PC name in TextBox4, the date in TextBox3 and the
''' time in TextBox43; the sale is written with that date and time.
''' </summary>
Public Class FrmKasir
    Sub baru()
        TextBox1.Text = nomorbaru("PJL", "no_jual", tbljual)
        TextBox2.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = "1"
        TextBox7.Text = "0"
        TextBox8.Text = "0"
        dg.Rows.Clear()
        hitung()
    End Sub

    ''' <summary>
    ''' The sum of the line totals less POT % plus PPN %, shown in TextBox9.
    ''' </summary>
    Function hitung() As Decimal
        Dim jumlah As Decimal = 0
        For Each baris As DataGridViewRow In dg.Rows
            jumlah += baris.Cells(5).Value
        Next
        hitung = hitungtotal(jumlah, Val(TextBox7.Text), Val(TextBox8.Text))
        TextBox9.Text = Format(hitung, "N0")
    End Function

    Private Sub FrmKasir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        baru()
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged, TextBox8.TextChanged
        hitung()
    End Sub

    ''' <summary>
    ''' Adds the goods found by code or barcode; goods already in the sale get the quantity added.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        cari("SELECT kode_barang, nama_barang, harga_jual, pot FROM " & tblbarang & " WHERE kode_barang = @p0 OR barcode = @p0", TextBox5.Text)
        If Not dr.Read Then
            dr.Close()
            MsgBox("Kode barang tidak ditemukan!", MsgBoxStyle.Critical, "Notification")
            Exit Sub
        End If
        Dim baris As DataGridViewRow = dg.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(b) b.Cells(0).Value = dr("kode_barang"))
        If baris Is Nothing Then baris = dg.Rows(dg.Rows.Add(dr("kode_barang"), 0, dr("nama_barang"), dr("harga_jual"), dr("pot")))
        baris.Cells(1).Value += Val(TextBox6.Text)
        baris.Cells(5).Value = baris.Cells(3).Value * baris.Cells(1).Value * (100 - baris.Cells(4).Value) / 100
        dr.Close()
        TextBox5.Text = ""
        hitung()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If simpantransaksi(tblpelanggan, "kode_pelanggan", TextBox2.Text, "Kode pelanggan tidak ditemukan!", dg, Sub()
            Dim tanggal As Date = Date.ParseExact(TextBox3.Text, "dd MMMM yyyy", Globalization.CultureInfo.CurrentCulture)
            Dim total As Decimal = hitung()
            exedb("INSERT INTO " & tbljual & " (no_jual, kode_pelanggan, tanggal_jual, jam_jual, ppn, pot, total_harga, id_user, id_pc) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)", TextBox1.Text, TextBox2.Text, tanggal, TextBox43.Text, Val(TextBox7.Text), Val(TextBox8.Text), total, FrmMasuk.TextBox1.Text, TextBox4.Text)
            simpanbaris(dg, tbljualdetail, "no_jual", TextBox1.Text, tanggal, True)
            catatkas(tanggal, "total_penjualan", total)
        End Sub) Then baru()
    End Sub
End Class
