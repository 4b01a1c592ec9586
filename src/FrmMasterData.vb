' Lists, searches, adds, edits, deletes and saves one of four kinds of master records, picked by
' the code in TextBox2 ("brg", "splr", "pgwi" or "plgn"). TextBox3 holds the grid mode: "2" binds
' the grid to dt for browsing and editing, and "1" unbinds it so new rows can be typed in. Button4
' reloads by clearing every column and running the matching tampil method, which queries, binds
' through bdd, then styles the generated columns and adds combo columns through a setting method.
' Button2 switches to mode "1", builds empty columns through bru and numbers codes through
' tambah_no. Button7 saves: mode "1" inserts each row through statements assembled by check_data,
' and mode "2" hands the bound table to da.Update.
Imports MySql.Data.MySqlClient
Public Class FrmMasterData
    ''' <summary>
    ''' Shared by settingbrg (unit, brand, type and supplier lists) and settingpgwi (the first three
    ''' only, for the jk, agama and stts columns).
    ''' </summary>
    Dim ColumnBox As New DataGridViewComboBoxColumn
    Dim Columnbox2 As New DataGridViewComboBoxColumn
    Dim Columnbox3 As New DataGridViewComboBoxColumn
    Dim Columnbox4 As New DataGridViewComboBoxColumn

    Public Sub settingbrg()
        ' A removed column still points at its old grid, so each setting builds new combo columns.
        ColumnBox = New DataGridViewComboBoxColumn : Columnbox2 = New DataGridViewComboBoxColumn : Columnbox3 = New DataGridViewComboBoxColumn : Columnbox4 = New DataGridViewComboBoxColumn
        ' Assumes the grid already has at least nine columns (indices 0–8), either generated from
        ' the item query or made by bru with ColumnCount = 9.
        With dg
            .Columns(0).HeaderText = "Kode Barang"
            .Columns(1).HeaderText = "Barcode"
            .Columns(2).HeaderText = "Deskripsi Barang"
            .Columns(3).HeaderText = "Satuan"
            .Columns(4).HeaderText = "Merek"
            .Columns(5).HeaderText = "Jenis"
            .Columns(6).HeaderText = "Pot (%)"
            .Columns(7).HeaderText = "Harga Jual"
            .Columns(0).Width = 100
            .Columns(1).Width = 150
            .Columns(3).Width = 90
            .Columns(4).Width = 90
            .Columns(5).Width = 90
            .Columns(6).Width = 90
            .Columns(7).Width = 90
            .Columns(8).Visible = False
            dg.Columns(1).DefaultCellStyle.Format = "0"
            ' The escaped percent sign is literal and does not scale the number, so 15 shows as
            ' "15%" rather than "1500%".
            dg.Columns(6).DefaultCellStyle.Format = "0\%"
            ' N0 adds culture group separators and drops decimals, so 25000 shows as "25,000"
            ' under an en-US culture.
            dg.Columns(7).DefaultCellStyle.Format = "N0"
            dg.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(0).ReadOnly = True
            ' The text columns for unit, brand and type are hidden because the combo columns built
            ' below show the same fields as drop-downs.
            .Columns(3).Visible = False
            .Columns(4).Visible = False
            .Columns(5).Visible = False
            .ClearSelection()

            With ColumnBox
                .Name = "kdst"
                .Items.Clear()
                ' DisplayIndex only places the combo visually where the hidden column was; in the
                ' collection it is appended after the base columns.
                .DisplayIndex = 3
                ' Copying the hidden column's DataPropertyName makes the combo show and edit the
                ' same field in bound mode. Columns made by ColumnCount have an empty
                ' DataPropertyName, so in mode "1" the combo holds its own value, and check_data
                ' reads it there.
                .DataPropertyName = dg.Columns(3).DataPropertyName
                .HeaderText = "Satuan"
                ' Each allowed value comes from one query read row by row through dr. A bound
                ' value missing from Items makes the grid raise DataError, which dg_DataError
                ' reports.
                cari("select * from " & tblbarangsatuan)
                Do While dr.Read
                    ' AddRange takes a ParamArray, so passing one field value adds a single item.
                    .Items.AddRange(dr("kode_satuan"))
                Loop
            End With
            ' dr is closed after each list, before the next cari.
            dr.Close()

            With Columnbox2
                .Name = "kdmrk"
                .Items.Clear()
                .DisplayIndex = 4
                .DataPropertyName = dg.Columns(4).DataPropertyName
                .HeaderText = "Merek"
                cari("select * from " & tblbarangmerek)
                Do While dr.Read
                    .Items.AddRange(dr("kode_merek"))
                Loop
            End With
            dr.Close()

            With Columnbox3
                .Name = "kdjns"
                .Items.Clear()
                .DisplayIndex = 5
                .DataPropertyName = dg.Columns(5).DataPropertyName
                .HeaderText = "Jenis"
                cari("select * from " & tblbarangjenis)
                Do While dr.Read
                    .Items.AddRange(dr("kode_jenis"))
                Loop
            End With
            dr.Close()

            With Columnbox4
                .Name = "kdsplr"
                .Items.Clear()
                .Width = 100
                .DisplayIndex = 2
                ' The supplier combo edits hidden column 8's field and is placed at display
                ' position 2.
                .DataPropertyName = dg.Columns(8).DataPropertyName
                .HeaderText = "Kode Supplier"
                cari("select * from " & tblsupplier)
                Do While dr.Read
                    .Items.AddRange(dr("kode_supplier"))
                Loop
            End With
            dr.Close()

            'ColumnBox2 ColumnBox3 ColumnBox4
            dg.Columns.Add(ColumnBox)
            dg.Columns.Add(Columnbox2)
            dg.Columns.Add(Columnbox3)
            dg.Columns.Add(Columnbox4)
        End With
    End Sub
    ''' <summary>
    ''' Expects six columns and adds no combos, so check_data reads every supplier cell directly.
    ''' </summary>
    Public Sub settingsplr()
        With dg
            .Columns(0).HeaderText = "Kode Supplier"
            .Columns(1).HeaderText = "Nama Supplier"
            .Columns(2).HeaderText = "Alamat"
            .Columns(3).HeaderText = "Kota"
            .Columns(4).HeaderText = "No Telp"
            .Columns(5).HeaderText = "NPWP"
            dg.Columns(4).DefaultCellStyle.Format = "0"
            dg.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            dg.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(0).Width = 100
            .Columns(1).Width = 200
            .Columns(3).Width = 100
            .Columns(4).Width = 110
            .Columns(5).Width = 150
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' The code column is not typed by hand; new rows get their code from tambah_no.
            .Columns(0).ReadOnly = True
            .ClearSelection()   '' hilangkan blok row ketika load
        End With
    End Sub
    ''' <summary>
    ''' Six columns with no combos; check_data treats them like the supplier columns.
    ''' </summary>
    Public Sub settingplgn()
        With dg
            .Columns(0).HeaderText = "Kode Pelanggan"
            .Columns(1).HeaderText = "Barcode"
            .Columns(2).HeaderText = "No KTP"
            .Columns(3).HeaderText = "Nama Pelanggan"
            .Columns(4).HeaderText = "Alamat"
            .Columns(5).HeaderText = "No Telp"
            dg.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            dg.Columns(4).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(0).Width = 100
            .Columns(1).Width = 150
            .Columns(2).Width = 100
            .Columns(3).Width = 200
            .Columns(5).Width = 110
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(0).ReadOnly = True
            .ClearSelection()   '' hilangkan blok row ketika load
        End With
    End Sub
    ''' <summary>
    ''' Expects twelve base columns. Gender, religion and status (9–11) are hidden and replaced by
    ''' combos with fixed item lists, which are appended at indices 12–14.
    ''' </summary>
    Public Sub settingpgwi()
        ' A removed column still points at its old grid, so each setting builds new combo columns.
        ColumnBox = New DataGridViewComboBoxColumn : Columnbox2 = New DataGridViewComboBoxColumn : Columnbox3 = New DataGridViewComboBoxColumn
        With dg
            .Columns(0).HeaderText = "No KTP"
            .Columns(1).HeaderText = "Nama"
            .Columns(2).HeaderText = "Alamat"
            .Columns(3).HeaderText = "Kota"
            .Columns(4).HeaderText = "Provinsi"
            .Columns(5).HeaderText = "Kode Pos"
            .Columns(6).HeaderText = "No Telp"
            .Columns(7).HeaderText = "Tempat Lahir"
            .Columns(8).HeaderText = "Tanggal Lahir"
            .Columns(9).HeaderText = "Jenis Kelamin"
            .Columns(10).HeaderText = "Agama"
            .Columns(11).HeaderText = "Status"

            dg.Columns(1).DefaultCellStyle.Format = "0"
            dg.Columns(5).DefaultCellStyle.Format = "0"
            dg.Columns(6).DefaultCellStyle.Format = "0"
            .Columns(0).Width = 100
            .Columns(1).Width = 200
            .Columns(2).Width = 350
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 70
            .Columns(6).Width = 110
            .Columns(7).Width = 110
            .Columns(8).Width = 100
            .Columns(9).Width = 100
            .Columns(10).Width = 100
            .Columns(11).Width = 100

            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' Column 8 is the birth date, which check_data converts through tanggal.
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(9).Visible = False
            .Columns(10).Visible = False
            .Columns(11).Visible = False

            .ClearSelection()

            With ColumnBox
                .Items.Clear()
                .DisplayIndex = 9
                .Width = 100
                ' The field name is set directly rather than copied, so in bound mode the combo
                ' edits the jenis_kelamin field of dt.
                .DataPropertyName = "jenis_kelamin"
                .HeaderText = "Jenis Kelamin"
                .Name = "jk"
                ' Only these values can be chosen; a stored value outside the list raises
                ' DataError.
                .Items.Add("Laki-Laki")
                .Items.Add("Perempuan")
            End With

            With Columnbox2
                .Items.Clear()
                .DisplayIndex = 10
                .Width = 90
                .DataPropertyName = "agama"
                .HeaderText = "Agama"
                .Name = "agama"
                .Items.Add("Islam")
                .Items.Add("Kristen")
                .Items.Add("Budha")
                .Items.Add("Katolik")
                .Items.Add("Hindu")
                .Items.Add("Konghucu")
            End With

            With Columnbox3
                .Items.Clear()
                .DisplayIndex = 11
                .Width = 110
                .DataPropertyName = "status"
                .HeaderText = "Status"
                .Name = "stts"
                .Items.Add("Menikah")
                .Items.Add("Belum Menikah")
                .Items.Add("Janda")
                .Items.Add("Duda")
            End With
            ' Appended after the twelve base columns, so check_data finds them at indices 12, 13
            ' and 14.
            dg.Columns.Add(ColumnBox)
            dg.Columns.Add(Columnbox2)
            dg.Columns.Add(Columnbox3)
        End With
    End Sub

    Private Sub FrmMasterData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' bnd must exist before bdd sets its DataSource.
        kon()
        bnd = New BindingSource
    End Sub
    ''' <summary>
    ''' In mode "2" the grid and bnd share dt, so Button7's save of bnd.DataSource covers the grid's
    ''' edits. Mode "1" unbinds the grid, because RowCount can only be set on an unbound grid.
    ''' </summary>
    Sub bdd()
        If TextBox3.Text = "2" Then
            dg.DataSource = dt
            bnd.DataSource = dt
            ' Unbinding leaves no column to colour until bru builds them.
            dg.Columns(0).DefaultCellStyle.ForeColor = Color.Blue
        ElseIf TextBox3.Text = "1" Then
            dg.DataSource = Nothing
        End If
    End Sub
    Private Function amankan(ByVal nilai As Object) As String
        ' Concatenating with "" turns Nothing into empty text. Backslashes and single quotes are
        ' then doubled, so Toko 'A' becomes Toko ''A'' inside a quoted SQL literal.
        Return ("" & nilai).Replace("\", "\\").Replace("'", "''")
    End Function
    ''' <summary>
    ''' Returns " LIMIT n" to append to a search query, or "" when the limit box is unchecked.
    ''' </summary>
    Function cek_limit()
        If CheckBox1.Checked = True Then
            Dim jml As Integer
            ' A failed parse leaves jml at 0, so text such as "abc" gives " LIMIT 0" and an empty
            ' result.
            Integer.TryParse(TextBox4.Text, jml)
            cek_limit = " LIMIT " & jml
        Else : cek_limit = ""
        End If
    End Function
    Sub tampilbrg()
        ' With "kopi" searched and a limit of 10 this ends in "WHERE nama_barang LIKE '%kopi%'
        ' LIMIT 10". settingbrg must run after bdd, because it indexes the columns generated by
        ' binding.
        lihatdt("SELECT * FROM " & tblbarang & " WHERE nama_barang LIKE '%" & amankan(TextBox1.Text) & "%'" & cek_limit)
        bdd()
        settingbrg()
    End Sub
    Sub tampilsplr()
        ' Same query, bind and style order as tampilbrg, searching nama_supplier.
        lihatdt("SELECT * FROM " & tblsupplier & " WHERE nama_supplier LIKE '%" & amankan(TextBox1.Text) & "%'" & cek_limit)
        bdd()
        settingsplr()
    End Sub
    Sub tampilpgwi()
        ' Searches the nama field; settingpgwi then adds the three fixed-list combos.
        lihatdt("SELECT * FROM " & tblpegawai & " WHERE nama LIKE '%" & amankan(TextBox1.Text) & "%'" & cek_limit)
        bdd()
        settingpgwi()
    End Sub
    Sub tampilplgn()
        ' Searches the nama field of the customer table.
        lihatdt("SELECT * FROM " & tblpelanggan & " WHERE nama LIKE '%" & amankan(TextBox1.Text) & "%'" & cek_limit)
        bdd()
        settingplgn()
    End Sub
    Sub cek_nama()
        ' The report button stays disabled unless the kind is items or customers; an unknown code
        ' also leaves the title unchanged.
        Button1.Enabled = False
        If TextBox2.Text = "brg" Then
            Me.Text = "Data Barang"
            Label5.Text = "Daftar Barang"
            Button1.Enabled = True
        End If
        If TextBox2.Text = "splr" Then
            Me.Text = "Data Supplier"
            Label5.Text = "Daftar Supplier"
        End If
        If TextBox2.Text = "pgwi" Then
            Me.Text = "Data Pegawai"
            Label5.Text = "Daftar Pegawai"
        End If
        If TextBox2.Text = "plgn" Then
            Me.Text = "Data Pelanggan"
            Label5.Text = "Daftar Pelanggan"
            Button1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Numbers every grid row from the highest code number: row i gets highest + i + 1, padded to
    ''' seven digits after the prefix. With BRG0000041 the highest and two rows this gives BRG0000042
    ''' and BRG0000043.
    ''' </summary>
    Sub tambah_no(ByVal dpn As String, ByVal kd As String, ByVal tbl As String)
        ''' pengurutan auto number
        Dim nomor As String = nomortertinggi(dpn, kd, tbl)
        Dim nol As String
        Dim i As Integer = 0
        ' Every row already in the grid is numbered again on each call, so unsaved new rows always
        ' carry consecutive codes following the highest one.
        Do While i <= (dg.RowCount - 1)
            ' nomor is text. nomor + 1 adds numerically and stores the digits back as text, so Len
            ' gives the digit count.
            nomor = nomor + 1
            ' The padding brings the digits up to seven, so 42 gets "00000" and becomes 0000042.
            If Len(nomor) = 1 Then
                nol = "000000"
            End If
            If Len(nomor) = 2 Then
                nol = "00000"
            End If
            If Len(nomor) = 3 Then
                nol = "0000"
            End If
            If Len(nomor) = 4 Then
                nol = "000"
            End If
            If Len(nomor) = 5 Then
                nol = "00"
            End If
            If Len(nomor) = 6 Then
                nol = "0"
            End If
            If Len(nomor) = 7 Then
                nol = ""
            End If
            ' Column 0 is read-only only for the user; code can still write it.
            dg.Item(0, i).Value = dpn & nol & nomor
            i += 1
        Loop
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Each keystroke in the search box reloads the list.
        Button4.PerformClick()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The mode is set to "2" before loading so bdd binds the result. Clearing the columns
        ' drops the combos of the previous setting; otherwise the new combos would be appended
        ' after them and the indices used by check_data would shift.
        TextBox3.Text = "2"
        dg.Columns.Clear()
        dg.AutoGenerateColumns = True
        If TextBox2.Text = "brg" Then
            tampilbrg()
        End If
        If TextBox2.Text = "splr" Then
            tampilsplr()
        End If
        If TextBox2.Text = "pgwi" Then
            tampilpgwi()
        End If
        If TextBox2.Text = "plgn" Then
            tampilplgn()
        End If
        Label4.Text = "Memperbaharui!"
    End Sub
    Sub bru()
        ''' jika masih belum ada data
        If dg.RowCount = 0 Then
            ' The combo columns outlive the unbinding, so the columns are built anew.
            dg.Columns.Clear()
            ''' menentukan jumlah kolom 
            If TextBox2.Text = "brg" Then
                ' ColumnCount makes plain text columns with no data field, and the setting method
                ' then gives them the same headers and combos as in bound mode.
                dg.ColumnCount = 9
                settingbrg()
            ElseIf TextBox2.Text = "splr" Then
                dg.ColumnCount = 6
                settingsplr()
            ElseIf TextBox2.Text = "pgwi" Then
                dg.ColumnCount = 12
                settingpgwi()
            ElseIf TextBox2.Text = "plgn" Then
                dg.ColumnCount = 6
                settingplgn()
            End If
        End If
    End Sub
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The order matters. The mode flag makes bdd unbind, bru builds the columns, a blank row
        ' is appended, and then codes are renumbered.
        TextBox3.Text = "1"
        dg.AutoGenerateColumns = False
        bdd()
        bru()
        Button9.Enabled = True
        Button6.Enabled = False
        ''' tambah baris ke grid
        dg.RowCount = dg.RowCount + 1
        ''' pengurutan kode
        If TextBox2.Text = "brg" Then
            tambah_no("BRG", "kode_barang", tblbarang)
        End If
        If TextBox2.Text = "splr" Then
            tambah_no("SPL", "kode_supplier", tblsupplier)
        End If
        If TextBox2.Text = "plgn" Then
            tambah_no("PLG", "kode_pelanggan", tblpelanggan)
        End If
        Label4.Text = "Tambah data baru!"
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The button's text is the mode flag. Leaving edit mode disables add, delete, save and
        ' cancel together.
        If Button5.Text = "Edit Mode" Then
            Button5.Text = "Lock Mode"
            dg.ReadOnly = False
            Button2.Enabled = True
            Button7.Enabled = True
            Label4.Text = "Edit Mode diaktifkan!"
        Else
            Button5.Text = "Edit Mode"
            dg.ReadOnly = True
            Button2.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False
            Button9.Enabled = False
            Label4.Text = "LOCK Mode diaktifkan!"
        End If
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If MsgBox("Apakah anda yakin ingin menghapus ini?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Notification") = MsgBoxResult.Yes Then
            ' In bound mode the row is deleted from the bound table, which takes it from the grid
            ' and reaches the database through Simpan; in mode "1" the new row is simply dropped.
            If TextBox3.Text = "2" Then
                ' DataBoundItem is typed Object, so Delete is resolved at run time on the bound
                ' row.
                dg.CurrentRow.DataBoundItem.Delete()
            Else
                dg.Rows.RemoveAt(dg.CurrentRow.Index)
            End If
        End If
    End Sub
    ''' <summary>
    ''' a1 to a12 hold the value fragments of one INSERT. hasil keeps the last literal made by
    ''' check_data.
    ''' </summary>
    Dim tbltujuan As String
    Dim a1 As String
    Dim a2 As String
    Dim a3 As String
    Dim a4 As String
    Dim a5 As String
    Dim a6 As String
    Dim a7 As String
    Dim a8 As String
    Dim a9 As String
    Dim a10 As String
    Dim a11 As String
    Dim a12 As String
    Dim hasil As String
    ''' <summary>
    ''' Returns one SQL literal for cell (nocol, norow), with a leading comma except for column 0,
    ''' so joining the columns gives a VALUES list. For a supplier row this gives 'SPL0000001' and
    ''' then ,'Toko A'.
    ''' </summary>
    Public Function check_data(ByVal nocol As Integer, ByVal norow As Integer) As String
        ' A cell holding Nothing stays Nothing here, and amankan turns it into ''.
        Dim isi As String = dg.Item(nocol, norow).Value
        Dim pemisah As String
        If nocol = 0 Then
            pemisah = ""
        Else : pemisah = ","
        End If
        '''' kondisi form barang
        If TextBox2.Text = "brg" Then
            '''char,number database
            If nocol = 6 Or nocol = 7 Then
                hasil = "'" & amankan(isi) & "'"
            ElseIf nocol = 3 Or nocol = 4 Or nocol = 5 Or nocol = 8 Then
                ' In mode "1" the user picks unit, brand, type and supplier in the combos at 9–12,
                ' so the hidden columns' own cells are skipped.
                If nocol = 3 Then
                    hasil = ("'" & amankan(dg.Item(9, norow).Value) & "'")
                End If
                If nocol = 4 Then
                    hasil = ("'" & amankan(dg.Item(10, norow).Value) & "'")
                End If
                If nocol = 5 Then
                    hasil = ("'" & amankan(dg.Item(11, norow).Value) & "'")
                End If
                ''''supplier
                If nocol = 8 Then
                    hasil = ("'" & amankan(dg.Item(12, norow).Value) & "'")
                End If
            Else
                hasil = "'" & amankan(isi) & "'"
            End If
        End If
        ''' kondisi form supplier
        If TextBox2.Text = "splr" Or TextBox2.Text = "plgn" Then
            hasil = "'" & amankan(isi) & "'"
        End If
        ''kondisi form pegawai
        If TextBox2.Text = "pgwi" Then
            If nocol = 0 Or nocol = 5 Then
                hasil = "'" & amankan(isi) & "'"
            ElseIf nocol = 9 Or nocol = 10 Or nocol = 11 Then
                ' Gender, religion and status are taken from the combos at 12–14.
                If nocol = 9 Then
                    hasil = ("'" & amankan(dg.Item(12, norow).Value) & "'")
                End If
                If nocol = 10 Then
                    hasil = ("'" & amankan(dg.Item(13, norow).Value) & "'")
                End If
                If nocol = 11 Then
                    hasil = ("'" & amankan(dg.Item(14, norow).Value) & "'")
                End If
            ElseIf nocol = 8 Then
                ' The date cell is converted through the DateTimePicker's Value (its Text takes only
                ' its own display format) and written as yyyy-MM-dd, the form MySQL takes for a DATE
                ' literal.
                tanggal.Value = dg.Item(8, norow).Value   ''' menampung data yang sudah
                hasil = "'" & Format(tanggal.Value.Date, "yyyy-MM-dd") & "'"
            Else
                hasil = "'" & amankan(isi) & "'"
            End If
        End If
        check_data = pemisah & hasil
    End Function
    ''' <summary>
    ''' Used only by check_data for date conversion.
    ''' </summary>
    Dim tanggal As New DateTimePicker
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        ' The target table follows the kind code. It is compared with the table names below to
        ' decide how many columns to send.
        If TextBox2.Text = "brg" Then
            tbltujuan = tblbarang
        End If
        If TextBox2.Text = "splr" Then
            tbltujuan = tblsupplier
        End If
        If TextBox2.Text = "pgwi" Then
            tbltujuan = tblpegawai
        End If
        If TextBox2.Text = "plgn" Then
            tbltujuan = tblpelanggan
        End If

        If MsgBox("Apakah anda yakin ingin menyimpan ini?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Notification") = MsgBoxResult.Yes Then
            Dim i As Integer = 0
            Try
                ' In mode "1" every grid row is new, so each one is inserted. A failing INSERT
                ' ends the loop, and rows inserted before it stay inserted. Once all are inserted,
                ' Batal shows the list again, so Baru never offers a saved row as new.
                If TextBox3.Text = "1" Then
                    ''' konfigurasi  kolom
                    Do While i <= (dg.RowCount - 1)
                        ' Columns past the sixth are set again for each table, so none stays from another one.
                        a7 = "" : a8 = "" : a9 = "" : a10 = "" : a11 = "" : a12 = ""
                        a1 = check_data(0, i)
                        a2 = check_data(1, i)
                        a3 = check_data(2, i)
                        a4 = check_data(3, i)
                        a5 = check_data(4, i)
                        a6 = check_data(5, i)
                        If tbltujuan = tblbarang Or tbltujuan = tblpegawai Then
                            a7 = check_data(6, i)
                            a8 = check_data(7, i)
                            a9 = check_data(8, i)
                            If tbltujuan = tblpegawai Then
                                a10 = check_data(9, i)
                                a11 = check_data(10, i)
                                a12 = check_data(11, i)
                            End If
                        End If
                        ' VALUES carries no column names, so the values follow the table's own
                        ' column order: six for suppliers and customers, nine for items and twelve
                        ' for employees.
                        exedb("INSERT into " & tbltujuan & " VALUES (" & a1 & a2 & a3 & a4 & a5 & a6 & a7 & a8 & a9 & a10 & a11 & a12 & ")")
                        i += 1
                    Loop
                    Button9.PerformClick()
                Else
                    ' Saving edits in bound mode depends on the main menu's CheckBox1 being
                    ' checked.
                    If FrmMenuUtama.CheckBox1.Checked = True Then
                        ' The row being edited reaches the bound table only when its edit ends.
                        dg.EndEdit() : BindingContext(bnd.DataSource).EndCurrentEdit()
                        ' The bound table is handed to da.Update.
                        da.Update(bnd.DataSource)
                    Else
                        MsgBox("Tidak mendapatkan akses!", MsgBoxStyle.Critical, "Notification")
                    End If
                End If
                Label4.Text = "Sukses disimpan!"
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Notification")
            End Try
        End If
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Reloading through Button4 restores mode "2" and drops any unsaved new rows along with
        ' the columns.
        Button4.PerformClick()
        Button9.Enabled = False
    End Sub
    Private Sub dg_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellClick
        ' Delete is enabled only in edit mode with rows present; a header click also counts as a
        ' click.
        If dg.RowCount <> 0 Then
            ' Button5's text is the mode flag, where "Lock Mode" means editing is on.
            If Button5.Text = "Lock Mode" Then
                Button6.Enabled = True
            End If
            If Button5.Text = "Edit Mode" Then
                Button6.Enabled = False
            End If
        End If
    End Sub
    ''' baris tetap
    Private Sub dg_RowStateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowStateChangedEventArgs) Handles dg.RowStateChanged
        ' This fires on every row state change, such as selection, so the count is refreshed
        ' often.
        Label3.Text = dg.RowCount
    End Sub
    Private Sub dg_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dg.DataError
        ' Handling the event replaces the grid's default error dialog with this message for any
        ' cell value it cannot convert or match.
        MsgBox("Format Yang anda masukan salah!", MsgBoxStyle.Critical, "Notification")
    End Sub
    Private Sub dg_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellEndEdit
        Label4.Text = "Mengganti Isi"
    End Sub
    Private Sub dg_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles dg.RowsRemoved
        Label4.Text = "Menghapus baris " & e.RowIndex.ToString
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Select Case CheckBox1.Checked
            Case True
                TextBox4.Enabled = True
            Case Else
                TextBox4.Enabled = False
        End Select
        ' The list is reloaded so the query gains or loses its LIMIT.
        Button4.PerformClick()
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        ' Clearing the box does not reload. The Leave handler then writes "0", which fires this
        ' handler and reloads with LIMIT 0 if the limit is on.
        If TextBox4.TextLength <> 0 Then
            Button4.PerformClick()
        End If
    End Sub

    Private Sub TextBox4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.Leave
        If TextBox4.TextLength = 0 Then
            TextBox4.Text = "0"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The report form receives the current search text and the value "2" before printlaporan
        ' is called.
        FrmMenuUtama.ambil_form(FrmLaporan)
        FrmLaporan.TextBox1.Text = TextBox1.Text
        FrmLaporan.TextBox2.Text = "2"
        FrmLaporan.printlaporan()
    End Sub

End Class
