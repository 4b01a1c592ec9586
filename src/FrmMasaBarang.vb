''' <summary>
''' The date until which each goods code may be sold. A code that tblbarang does not hold is refused.
''' </summary>
Public Class FrmMasaBarang
    Inherits FrmTabel

    Public Sub New()
        Text = "Masa Berlaku Barang"
    End Sub

    Protected Overrides Function tabel() As String
        Return tblmasabarang
    End Function

    Protected Overrides Function periksa(ByVal isi As DataTable) As Boolean
        For Each baris As DataRow In isi.Rows
            If baris.RowState = DataRowState.Added Or baris.RowState = DataRowState.Modified Then
                If Not ada(tblbarang, "kode_barang", baris("kode_barang")) Then
                    MsgBox("Kode barang " & baris("kode_barang") & " tidak ditemukan!", MsgBoxStyle.Critical, "Notification")
                    Return False
                End If
            End If
        Next
        Return True
    End Function
End Class
