' Main menu window that works as a shell. Most menu items embed another form into Panel2 through
' ambil_form, while the supporting-data items open modal dialogs instead. Before embedding a form,
' the master-data and history items prepare it: they set FrmMasterData's TextBox2 code or call
' FrmRiwayatTransaksi.bukals. A timer keeps the clock, the database server label and FrmKasir's
' host and date fields current. Closing the window shows FrmMasuk again.
Imports System.Net

Public Class FrmMenuUtama

    ''' <summary>
    ''' Panel2 is cleared first so only one embedded form is visible at a time. Clear removes the
    ''' previous form without disposing it, so the same default instance can be embedded again
    ''' later. TopLevel must be False before Add, because WinForms rejects adding a top-level form
    ''' as a child control. Label1 then takes the embedded form's caption as the page heading.
    ''' </summary>
    Public Sub ambil_form(ByVal frm As Form)
        Panel2.Controls.Clear()
        frm.TopLevel = False
        Panel2.Controls.Add(frm)
        frm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frm.Dock = DockStyle.Fill
        frm.Show()
        Label1.Text = frm.Text
    End Sub

    ''' <summary>
    ''' The close is not cancelled. FrmMasuk's default instance is shown again while this window
    ''' goes away.
    ''' </summary>
    Private Sub FrmMenuUtama_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FrmMasuk.Show()
    End Sub

    Private Sub DataBarangToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataBarangToolStripMenuItem.Click
        ' The order matters: the code goes into TextBox2 before cek_nama runs. Button4 is clicked
        ' only after ambil_form has shown the form, because PerformClick raises Click only when
        ' the button is visible and enabled. The other master-data items follow the same sequence
        ' with their own codes.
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

        ' All three supporting-data items open the same FrmDataPendukung default instance, so the
        ' caption set here is the only thing that differs between them. ShowDialog blocks until
        ' the dialog closes and does not touch Panel2.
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
        Me.Close()

    End Sub

    Private Sub PenjualanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PenjualanToolStripMenuItem.Click

    End Sub

    Private Sub KasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KasToolStripMenuItem.Click

        ' Each history item passes a number and caption to bukals before embedding. Kas uses 3,
        ' Stok 4, Retur 2, Pembelian 1, Harian 5 and Bulanan 6.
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

    Private Sub FrmMenuUtama_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The title combines the assembly title, the product version and this machine's host name
        ' from Dns.GetHostName.
        Me.Text = My.Application.Info.Title & "  Versi " & Application.ProductVersion & "  PC " & Dns.GetHostName


        ToolStripStatusLabel3.Text = Application.StartupPath
    End Sub

    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel1.Click

    End Sub

    Private Sub KasirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KasirToolStripMenuItem.Click

        ambil_form(FrmKasir)

        ' The guard avoids setting SelectedIndex 0 on an empty list, which would throw
        ' ArgumentOutOfRangeException.
        If FrmKasir.ComboBox1.Items.Count > 0 Then FrmKasir.ComboBox1.SelectedIndex = 0

        ' The store name and address come from the user settings and are copied into FrmKasir
        ' every time the cashier item is opened.
        FrmKasir.Label4.Text = My.Settings.NamaToko
        FrmKasir.Label5.Text = My.Settings.Alamat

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

    ''' <summary>
    ''' Shown fires only on the first display, so this status text reflects CheckBox1 as it was
    ''' then. Later changes to the checkbox are not written here.
    ''' </summary>
    Private Sub FrmMenuUtama_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Select Case CheckBox1.Checked

            Case False

                Me.ToolStripStatusLabel5.Text = "Tidak dapat menyimpan"

            Case True

                Me.ToolStripStatusLabel5.Text = "Dapat Menyimpan"

        End Select

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    ''' <summary>
    ''' FrmKasir's fields are refreshed on every tick even when that form is not embedded. The clock
    ''' label includes seconds, so how often it updates depends on the timer interval. Month names
    ''' follow the current culture's formatting.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        FrmKasir.TextBox4.Text = System.Net.Dns.GetHostName
        FrmKasir.TextBox3.Text = Format(Now, "dd MMMM yyyy")

        Label4.Text = Format(Now, "HH:mm:ss dd-MMMM-yyyy")
        Label5.Text = My.Settings.dbServer


    End Sub

    Private Sub HarianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HarianToolStripMenuItem.Click
        FrmRiwayatTransaksi.bukals(5, "Info Penjualan Harian")
        ambil_form(FrmRiwayatTransaksi)
    End Sub

    Private Sub BulananToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BulananToolStripMenuItem.Click
        FrmRiwayatTransaksi.bukals(6, "Info Penjualan Bulanan")
        ambil_form(FrmRiwayatTransaksi)

    End Sub

End Class
