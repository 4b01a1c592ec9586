Imports MySql.Data.MySqlClient
''' <summary>
''' The database layer every form calls: one connection to the dranovan database on the server in
''' My.Settings.dbServer, the reader dr, the table dt with its adapter da, and the table names.
''' Values go into new SQL as parameters @p0, @p1 ... in the order they are passed.
''' </summary>
Module Koneksi
    Public conn As MySqlConnection
    Public dr As MySqlDataReader
    Public dt As DataTable
    Public da As MySqlDataAdapter
    Public bnd As BindingSource

    Public tblbarang As String = "tblbarang"
    Public tblbarangsatuan As String = "tblbarangsatuan"
    Public tblbarangmerek As String = "tblbarangmerek"
    Public tblbarangjenis As String = "tblbarangjenis"
    Public tblsupplier As String = "tblsupplier"
    Public tblpegawai As String = "tblpegawai"
    Public tblpelanggan As String = "tblpelanggan"
    Public tblbeli As String = "tblbeli"
    Public tblbelidetail As String = "tblbelidetail"
    Public tblretur As String = "tblretur"
    Public tblreturdetail As String = "tblreturdetail"
    Public tbljual As String = "tbljual"
    Public tbljualdetail As String = "tbljualdetail"
    Public tblkas As String = "tblkas"
    Public tblstok As String = "tblstok"
    Public tbluser As String = "tbluser"
    Public tblmasabarang As String = "tblmasabarang"

    Sub kon()
        If conn Is Nothing Then
            conn = New MySqlConnection("server=" & My.Settings.dbServer & ";database=dranovan;user id=dranovan;password=dranovan;charset=utf8")
        End If
        If conn.State <> ConnectionState.Open Then conn.Open()
    End Sub

    Function perintah(ByVal sql As String, ByVal nilai() As Object) As MySqlCommand
        kon()
        ' A reader left open would block the next command on the one connection.
        If dr IsNot Nothing AndAlso Not dr.IsClosed Then dr.Close()
        perintah = New MySqlCommand(sql, conn)
        For n As Integer = 0 To nilai.Length - 1
            perintah.Parameters.AddWithValue("@p" & n, nilai(n))
        Next
    End Function

    Sub cari(ByVal sql As String, ByVal ParamArray nilai() As Object)
        dr = perintah(sql, nilai).ExecuteReader()
    End Sub

    ''' <summary>
    ''' Fills a new table through a new adapter whose command builder writes its added, changed and
    ''' removed rows back with adapter.Update.
    ''' </summary>
    Function ambildt(ByVal sql As String, ByRef adapter As MySqlDataAdapter, ByVal ParamArray nilai() As Object) As DataTable
        adapter = New MySqlDataAdapter(perintah(sql, nilai))
        Dim pembangun As New MySqlCommandBuilder(adapter)
        ambildt = New DataTable
        adapter.Fill(ambildt)
    End Function

    Sub lihatdt(ByVal sql As String, ByVal ParamArray nilai() As Object)
        dt = ambildt(sql, da, nilai)
    End Sub

    Sub exedb(ByVal sql As String, ByVal ParamArray nilai() As Object)
        perintah(sql, nilai).ExecuteNonQuery()
    End Sub

    Function jointbl(ByVal tabel As String, ByVal dari As String, ByVal kolom As String) As String
        Return " JOIN " & tabel & " ON " & tabel & "." & kolom & " = " & dari & "." & kolom
    End Function

    ''' <summary>
    ''' The first column of the first row the query returns.
    ''' </summary>
    Function ambilnilai(ByVal sql As String, ByVal ParamArray nilai() As Object) As Object
        Return perintah(sql, nilai).ExecuteScalar()
    End Function

    Function ada(ByVal tabel As String, ByVal kolom As String, ByVal nilai As Object) As Boolean
        Return ambilnilai("SELECT COUNT(*) FROM " & tabel & " WHERE " & kolom & " = @p0", nilai) > 0
    End Function
End Module
