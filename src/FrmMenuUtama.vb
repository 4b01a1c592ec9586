''' <summary>
''' Hosts the main menu window and shows one child screen at a time inside Panel2, with that
''' screen's caption in Label1. Each menu handler first prepares the target form: it writes a code
''' into FrmMasterData.TextBox2, passes a mode number to FrmRiwayatTransaksi.bukals, or sets the
''' caption of FrmDataPendukung. The handler then either embeds the form through ambil_form or opens
''' it as a modal dialog. Closing this window brings FrmMasuk back. A timer keeps the clock and host
''' fields on this form and on FrmKasir current.
''' </summary>
Public Class FrmMenuUtama
    ''' <summary>
    ''' Clearing Panel2 first removes any previously embedded form, so the panel holds at most one
    ''' child. TopLevel must be False before Add, because Windows Forms rejects adding a top-level
    ''' form as a child control.
    ''' </summary>
    Public Sub ambil_form(ByVal frm As Form)
        Panel2.Controls.Clear()

        frm.TopLevel = False
        Panel2.Controls.Add(frm)
        ' Removing the border and docking to Fill makes the child cover the whole panel and resize
        ' with it.
        frm.FormBorderStyle = FormBorderStyle.None
        frm.Dock = DockStyle.Fill

        frm.Show()

        ' The header shows the child's Text as it is when embedded, so a caption set before this
        ' call appears here.
        Label1.Text = frm.Text

    End Sub


    ''' <summary>
    ''' This runs for every close, including the Keluar menu item, so FrmMasuk is shown again
    ''' whenever the menu closes.
    ''' </summary>
    Private Sub FrmMenuUtama_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FrmMasuk.Show()
    End Sub

    Private Sub DataBarangToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataBarangToolStripMenuItem.Click
        ' The four master-data entries differ only in the code written here ("brg", "splr",
        ' "pgwi", "plgn"). The order matters: the code is set, cek_nama runs, the form is
        ' embedded, and only then is Button4 clicked on the visible form.
        FrmMasterData.TextBox2.Text = "brg"
        FrmMasterData.cek_nama()
        ambil_form(FrmMasterData)
        FrmMasterData.Button4.PerformClick()

    End Sub

    Private Sub DataSupplierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataSupplierToolStripMenuItem.Click
        FrmMasterData.TextBox2.Text = "splr"
        FrmMasterData.cek_nama()
        ambil_form(FrmMasterData)
        FrmMasterData.Button4.PerformClick()
    End Sub

    Private Sub DataPegawaiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataPegawaiToolStripMenuItem.Click
        FrmMasterData.TextBox2.Text = "pgwi"
        FrmMasterData.cek_nama()
        ambil_form(FrmMasterData)
        FrmMasterData.Button4.PerformClick()
    End Sub

    Private Sub SatuanBarangToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SatuanBarangToolStripMenuItem.Click
        ' Satuan, Jenis and Merek share FrmDataPendukung and differ only in its caption.
        ' ShowDialog blocks this menu until the dialog closes.
        FrmDataPendukung.Text = "Satuan Barang"
        FrmDataPendukung.ShowDialog()
    End Sub

    Private Sub JenisBarangToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JenisBarangToolStripMenuItem.Click
        FrmDataPendukung.Text = "Jenis Barang"
        FrmDataPendukung.ShowDialog()
    End Sub

    Private Sub MerekBarangToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MerekBarangToolStripMenuItem.Click
        FrmDataPendukung.Text = "Merek Barang"
        FrmDataPendukung.ShowDialog()
    End Sub

    Private Sub MasaBerlakuBarangToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MasaBerlakuBarangToolStripMenuItem.Click
        FrmMasaBarang.ShowDialog()
    End Sub

    Private Sub PembelianBarangToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PembelianBarangToolStripMenuItem.Click
        ambil_form(FrmPembelianBrg)
    End Sub

    Private Sub PengembalianBarangToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PengembalianBarangToolStripMenuItem.Click
        ambil_form(FrmReturBrg)
    End Sub

    Private Sub KeluarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeluarToolStripMenuItem.Click
        ' Close raises FormClosing, which shows FrmMasuk again.
        Me.Close()
    End Sub

    Private Sub TransaksiToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransaksiToolStripMenuItem1.Click

    End Sub

    Private Sub PenjualanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PenjualanToolStripMenuItem.Click
        ' bukals is called before embedding so that any state it sets exists when the form
        ' appears. The report entries use modes 1 Pembelian, 2 Retur, 3 Kas, 4 Stok, 5 Harian and
        ' 6 Bulanan.
        FrmRiwayatTransaksi.bukals(3, "Info Kas")
        ambil_form(FrmRiwayatTransaksi)
    End Sub

    Private Sub StokToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StokToolStripMenuItem.Click
        FrmRiwayatTransaksi.bukals(4, "Info Stok")
        ambil_form(FrmRiwayatTransaksi)
    End Sub

    Private Sub ReturToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReturToolStripMenuItem.Click
        FrmRiwayatTransaksi.bukals(2, "Info Retur")
        ambil_form(FrmRiwayatTransaksi)
    End Sub

    Private Sub PembelianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PembelianToolStripMenuItem.Click
        FrmRiwayatTransaksi.bukals(1, "Info Pembelian")
        ambil_form(FrmRiwayatTransaksi)
    End Sub

    Private Sub FrmMenuUtama_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The title joins the assembly title, the product version and this machine's host name.
        ' The status bar shows the executable's startup folder.
        Me.Text = My.Application.Info.Title + "  Versi " + Application.ProductVersion + "  PC " + System.Net.Dns.GetHostName

        ToolStripStatusLabel3.Text = Application.StartupPath
    End Sub

    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel1.Click

    End Sub

    Private Sub KasirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KasirToolStripMenuItem.Click
        ' FrmKasir's date, time and host fields are filled by Timer1_Tick, not here.
        ambil_form(FrmKasir)
    End Sub

    Private Sub DataPelangganToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataPelangganToolStripMenuItem.Click
        FrmMasterData.TextBox2.Text = "plgn"
        FrmMasterData.cek_nama()
        ambil_form(FrmMasterData)
        FrmMasterData.Button4.PerformClick()
    End Sub

    Private Sub TambahPenggunaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TambahPenggunaToolStripMenuItem.Click
        ambil_form(FrmManagemenUser)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub FrmMenuUtama_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Shown fires once, on first display, so this status text reflects CheckBox1 only at that
        ' moment. Later toggles do not change it, because the CheckedChanged handler does nothing.
        Select Case CheckBox1.Checked
            Case False
                ToolStripStatusLabel5.Text = "Tidak dapat menyimpan"
            Case True
                ToolStripStatusLabel5.Text = "Dapat Menyimpan"
            Case Else

        End Select
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick writes into FrmKasir's default instance whether or not it is embedded. Label5
        ' shows the dbServer value from the application settings.
        FrmKasir.TextBox4.Text = System.Net.Dns.GetHostName
        FrmKasir.TextBox3.Text = Format(Now, "dd MMMM yyyy")
        FrmKasir.TextBox43.Text = Format(Now, "HH:mm:ss")
        Label4.Text = Format(Now, "HH:mm:ss dd-MMMM-yyyy")
        Label5.Text = My.Settings.dbServer
    End Sub

    Private Sub HarianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HarianToolStripMenuItem.Click
        ' Modes 5 and 6 select the daily and monthly sales views that follow the same
        ' prepare-then-embed order.
        FrmRiwayatTransaksi.bukals(5, "Info Penjualan Harian")
        ambil_form(FrmRiwayatTransaksi)
    End Sub

    Private Sub BulananToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BulananToolStripMenuItem.Click
        FrmRiwayatTransaksi.bukals(6, "Info Penjualan Bulanan")
        ambil_form(FrmRiwayatTransaksi)
    End Sub
End Class
