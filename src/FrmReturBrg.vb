''' <summary>
''' A return of goods from an existing purchase. Its value is each quantity times the goods'
''' buying price in that purchase.
''' </summary>
Public Class FrmReturBrg
    Sub baru()
        ' The new number is one above the highest existing RTR number, so RTR0000001 leads to
        ' RTR0000002.
        TextBox1.Text = nomorbaru("RTR", "no_retur", tblretur)
        TextBox2.Text = ""
        DateTimePicker1.Value = Today
        dg.Rows.Clear()
    End Sub

    Private Sub FrmReturBrg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        baru()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim tanggal As Date = DateTimePicker1.Value.Date
        ' The lambda runs only after the purchase number is found and the goods rows pass. baru
        ' clears the form only on True, so a failed save keeps what was entered.
        If simpantransaksi(tblbeli, "no_pembelian", TextBox2.Text, "No pembelian tidak ditemukan!", dg, Sub()
            exedb("INSERT INTO " & tblretur & " (no_retur, no_pembelian, tanggal_retur) VALUES (@p0, @p1, @p2)", TextBox1.Text, TextBox2.Text, tanggal)
            simpanbaris(dg, tblreturdetail, "no_retur", TextBox1.Text, tanggal, True)
            ' Joining on both goods code and purchase number prices each item at this purchase's
            ' harga_beli, so 2 returned at 3000 gives 6000. When no rows match, the total is 0.
            Dim nilai As Decimal = ambilnilai("SELECT IFNULL(SUM(r.jumlah_retur * b.harga_beli), 0) FROM " & tblreturdetail & " r JOIN " & tblbelidetail & " b ON b.kode_barang = r.kode_barang AND b.no_pembelian = @p1 WHERE r.no_retur = @p0", TextBox1.Text, TextBox2.Text)
            catatkas(tanggal, "total_retur", nilai)
        End Sub) Then baru()
    End Sub
End Class
