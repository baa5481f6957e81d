''' <summary>
''' Exercises the shared supporting-data dialog and the product expiry screen, each opened through
''' its main-menu item and driven by its grid and buttons. Each call to Dialog is given the menu
''' click first, then the checks that run while the dialog is open. The tests check what the grid
''' shows when the dialog opens and what the tables hold after saving or deleting. Siapkan runs in
''' the constructor, so every test starts from the same data.
''' </summary>
Public Class DataPendukungTests

    Sub New()
        Siapkan()
    End Sub

    <Fact>
    Sub Satuan_lalu_Jenis_pada_dialog_yang_sama()
        jalankan("INSERT INTO tbljenis VALUES ('J1', 'Sembako')")
        Dim dlg As FrmDataPendukung = F.FrmDataPendukung
        ' One form instance serves both lists. The unit grid starts empty and Button1 saves the
        ' two typed rows. Reopening the same form for types must then show only J1, so the grid is
        ' refilled from the chosen table on each opening.
        Dialog(dlg, Sub() F.FrmMenuUtama.SatuanBarangToolStripMenuItem.PerformClick(),
               Sub()
                   Assert.Equal("Satuan Barang", dlg.Text)
                   Assert.Empty(Kolom(dlg.DataGridView1, 0))
                   dlg.DataGridView1.Rows.Add("KG", "Kilogram")
                   dlg.DataGridView1.Rows.Add("LT", "Liter")
                   dlg.Button1.PerformClick()
               End Sub)
        Dialog(dlg, Sub() F.FrmMenuUtama.JenisBarangToolStripMenuItem.PerformClick(),
               Sub() Assert.Equal({"J1"}, Kolom(dlg.DataGridView1, 0)))
        Dialog(dlg, Sub() F.FrmMenuUtama.SatuanBarangToolStripMenuItem.PerformClick(),
               Sub()
                   Assert.Equal({"KG", "LT"}, Kolom(dlg.DataGridView1, 0))
                   ' Selecting row 1 (LT) before Button2 deletes that row, leaving KG|Kilogram as
                   ' the single tblsatuan row checked below.
                   dlg.DataGridView1.CurrentCell = dlg.DataGridView1(0, 1)
                   dlg.Button2.PerformClick()
               End Sub)
        Assert.Equal("KG|Kilogram", Baris("SELECT * FROM tblsatuan"))
        Assert.Equal("1", Baris("SELECT COUNT(*) FROM tblsatuan"))
    End Sub

    <Fact>
    Sub Merek_kode_kosong_ditolak()
        Dim teks As List(Of String) = Nothing
        Dialog(F.FrmDataPendukung, Sub() F.FrmMenuUtama.MerekBarangToolStripMenuItem.PerformClick(),
               Sub()
                   ' A code of one space counts as empty, so the save is refused with exactly one
                   ' message and tblmerek stays at zero rows.
                   F.FrmDataPendukung.DataGridView1.Rows.Add(" ", "Tanpa Kode")
                   teks = Pesan(Sub() F.FrmDataPendukung.Button1.PerformClick())
               End Sub)
        Assert.Equal({"Kode harus diisi"}, teks)
        Assert.Equal("0", Baris("SELECT COUNT(*) FROM tblmerek"))
    End Sub

    <Fact>
    Sub Masa_berlaku_diurutkan_dan_disimpan()
        ' B001 gets expiry 2027-03-01 and B003 starts with no date. Once B003 is given 2027-01-15
        ' and saved, the grid reorders by expiry and B003 moves ahead of B001.
        jalankan("UPDATE tblbarang SET tanggal_kadaluarsa='2027-03-01' WHERE kode_barang='B001'")
        jalankan("INSERT INTO tblbarang (kode_barang, nama_barang) VALUES ('B003', 'Minyak')")
        Dim dlg As Form = F.FrmMasaBarang
        Dialog(dlg, Sub() F.FrmMenuUtama.MasaBerlakuBarangToolStripMenuItem.PerformClick(),
               Sub()
                   With F.FrmMasaBarang
                       Assert.Equal({"B001", "B002", "B003"}, Kolom(.DataGridView1, 0))
                       .DataGridView1.CurrentCell = .DataGridView1(0, 2)
                       .DateTimePicker1.Value = #1/15/2027#
                       .Button1.PerformClick()
                       Assert.Equal({"B003", "B001", "B002"}, Kolom(.DataGridView1, 0))
                   End With
               End Sub)
        Assert.Equal("2027-01-15", Baris("SELECT tanggal_kadaluarsa FROM tblbarang WHERE kode_barang='B003'"))
    End Sub

End Class
