''' <summary>
''' What purchases, returns and sales share: their numbers, their rows of goods (goods code in
''' column 0 and quantity in column 1; the columns with a DataPropertyName are written to the
''' detail table under that name), and the cash and stock each saved transaction brings up to date.
''' </summary>
Module Transaksi
    ''' <summary>
    ''' The next number counted as FrmMasterData.tambah_no counts: the highest code number plus one,
    ''' padded to seven digits after the prefix.
    ''' </summary>
    Function nomorbaru(ByVal dpn As String, ByVal kd As String, ByVal tbl As String) As String
        Return dpn & Format(nomortertinggi(dpn, kd, tbl) + 1, "0000000")
    End Function

    ''' <summary>
    ''' The highest number after the prefix dpn among the codes in column kd of tbl, 0 when there are none.
    ''' </summary>
    Function nomortertinggi(ByVal dpn As String, ByVal kd As String, ByVal tbl As String) As Long
        Return ambilnilai("SELECT IFNULL(MAX(CAST(SUBSTRING(" & kd & ", @p0) AS UNSIGNED)), 0) FROM " & tbl, Len(dpn) + 1)
    End Function

    ''' <summary>
    ''' ppn and pot are whole percents: pot comes off first, then ppn is added.
    ''' </summary>
    Function hitungtotal(ByVal jumlah As Decimal, ByVal ppn As Decimal, ByVal pot As Decimal) As Decimal
        Return jumlah * (100 - pot) / 100 * (100 + ppn) / 100
    End Function

    ''' <summary>
    ''' True when the grid holds at least one row and every goods code is in tblbarang; else a message.
    ''' </summary>
    Function cekbarang(ByVal dg As DataGridView) As Boolean
        Dim jml As Integer = 0
        For Each baris As DataGridViewRow In dg.Rows
            If Not baris.IsNewRow Then
                If Not ada(tblbarang, "kode_barang", baris.Cells(0).Value & "") Then
                    MsgBox("Kode barang " & baris.Cells(0).Value & " tidak ditemukan!", MsgBoxStyle.Critical, "Notification")
                    Return False
                End If
                jml += 1
            End If
        Next
        If jml = 0 Then MsgBox("Belum ada barang!", MsgBoxStyle.Critical, "Notification")
        Return jml > 0
    End Function

    ''' <summary>
    ''' Saves a transaction when the code in kolom of tabel is known and its goods rows pass
    ''' cekbarang: tulis writes it, then the success message; any other case gives its message.
    ''' True when it was saved.
    ''' </summary>
    Function simpantransaksi(ByVal tabel As String, ByVal kolom As String, ByVal kode As String, ByVal pesan As String, ByVal dg As DataGridView, ByVal tulis As Action) As Boolean
        dg.EndEdit()
        Try
            If Not ada(tabel, kolom, kode) Then
                MsgBox(pesan, MsgBoxStyle.Critical, "Notification")
            ElseIf cekbarang(dg) Then
                tulis()
                MsgBox("Sukses disimpan!", MsgBoxStyle.Information, "Notification")
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Notification")
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Writes each goods row into the detail table under the transaction's number, and adds its
    ''' quantity to the stock of that date as barang_masuk, or as barang_keluar when keluar is set.
    ''' </summary>
    Sub simpanbaris(ByVal dg As DataGridView, ByVal tabel As String, ByVal kolomno As String, ByVal nomor As String, ByVal tanggal As Date, ByVal keluar As Boolean)
        For Each baris As DataGridViewRow In dg.Rows
            If baris.IsNewRow Then Continue For
            Dim kolom As String = kolomno, tanda As String = "@p0"
            Dim nilai As New List(Of Object) From {nomor}
            For Each k As DataGridViewColumn In dg.Columns
                If k.DataPropertyName <> "" Then
                    kolom &= ", " & k.DataPropertyName
                    tanda &= ", @p" & nilai.Count
                    nilai.Add(baris.Cells(k.Index).Value)
                End If
            Next
            exedb("INSERT INTO " & tabel & " (" & kolom & ") VALUES (" & tanda & ")", nilai.ToArray)
            Dim jumlah As Integer = baris.Cells(1).Value
            catatstok(baris.Cells(0).Value, tanggal, If(keluar, 0, jumlah), If(keluar, jumlah, 0))
        Next
    End Sub

    ''' <summary>
    ''' The stock row of a goods code and date starts from the latest earlier stok_akhir (0 if none).
    ''' </summary>
    Sub catatstok(ByVal kode As String, ByVal tanggal As Date, ByVal masuk As Integer, ByVal keluar As Integer)
        exedb("INSERT IGNORE INTO " & tblstok & " (kode_barang, tanggal_stok, stok_awal, stok_akhir) SELECT @p0, @p1, s.a, s.a FROM (SELECT IFNULL((SELECT stok_akhir FROM " & tblstok & " WHERE kode_barang = @p0 AND tanggal_stok < @p1 ORDER BY tanggal_stok DESC LIMIT 1), 0) AS a) s", kode, tanggal.Date)
        exedb("UPDATE " & tblstok & " SET barang_masuk = barang_masuk + @p2, barang_keluar = barang_keluar + @p3, stok_akhir = stok_awal + barang_masuk - barang_keluar, jam_pembaharuan = CURTIME() WHERE kode_barang = @p0 AND tanggal_stok = @p1", kode, tanggal.Date, masuk, keluar)
    End Sub

    ''' <summary>
    ''' Adds nilai to one total of the cash row of that date (total_pembelian, total_retur or total_penjualan).
    ''' </summary>
    Sub catatkas(ByVal tanggal As Date, ByVal kolom As String, ByVal nilai As Decimal)
        exedb("INSERT INTO " & tblkas & " (tanggal_kas, " & kolom & ", jam_pembaharuan) VALUES (@p0, @p1, CURTIME()) ON DUPLICATE KEY UPDATE " & kolom & " = " & kolom & " + @p1, jam_pembaharuan = CURTIME()", tanggal.Date, nilai)
    End Sub
End Module
