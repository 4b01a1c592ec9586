''' <summary>
''' The users who may log in; menyimpan lets a user save changes to existing master data.
''' </summary>
Public Class FrmManagemenUser
    Inherits FrmTabel

    Public Sub New()
        Text = "Managemen Pengguna"
    End Sub

    Protected Overrides Function tabel() As String
        Return tbluser
    End Function
End Class
