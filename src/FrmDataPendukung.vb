''' <summary>
''' Satuan, Jenis or Merek Barang: FrmMenuUtama's Text picks the table.
''' </summary>
Public Class FrmDataPendukung
    Inherits FrmTabel

    Protected Overrides Function tabel() As String
        Select Case Text
            Case "Satuan Barang" : Return tblbarangsatuan
            Case "Jenis Barang" : Return tblbarangjenis
            Case Else : Return tblbarangmerek
        End Select
    End Function
End Class
