''' <summary>
''' Runs purchases, returns and cashier sales through their forms and checks the rows they leave in
''' the purchase, return, sale, stock and cash tables. Each stock row holds opening stock, goods in,
''' goods out and closing stock for one day and product. A new day's row opens from the previous
''' closing stock. Cash rows add up purchases, returns and sales per day. Incomplete input must show
''' one message and write nothing.
''' </summary>
Public Class TransaksiTests

    Sub New()
        Siapkan()
    End Sub

    <Fact>
    Sub Pembelian_lalu_retur_menggerakkan_stok_dan_kas()
        ' Opened before the purchase, the return screen still lists it when opened again.
        F.FrmMenuUtama.PengembalianBarangToolStripMenuItem.PerformClick()
        Beli("N001", #12/1/2026#)
        ' PPN 10 and discount 5 are stored as entered. The 47,250 cash total equals the 45,000
        ' subtotal (3 × 10,000 + 2 × 7,500) plus 4,500 PPN minus 2,250 discount.
        Assert.Equal("S001|2026-12-01|10|5", Baris("SELECT kode_supplier, tanggal_beli, ppn, pot FROM tblbeli WHERE no_pembelian='N001'"))
        Assert.Equal("3|10000.00", Baris("SELECT jumlah_beli, harga_beli FROM tblbelidetail WHERE kode_barang='B001'"))
        Assert.Equal("2|7500.00", Baris("SELECT jumlah_beli, harga_beli FROM tblbelidetail WHERE kode_barang='B002'"))
        Assert.Equal("0|3|0|3", Baris("SELECT stok_awal, barang_masuk, barang_keluar, stok_akhir FROM tblstok WHERE tanggal_stok='2026-12-01' AND kode_barang='B001'"))
        Assert.Equal("47250.00|0.00|0.00", Baris("SELECT total_pembelian, total_retur, total_penjualan FROM tblkas WHERE tanggal_kas='2026-12-01'"))
        ' The purchase form clears its number field after saving.
        Assert.Equal("", F.FrmPembelianBrg.TextBox1.Text)

        F.FrmMenuUtama.PengembalianBarangToolStripMenuItem.PerformClick()
        With F.FrmReturBrg
            .TextBox1.Text = "R001"
            .ComboBox1.SelectedItem = "N001"
            .DateTimePicker1.Value = #12/2/2026#
            ' Choosing the purchase fills the grid with its lines, in the order they were bought.
            Assert.Equal({"B001", "B002"}, Kolom(.DataGridView1, 0))
            ' Only the return quantity can be edited.
            .DataGridView1.CurrentCell = .DataGridView1(3, 0)
            Assert.False(.DataGridView1.BeginEdit(True))
            .DataGridView1.CurrentCell = .DataGridView1(4, 0)
            Assert.True(.DataGridView1.BeginEdit(True))
            .DataGridView1.CancelEdit()
            .DataGridView1(4, 0).Value = 1
            Assert.Empty(Pesan(Sub() .Button1.PerformClick()))
        End With
        Assert.Equal("N001|2026-12-02", Baris("SELECT no_pembelian, tanggal_retur FROM tblretur WHERE no_retur='R001'"))
        ' Only the line given a quantity is saved; B002, left blank, gets no detail row.
        Assert.Equal("B001|1", Baris("SELECT kode_barang, jumlah_retur FROM tblreturdetail"))
        ' The new day's row starts from the last stok_akhir.
        Assert.Equal("3|0|1|2", Baris("SELECT stok_awal, barang_masuk, barang_keluar, stok_akhir FROM tblstok WHERE tanggal_stok='2026-12-02' AND kode_barang='B001'"))
        ' The return is valued at B001's purchase price, so 1 × 10,000 goes to total_retur and
        ' total_pembelian stays 0 that day.
        Assert.Equal("0.00|10000.00", Baris("SELECT total_pembelian, total_retur FROM tblkas WHERE tanggal_kas='2026-12-02'"))
    End Sub

    <Fact>
    Sub Pembelian_dan_retur_yang_tidak_lengkap_ditolak()
        Beli("N001", #12/1/2026#)
        F.FrmMenuUtama.PembelianBarangToolStripMenuItem.PerformClick()
        With F.FrmPembelianBrg
            .TextBox1.Text = "N002"
            .ComboBox1.SelectedItem = "S001"
            ' With no product line added, the save is refused.
            Assert.Equal({"No pembelian, supplier dan barang harus diisi"}, Pesan(Sub() .Button2.PerformClick()))
            .ComboBox2.SelectedItem = "B001"
            .TextBox4.Text = "1"
            .TextBox5.Text = ""
            ' A blank price keeps the line out of the grid.
            .Button1.PerformClick()
            Assert.Empty(Kolom(.DataGridView1, 0))
            .TextBox5.Text = "10000"
            .Button1.PerformClick()
            ' An added line is not edited in the grid, where its amount would stay behind.
            .DataGridView1.CurrentCell = .DataGridView1(2, 0)
            Assert.False(.DataGridView1.BeginEdit(True))
            .TextBox1.Text = "N001"
            ' A number already in tblbeli is refused and nothing is written.
            Assert.Equal({"No pembelian sudah ada"}, Pesan(Sub() .Button2.PerformClick()))
        End With
        F.FrmMenuUtama.PengembalianBarangToolStripMenuItem.PerformClick()
        With F.FrmReturBrg
            .TextBox1.Text = "R001"
            .ComboBox1.SelectedItem = "N001"
            ' Choosing the purchase is not enough: a return with no quantity typed is refused.
            Assert.Equal({"No retur, no pembelian dan jumlah retur harus diisi"}, Pesan(Sub() .Button1.PerformClick()))
        End With
        ' Only the helper's purchase and its two lines exist, and no return was stored.
        Assert.Equal("1|2|0", Baris("SELECT (SELECT COUNT(*) FROM tblbeli), (SELECT COUNT(*) FROM tblbelidetail), (SELECT COUNT(*) FROM tblretur)"))
    End Sub

    <Fact>
    Sub Penjualan_di_kasir()
        F.FrmMenuUtama.KasirToolStripMenuItem.PerformClick()
        With F.FrmKasir
            Assert.Equal("UMUM", .ComboBox1.Text)
            Assert.Equal(TAS.My.MySettings.Default.NamaToko, .Label4.Text)
            .TextBox1.Text = "B001"
            .TextBox2.Text = "2"
            .Button1.PerformClick()
            .TextBox1.Text = "B002"
            .TextBox2.Text = "1"
            .Button1.PerformClick()
            .TextBox5.Text = "10"
            ' The total label already reflects the 10% PPN typed into TextBox5: 36,850 is 33,500
            ' plus 3,350.
            Assert.Equal(Format(36850D, "#,0.00"), .Label9.Text)
            .DataGridView1.CurrentCell = .DataGridView1(2, 0)
            Assert.False(.DataGridView1.BeginEdit(True))
            Tunggu(300)
            Assert.Empty(Pesan(Sub() .Button2.PerformClick()))
            ' A saved sale clears the grid for the next one.
            Assert.Empty(Kolom(.DataGridView1, 0))
        End With
        Assert.Equal("UMUM|" & Format(Today, "yyyy-MM-dd") & "|10|0|36850.00|admin|" & Net.Dns.GetHostName, _
                     Baris("SELECT kode_pelanggan, tanggal_jual, ppn, pot, total_harga, id_user, id_pc FROM tbljual WHERE no_jual='J000001'"))
        Assert.Equal("2|12000.00", Baris("SELECT jumlah_jual, harga_jual FROM tbljualdetail WHERE kode_barang='B001'"))
        ' With no earlier stock row, selling 2 from 0 leaves -2, so the sale does not check stock.
        Assert.Equal("0|0|2|-2", Baris("SELECT stok_awal, barang_masuk, barang_keluar, stok_akhir FROM tblstok WHERE kode_barang='B001'"))
        Assert.Equal("36850.00", Baris("SELECT total_penjualan FROM tblkas"))
        ' The next sale takes the next number.
        F.FrmKasir.TextBox1.Text = "B002"
        F.FrmKasir.Button1.PerformClick()
        F.FrmKasir.Button2.PerformClick()
        ' Sale numbers are J plus six digits, and the next sale takes J000002 after J000001.
        Assert.Equal("J000002", Baris("SELECT MAX(no_jual) FROM tbljual"))
        ' A purchase dated the day before moves today's stock too.
        Beli("N001", Today.AddDays(-1))
        ' Yesterday's purchase of 3 raises today's opening stock to 3, so today's closing stock
        ' becomes 3 − 2 = 1.
        Assert.Equal("3|0|2|1", Baris("SELECT stok_awal, barang_masuk, barang_keluar, stok_akhir FROM tblstok WHERE tanggal_stok=@0 AND kode_barang='B001'", Today))
    End Sub

    <Fact>
    Sub Kasir_menolak_barang_tak_dikenal_dan_penjualan_kosong()
        F.FrmMenuUtama.KasirToolStripMenuItem.PerformClick()
        With F.FrmKasir
            .TextBox1.Text = "X999"
            Assert.Equal({"Kode barang tidak ada"}, Pesan(Sub() .Button1.PerformClick()))
            ' The unknown code added no line, so the sale is refused as empty.
            Assert.Equal({"Belum ada barang"}, Pesan(Sub() .Button2.PerformClick()))
        End With
        ' With no customer left, the cashier opens and refuses the sale.
        jalankan("DELETE FROM tblpelanggan")
        F.FrmMenuUtama.KasirToolStripMenuItem.PerformClick()
        F.FrmKasir.TextBox1.Text = "B001"
        F.FrmKasir.Button1.PerformClick()
        ' A line is added, but with no customer to select the save is refused and tbljual gets no
        ' row.
        Assert.Equal({"Pelanggan harus diisi"}, Pesan(Sub() F.FrmKasir.Button2.PerformClick()))
        Assert.Equal("0", Baris("SELECT COUNT(*) FROM tbljual"))
    End Sub

End Class
