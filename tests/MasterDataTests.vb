''' <summary>
''' Drives the shared master-data form from the main menu for products, suppliers, employees and
''' customers. Each opening must set the form title and the menu caption, and put the expected first
''' code in the grid. Edits are typed straight into the grid: Button1 saves them, Button2 deletes
''' the selected row and Button4 reloads. The tables are then read back to confirm what was stored.
''' </summary>
Public Class MasterDataTests

    Sub New()
        Siapkan()
    End Sub

    <Fact>
    Sub Tiap_menu_master_membuka_daftarnya()
        Dim menu As New Dictionary(Of ToolStripMenuItem, String()) From {
            {F.FrmMenuUtama.DataBarangToolStripMenuItem, {"Data Barang", "B001"}},
            {F.FrmMenuUtama.DataSupplierToolStripMenuItem, {"Data Supplier", "S001"}},
            {F.FrmMenuUtama.DataPegawaiToolStripMenuItem, {"Data Pegawai", ""}},
            {F.FrmMenuUtama.DataPelangganToolStripMenuItem, {"Data Pelanggan", "UMUM"}}}
        jalankan("INSERT INTO tblpegawai VALUES ('P01', 'Ani')")
        ' No employee exists until P01 is inserted, so the empty expected code is replaced before
        ' the loop checks each list.
        menu(F.FrmMenuUtama.DataPegawaiToolStripMenuItem)(1) = "P01"
        For Each m In menu
            m.Key.PerformClick()
            Assert.Equal(m.Value(0), F.FrmMasterData.Text)
            Assert.Equal(m.Value(0), F.FrmMenuUtama.Label1.Text)
            Assert.Equal(m.Value(1), Kolom(F.FrmMasterData.DataGridView1, 0)(0))
        Next
    End Sub

    <Fact>
    Sub Barang_ditambah_diubah_dan_dihapus()
        F.FrmMenuUtama.DataBarangToolStripMenuItem.PerformClick()
        With F.FrmMasterData
            .DataGridView1.Rows.Add("B003", "Minyak", "LT", "J1", "M2", 14000, 16000)
            ' A blank row, as Mono's grid leaves where the user clicked into its new row, is passed over.
            .DataGridView1.Rows.Add()
            .DataGridView1(1, 0).Value = "Beras Pandan"
            ' After the save and reload only B001, B003 and B004 remain. Changing the second
            ' existing row's code therefore replaces that product, and the save makes the table
            ' match the grid.
            .DataGridView1(0, 1).Value = "B004"
            Assert.Empty(Pesan(Sub() .Button1.PerformClick()))
            .Button4.PerformClick()
            Assert.Equal({"B001", "B003", "B004"}, Kolom(.DataGridView1, 0))
            Assert.Equal("Beras Pandan", Kolom(.DataGridView1, 1)(0))
            .DataGridView1.CurrentCell = .DataGridView1(0, 2)
            .Button2.PerformClick()
            .Button4.PerformClick()
            Assert.Equal({"B001", "B003"}, Kolom(.DataGridView1, 0))
        End With
        ' The seventh cell of the added row is stored as harga_jual, with two decimals.
        Assert.Equal("Minyak|16000.00", Baris("SELECT nama_barang, harga_jual FROM tblbarang WHERE kode_barang='B003'"))
    End Sub

    <Fact>
    Sub Kode_kosong_ditolak()
        F.FrmMenuUtama.DataSupplierToolStripMenuItem.PerformClick()
        With F.FrmMasterData
            .DataGridView1.Rows.Add("S002", "Toko Baru")
            .DataGridView1.Rows.Add("", "Tanpa Kode")
            ' The blank code refuses the whole save, so the valid S002 row is not stored either
            ' and the count stays at 1.
            Assert.Equal({"Kode harus diisi"}, Pesan(Sub() .Button1.PerformClick()))
        End With
        Assert.Equal("1", Baris("SELECT COUNT(*) FROM tblsupplier"))
    End Sub

End Class
