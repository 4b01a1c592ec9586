Imports MySql.Data.MySqlClient
''' <summary>
''' A table shown in a grid where rows are added, changed and removed, and Simpan writes them.
''' FrmDataPendukung, FrmMasaBarang and FrmManagemenUser are this form over their own tables. It
''' keeps its own adapter, so FrmMasterData's da and dt stay as they were.
''' </summary>
Public Class FrmTabel
    Private daTabel As MySqlDataAdapter

    Protected Overridable Function tabel() As String
        Return ""
    End Function

    ''' <summary>
    ''' Checks the rows before they are written; False writes nothing.
    ''' </summary>
    Protected Overridable Function periksa(ByVal isi As DataTable) As Boolean
        Return True
    End Function

    Sub tampil()
        dg.DataSource = ambildt("SELECT * FROM " & tabel(), daTabel)
    End Sub

    ' A dialog is hidden, not closed, between openings, so the rows are read at every showing.
    Private Sub FrmTabel_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then tampil()
    End Sub

    ' Rows are added and removed through the bound table, which the grid follows.
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        dg.DataSource.Rows.Add()
        dg.CurrentCell = dg(0, dg.RowCount - 1)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If dg.CurrentRow IsNot Nothing Then dg.CurrentRow.DataBoundItem.Delete()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The row being edited reaches the table only when its edit ends.
        dg.EndEdit() : BindingContext(dg.DataSource).EndCurrentEdit()
        Try
            If periksa(dg.DataSource) Then
                daTabel.Update(dg.DataSource)
                MsgBox("Sukses disimpan!", MsgBoxStyle.Information, "Notification")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Notification")
        End Try
    End Sub
End Class
