<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts on an emptied database holding only the first login admin / admin, and
''' closes the forms it opened.
''' </summary>
Public MustInherit Class Uji
    Implements IDisposable

    Friend ReadOnly Property F As DRANOVAN.My.MyProject.MyForms
        Get
            Return DRANOVAN.My.MyProject.Forms
        End Get
    End Property

    Protected Sub New()
        For Each tabel In {tblbarang, tblbarangsatuan, tblbarangmerek, tblbarangjenis, tblsupplier, tblpegawai, tblpelanggan, tblbeli, tblbelidetail, tblretur, tblreturdetail, tbljual, tbljualdetail, tblkas, tblstok, tbluser, tblmasabarang}
            exedb("DELETE FROM " & tabel)
        Next
        exedb("INSERT INTO tbluser VALUES ('admin', 'admin', 1)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
            f.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Runs aksi, answering every message box it opens with the button pilih (or OK), and
    ''' returns the messages in the order they came.
    ''' </summary>
    Protected Function jawab(ByVal aksi As Action, Optional ByVal pilih As String = "Yes") As List(Of String)
        Dim pesan As New List(Of String)
        Dim pewaktu As New Timer With {.Interval = 50}
        AddHandler pewaktu.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
                                         Dim tombol = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = pilih OrElse b.Text.Replace("&", "") = "OK")
                                         If tombol IsNot Nothing Then
                                             ' Mono's message box keeps its text in msgbox_text.
                                             Dim teks = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                             pesan.Add(If(teks Is Nothing, f.Text, teks.GetValue(f)))
                                             tombol.PerformClick()
                                         End If
                                     Next
                                 End Sub
        pewaktu.Start()
        Try
            aksi()
        Finally
            pewaktu.Dispose()
        End Try
        Return pesan
    End Function

    ''' <summary>
    ''' Logs in through FrmMasuk as the program starts it.
    ''' </summary>
    Protected Sub masuk(ByVal id As String, ByVal sandi As String)
        F.FrmMasuk.Show()
        F.FrmMasuk.TextBox1.Text = id
        F.FrmMasuk.TextBox2.Text = sandi
        F.FrmMasuk.Button1.PerformClick()
    End Sub
End Class

Public Module Klik
    ''' <summary>
    ''' Clicks a grid cell as a user does: it becomes the current cell and CellClick is raised.
    ''' </summary>
    <Runtime.CompilerServices.Extension>
    Public Sub klik(ByVal dg As DataGridView, ByVal kolom As Integer, ByVal baris As Integer)
        dg.CurrentCell = dg(kolom, baris)
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dg, {New DataGridViewCellEventArgs(kolom, baris)})
    End Sub
End Module
