''' <summary>
''' A purchase: its number, supplier, date, PPN and POT, and rows of goods code, quantity and
''' buying price. Simpan writes it with its cash and stock, then starts a new, empty purchase.
''' </summary>
Public Class FrmPembelianBrg
    Sub baru()
        TextBox1.Text = nomorbaru("PBL", "no_pembelian", tblbeli)
        TextBox2.Text = ""
        TextBox3.Text = "0"
        TextBox4.Text = "0"
        DateTimePicker1.Value = Today
        dg.Rows.Clear()
    End Sub

    Private Sub FrmPembelianBrg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        baru()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim tanggal As Date = DateTimePicker1.Value.Date
        If simpantransaksi(tblsupplier, "kode_supplier", TextBox2.Text, "Kode supplier tidak ditemukan!", dg, Sub()
            exedb("INSERT INTO " & tblbeli & " (no_pembelian, kode_supplier, tanggal_beli, ppn, pot) VALUES (@p0, @p1, @p2, @p3, @p4)", TextBox1.Text, TextBox2.Text, tanggal, Val(TextBox3.Text), Val(TextBox4.Text))
            simpanbaris(dg, tblbelidetail, "no_pembelian", TextBox1.Text, tanggal, False)
            Dim jumlah As Decimal = ambilnilai("SELECT SUM(jumlah_beli * harga_beli) FROM " & tblbelidetail & " WHERE no_pembelian = @p0", TextBox1.Text)
            catatkas(tanggal, "total_pembelian", hitungtotal(jumlah, Val(TextBox3.Text), Val(TextBox4.Text)))
        End Sub) Then baru()
    End Sub
End Class
