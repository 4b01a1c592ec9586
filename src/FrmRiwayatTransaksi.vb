' Shows history lists read from MySQL tables, one kind per mode number held as text in TextBox1.
' bukals sets the title and mode, hides every grid and clicks Button1. Button1's handler shows
' only that mode's grids and fills the main list. Cell clicks then load detail rows into a second
' grid, and Button2 copies the selected key into FrmLaporan and prints it. Most loaders first call
' cek_rc so ProgressBar1.Maximum holds the table's row count, then walk dr row by row and close it
' before returning.
Imports MySql.Data.MySqlClient

Public Class FrmRiwayatTransaksi
    ''' <summary>
    ''' Row counter shared by the loaders that do not declare their own; each of them resets it to 0
    ''' before reading.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' Sets ProgressBar1.Maximum to COUNT(*) of tbl. Callers then move Value to i + 1 for each row
    ''' read, so they rely on their query returning no more rows than tbl holds.
    ''' </summary>
    Sub cek_rc(ByVal tbl As String)
        ProgressBar1.Value = 0
        cari("SELECT COUNT(*) as jml_rc FROM " & tbl)
        ' COUNT(*) always yields exactly one row, so the result of Read is not checked.
        dr.Read()
        ProgressBar1.Maximum = CInt(dr("jml_rc"))
        dr.Close()
    End Sub

    ''' <summary>
    ''' Fills dg8 with one row per distinct month found in tbljual; column 0 is a 1-based running
    ''' number.
    ''' </summary>
    Sub cariblnthn()
        ' nama_bulan is the month name shown in dg8 column 1. kode_bulan is the year-month key kept
        ' in the hidden column 2 and used to filter the other queries.
        cari("SELECT DISTINCT DATE_FORMAT(tanggal_jual,'%M %Y') AS nama_bulan, DATE_FORMAT(tanggal_jual,'%Y-%m') AS kode_bulan FROM " & tbljual)
        Dim ii As Integer = 0
        While dr.Read
            ' Growing RowCount one row at a time makes row ii exist before its cells are written;
            ' on the third row RowCount becomes 3, and column 0 gets 3.
            dg8.RowCount = ii + 1
            dg8(0, ii).Value = dg8.RowCount
            dg8(1, ii).Value = dr.Item("nama_bulan")
            dg8(2, ii).Value = dr.Item("kode_bulan")
            ii = ii + 1
        End While
        dr.Close()
    End Sub
    ''' <summary>
    ''' For each customer row in dg9, sums total_harga for that customer within the month selected
    ''' in dg8 and writes the sum to column 3. This issues one query per customer. A customer with
    ''' no sales that month gets a NULL sum, so column 3 receives DBNull.
    ''' </summary>
    Sub lihatdetail()
        For i As Integer = 0 To dg9.RowCount - 1
            ' Appending "" turns a Nothing cell into an empty string before escaping. The LIKE
            ' pattern is the yyyy-MM key plus %, so it matches every tanggal_jual of that month.
            cari("SELECT SUM(total_harga) as ttl FROM " & tbljual & " WHERE kode_pelanggan='" & MySqlHelper.EscapeString(dg9.Item(1, i).Value & "") & "' AND tanggal_jual LIKE '" & MySqlHelper.EscapeString(dg8.Item(2, dg8.CurrentRow.Index).Value & "") & "%'")
            dr.Read()
            dg9(3, i).Value = dr.Item("ttl")
            dr.Close()
        Next
    End Sub

    ''' <summary>
    ''' Lists each distinct customer that appears in tbljual, joined through jointbl on
    ''' kode_pelanggan to get the name. Column 3 starts at "0" until a dg8 click lets lihatdetail
    ''' overwrite it.
    ''' </summary>
    Sub caripelanggan()
        cek_rc(tblpelanggan)
        cari("SELECT DISTINCT " & tbljual & ".kode_pelanggan," & tblpelanggan & ".nama FROM " & tbljual & jointbl(tblpelanggan, tbljual, "kode_pelanggan"))
        ' This local i shadows the class field, so the shared counter is left as it was.
        Dim i As Integer = 0
        While dr.Read
            dg9.RowCount = i + 1
            ProgressBar1.Value = i + 1
            dg9(0, i).Value = dg9.RowCount
            dg9(1, i).Value = dr.Item("kode_pelanggan")
            dg9(2, i).Value = dr.Item("nama")
            dg9(3, i).Value = "0"
            i = i + 1
        End While
        dr.Close()
    End Sub

    ''' <summary>
    ''' Mode 1: purchases joined to suppliers, newest first. Column 1 (no_pembelian) is the key that
    ''' dg_CellClick and Button2 read.
    ''' </summary>
    Sub lihatdtrwytbl()
        cek_rc(tblbeli)
        cari("SELECT * FROM " & tblbeli & jointbl(tblsupplier, tblbeli, "kode_supplier") & " ORDER BY tanggal_beli DESC")
        i = 0
        While dr.Read
            ProgressBar1.Value = i + 1
            dg.RowCount = i + 1
            dg(0, i).Value = dg.RowCount
            dg(1, i).Value = dr.Item("no_pembelian")
            dg(2, i).Value = dr.Item("kode_supplier")
            dg(3, i).Value = dr.Item("nama_supplier")
            dg(4, i).Value = dr.Item("tanggal_beli")
            dg(5, i).Value = dr.Item("ppn")
            dg(6, i).Value = dr.Item("pot")
            i = i + 1
        End While
        dr.Close()
    End Sub
    ''' <summary>
    ''' Mode 3: tblkas rows, newest first. Button2 turns the date in column 1 into a month key.
    ''' </summary>
    Sub lihatdtrwytkas()
        cek_rc(tblkas)
        cari("SELECT *  FROM " & tblkas & " ORDER BY tanggal_kas DESC")
        i = 0
        While dr.Read
            ProgressBar1.Value = i + 1
            dg3.RowCount = i + 1
            dg3(0, i).Value = dg3.RowCount
            dg3(1, i).Value = dr.Item("tanggal_kas")
            dg3(2, i).Value = dr.Item("total_pembelian")
            dg3(3, i).Value = dr.Item("total_retur")
            dg3(4, i).Value = dr.Item("total_penjualan")
            dg3(5, i).Value = dr.Item("jam_pembaharuan")
            i = i + 1
        End While
        dr.Close()
    End Sub
    ''' <summary>
    ''' Mode 4: one dg7 row per distinct stock date, newest first. Clicking a date loads that day's
    ''' items into dg4 through ambiltgl_stok.
    ''' </summary>
    Sub lihatdtrwytstok()
        cek_rc(tblstok)
        cari("SELECT DISTINCT tanggal_stok  FROM " & tblstok & " ORDER BY tanggal_stok DESC")
        i = 0
        While dr.Read
            ProgressBar1.Value = i + 1
            dg7.RowCount = i + 1
            dg7(0, i).Value = dg7.RowCount
            dg7(1, i).Value = dr.Item("tanggal_stok")
            i = i + 1
        End While
        dr.Close()
    End Sub
    ''' <summary>
    ''' Mode 2: returns are joined to their purchase and, through it, to the supplier. Column 1
    ''' (no_retur) feeds dg2_CellClick and Button2.
    ''' </summary>
    Sub lihatdtrwytrtr()
        cek_rc(tblretur)
        cari("SELECT *  FROM " & tblretur & jointbl(tblbeli, tblretur, "no_pembelian") & jointbl(tblsupplier, tblbeli, "kode_supplier") & " ORDER BY tanggal_retur DESC")
        i = 0
        While dr.Read
            ProgressBar1.Value = i + 1
            dg2.RowCount = i + 1
            dg2(0, i).Value = dg2.RowCount
            dg2(1, i).Value = dr.Item("no_retur")
            dg2(2, i).Value = dr.Item("no_pembelian")
            dg2(3, i).Value = dr.Item("kode_supplier")
            dg2(4, i).Value = dr.Item("nama_supplier")
            dg2(5, i).Value = dr.Item("tanggal_retur")
            i = i + 1
        End While
        dr.Close()
    End Sub
    ''' <summary>
    ''' Mode 5: distinct sale dates go into dg7. Unlike the other loaders, this one does not call
    ''' cek_rc or move ProgressBar1.
    ''' </summary>
    Sub lihatdtrwytjl()
        cari("SELECT DISTINCT tanggal_jual  FROM " & tbljual & " ORDER BY tanggal_jual DESC")
        i = 0
        While dr.Read
            dg7.RowCount = i + 1
            dg7(0, i).Value = dg7.RowCount
            dg7(1, i).Value = dr.Item("tanggal_jual")
            i = i + 1
        End While
        dr.Close()
    End Sub

    ''' <summary>
    ''' Entry point for opening a mode. It stores the mode as text in TextBox1, clears dg5, dg6 and
    ''' dg7, and hides all grids and GroupBox1. Button1's handler then re-shows only the grids the
    ''' mode needs.
    ''' </summary>
    Sub bukals(ByVal mode As Integer, ByVal judul As String)
        Me.Text = judul
        TextBox1.Text = mode
        dg5.Rows.Clear()
        dg6.Rows.Clear()
        dg7.Rows.Clear()
        dg7.Visible = False
        dg6.Visible = False
        dg5.Visible = False
        dg4.Visible = False
        dg3.Visible = False
        dg2.Visible = False
        dg8.Visible = False
        dg9.Visible = False
        dg.Visible = False
        GroupBox1.Visible = False
        Button1.PerformClick()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' TextBox1.Text is compared with a number, so VB converts the string first and "1" matches
        ' 1. A mode outside 1 to 6 shows no grid.
        If TextBox1.Text = 1 Then
            dg6.Visible = True
            dg.Visible = True
            lihatdtrwytbl()
        ElseIf TextBox1.Text = 2 Then
            dg6.Visible = True
            dg2.Visible = True
            lihatdtrwytrtr()
        ElseIf TextBox1.Text = 3 Then
            dg3.Visible = True
            lihatdtrwytkas()
        ElseIf TextBox1.Text = 4 Then
            dg7.Visible = True
            dg4.Visible = True
            lihatdtrwytstok()
        ElseIf TextBox1.Text = 5 Then
            dg7.Visible = True
            dg6.Visible = True
            dg5.Visible = True
            lihatdtrwytjl()
        ElseIf TextBox1.Text = 6 Then
            ' Mode 6 fills both the month list and the customer list. The totals in dg9 stay "0"
            ' until a month is clicked.
            dg8.Visible = True
            dg9.Visible = True
            cariblnthn()
            caripelanggan()
            GroupBox1.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Shared detail loader used by the three detail click handlers. It clears dg6, runs qry and
    ''' lists fld1 and fld2 from each row, with a running number in column 0.
    ''' </summary>
    Sub ambilin(ByVal qry As String, ByVal fld1 As String, ByVal fld2 As String)
        dg6.Rows.Clear()
        cari(qry)
        i = 0
        While dr.Read
            dg6.RowCount = i + 1
            dg6(0, i).Value = dg6.RowCount
            dg6(1, i).Value = dr.Item(fld1)
            dg6(2, i).Value = dr.Item(fld2)
            i = i + 1
        End While
        dr.Close()
    End Sub
    Private Sub dg5_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg5.CellClick
        ' dg5 keeps no_jual in column 0, because ambiltgl_jual writes no running number there.
        ambilin("SELECT *  FROM " & tbljualdetail & " where no_jual='" & MySqlHelper.EscapeString(dg5(0, dg5.CurrentRow.Index).Value & "") & "'", "kode_barang", "jumlah_jual")
    End Sub

    Private Sub dg2_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg2.CellClick
        ambilin("SELECT *  FROM " & tblreturdetail & " where no_retur='" & MySqlHelper.EscapeString(dg2(1, dg2.CurrentRow.Index).Value & "") & "'", "kode_barang", "jumlah_retur")
    End Sub
    Private Sub dg_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellClick
        ambilin("SELECT *  FROM " & tblbelidetail & " where no_pembelian='" & MySqlHelper.EscapeString(dg(1, dg.CurrentRow.Index).Value & "") & "'", "kode_barang", "jumlah_beli")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The DateTimePicker's Value turns the cell back into a date so it can be reformatted for the
        ' report key.
        Dim tanggal As New DateTimePicker
        FrmLaporan.TextBox2.Text = "1"

        ' The mode picks which grid's selected row supplies the report key. Modes 1 and 2 pass a
        ' document number unchanged.
        If TextBox1.Text = 1 Then
            FrmLaporan.TextBox1.Text = dg(1, dg.CurrentCell.RowIndex).Value
        ElseIf TextBox1.Text = 2 Then
            FrmLaporan.TextBox1.Text = dg2(1, dg2.CurrentCell.RowIndex).Value
        ElseIf TextBox1.Text = 3 Then
            ' Modes 3 and 6 format the date as MMM-yy, giving a month-level key. Modes 4 and 5 use
            ' dd-MMM-yy, so the fifth of a month becomes "05-", the abbreviated month, "-" and the
            ' two-digit year.
            tanggal.Value = dg3(1, dg3.CurrentRow.Index).Value
            FrmLaporan.TextBox1.Text = Format(tanggal.Value.Date, "MMM-yy")
        ElseIf TextBox1.Text = 4 Then
            tanggal.Value = dg7(1, dg7.CurrentRow.Index).Value
            FrmLaporan.TextBox1.Text = Format(tanggal.Value.Date, "dd-MMM-yy")
        ElseIf TextBox1.Text = 5 Then
            tanggal.Value = dg7(1, dg7.CurrentRow.Index).Value
            FrmLaporan.TextBox1.Text = Format(tanggal.Value.Date, "dd-MMM-yy")
        ElseIf TextBox1.Text = 6 Then
            ' RadioButton1 is set by a dg8 click, so the report covers the chosen month. Otherwise
            ' a dg9 click has set RadioButton2, and the customer code is passed.
            If RadioButton1.Checked = True Then
                tanggal.Value = dg8(2, dg8.CurrentRow.Index).Value
                FrmLaporan.TextBox1.Text = Format(tanggal.Value.Date, "MMM-yy")
            Else
                FrmLaporan.TextBox1.Text = dg9(1, dg9.CurrentRow.Index).Value
            End If
        End If

        ' The report form is shown through FrmMenuUtama.ambil_form before printing. Any exception
        ' from printlaporan is shown in a message box instead of propagating.
        FrmMenuUtama.ambil_form(FrmLaporan)
        Try
            FrmLaporan.printlaporan()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the stock rows for the date selected in dg7 into dg4. The date is formatted as
    ''' yyyy-MM-dd for the equality test on tanggal_stok.
    ''' </summary>
    Sub ambiltgl_stok()
        cek_rc(tblstok)
        cari("SELECT *  FROM " & tblstok & jointbl(tblbarang, tblstok, "kode_barang") & " WHERE tanggal_stok='" & Format(dg7(1, dg7.CurrentRow.Index).Value, "yyyy-MM-dd") & "'")
        i = 0
        While dr.Read
            dg4.RowCount = i + 1
            ProgressBar1.Value = i + 1
            dg4(0, i).Value = dg4.RowCount
            dg4(1, i).Value = dr.Item("kode_barang")
            dg4(2, i).Value = dr.Item("nama_barang")
            dg4(3, i).Value = dr.Item("kode_satuan")
            dg4(4, i).Value = dr.Item("stok_awal")
            dg4(5, i).Value = dr.Item("barang_masuk")
            dg4(6, i).Value = dr.Item("barang_keluar")
            dg4(7, i).Value = dr.Item("stok_akhir")
            dg4(8, i).Value = dr.Item("jam_pembaharuan")
            i = i + 1
        End While
        dr.Close()
    End Sub
    ''' <summary>
    ''' Loads the sales of the date selected in dg7 into dg5, joined to customer names. Column 0
    ''' holds no_jual itself, which dg5_CellClick reads as its key.
    ''' </summary>
    Sub ambiltgl_jual()
        cek_rc(tbljual)
        cari("SELECT *  FROM " & tbljual & jointbl(tblpelanggan, tbljual, "kode_pelanggan") & " WHERE tanggal_jual='" & Format(dg7(1, dg7.CurrentRow.Index).Value, "yyyy-MM-dd") & "'")
        i = 0
        While dr.Read
            ProgressBar1.Value = i + 1
            dg5.RowCount = i + 1
            dg5(0, i).Value = dr.Item("no_jual")
            dg5(1, i).Value = dr.Item("kode_pelanggan")
            dg5(2, i).Value = dr.Item("nama")
            dg5(3, i).Value = dr.Item("jam_jual")
            dg5(4, i).Value = dr.Item("ppn")
            dg5(5, i).Value = dr.Item("pot")
            dg5(6, i).Value = dr.Item("total_harga")
            dg5(7, i).Value = dr.Item("id_user")
            dg5(8, i).Value = dr.Item("id_pc")
            i = i + 1
        End While
        dr.Close()
    End Sub

    Private Sub dg7_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg7.CellClick
        ' Only modes 4 and 5 react to a date click; the branches for modes 1 to 3 are empty.
        If TextBox1.Text = 1 Then

        ElseIf TextBox1.Text = 2 Then

        ElseIf TextBox1.Text = 3 Then

        ElseIf TextBox1.Text = 4 Then
            ambiltgl_stok()
        ElseIf TextBox1.Text = 5 Then
            ambiltgl_jual()
        End If
    End Sub

    Private Sub FrmRiwayatTransaksi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Load repeats the Button1 refresh for whatever mode TextBox1 already holds.
        Button1.PerformClick()
    End Sub

    Private Sub dg8_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg8.CellClick
        ' Totals are recomputed on every click. RadioButton1 then marks the month as the target
        ' for Button2.
        lihatdetail()
        RadioButton1.Checked = True
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)

    End Sub

    Private Sub dg9_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg9.CellClick
        ' Selecting a customer makes Button2 report by that customer's code.
        RadioButton2.Checked = True
    End Sub
End Class
