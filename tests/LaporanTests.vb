''' <summary>
''' The report screen on a purchase (1 Dec 2026), a return of one item of it (2 Dec) and a sale
''' (today), all entered through the forms.
''' </summary>
Public Class LaporanTests

    ReadOnly hari As String = Format(Today, "yyyy-MM-dd")

    Sub New()
        Siapkan()
        ' The purchase records 3 B001 at 10,000 and 2 B002 at 7,500. Its 47,250 total equals the
        ' 45,000 subtotal plus 10% PPN (4,500) minus 5% discount (2,250).
        Beli("N001", #12/1/2026#)
        F.FrmMenuUtama.PengembalianBarangToolStripMenuItem.PerformClick()
        F.FrmReturBrg.TextBox1.Text = "R001"
        F.FrmReturBrg.ComboBox1.SelectedItem = "N001"
        F.FrmReturBrg.DateTimePicker1.Value = #12/2/2026#
        ' Column 4 is the return quantity. Returning one B001 bought at 10,000 gives the 10,000
        ' return total that the cash report shows.
        F.FrmReturBrg.DataGridView1(4, 0).Value = 1
        F.FrmReturBrg.Button1.PerformClick()
        F.FrmMenuUtama.KasirToolStripMenuItem.PerformClick()
        F.FrmKasir.TextBox1.Text = "B001"
        ' Two B001 at 12,000 with no PPN typed make a 24,000 sale, numbered J000001 as the first
        ' sale.
        F.FrmKasir.TextBox2.Text = "2"
        F.FrmKasir.Button1.PerformClick()
        F.FrmKasir.Button2.PerformClick()
    End Sub

    ''' <summary>
    ''' Short accessor so checks can read R.dg instead of the full form path.
    ''' </summary>
    Function R() As FrmRiwayatTransaksi
        Return F.FrmRiwayatTransaksi
    End Function

    <Fact>
    Sub Tiap_mode_menampilkan_daftarnya()
        F.FrmMenuUtama.PembelianToolStripMenuItem.PerformClick()
        Assert.True(R.dg.Visible)
        Assert.Equal({"N001"}, Kolom(R.dg, 1))
        F.FrmMenuUtama.ReturToolStripMenuItem.PerformClick()
        Assert.True(R.dg2.Visible)
        Assert.Equal({"R001"}, Kolom(R.dg2, 1))
        F.FrmMenuUtama.KasToolStripMenuItem.PerformClick()
        Assert.True(R.dg3.Visible)
        ' Three cash rows exist: the purchase day, the return day and today's sale.
        Assert.Equal(3, R.dg3.RowCount)
        F.FrmMenuUtama.StokToolStripMenuItem.PerformClick()
        Assert.True(R.dg7.Visible And R.dg4.Visible)
        Assert.Equal(3, R.dg7.RowCount)
        F.FrmMenuUtama.HarianToolStripMenuItem.PerformClick()
        Assert.True(R.dg7.Visible And R.dg5.Visible)
        ' Daily mode lists only days with sales, which here is just today.
        Assert.Equal(1, R.dg7.RowCount)
        F.FrmMenuUtama.BulananToolStripMenuItem.PerformClick()
        Assert.True(R.dg8.Visible And R.dg9.Visible)
        Assert.Equal({"UMUM"}, Kolom(R.dg9, 1))
        Assert.Equal("Info Penjualan Bulanan", F.FrmMenuUtama.Label1.Text)
    End Sub

    <Fact>
    Sub Detail_tampil_saat_diklik()
        F.FrmMenuUtama.PembelianToolStripMenuItem.PerformClick()
        Klik(R.dg, 0)
        ' Clicking the purchase fills dg6 with its lines, with quantities 3 and 2 in column 2.
        Assert.Equal({"B001", "B002"}, Kolom(R.dg6, 1))
        Assert.Equal({"3", "2"}, Kolom(R.dg6, 2))
        F.FrmMenuUtama.StokToolStripMenuItem.PerformClick()
        ' Row 1 is the day whose B001 closing stock in column 7 is 2: the return day, opening at 3
        ' with 1 out.
        Klik(R.dg7, 1)
        Assert.Equal({"B001"}, Kolom(R.dg4, 1))
        Assert.Equal({"2"}, Kolom(R.dg4, 7))
        ' Opened again, no date is picked yet, so no stock lines show.
        F.FrmMenuUtama.StokToolStripMenuItem.PerformClick()
        Assert.Empty(Kolom(R.dg4, 1))
        F.FrmMenuUtama.HarianToolStripMenuItem.PerformClick()
        Klik(R.dg7, 0)
        ' Clicking the day lists its one sale, and clicking that sale shows its single line in
        ' dg6.
        Assert.Equal({"J000001"}, Kolom(R.dg5, 0))
        Klik(R.dg5, 0)
        Assert.Equal({"B001"}, Kolom(R.dg6, 1))
        F.FrmMenuUtama.BulananToolStripMenuItem.PerformClick()
        Klik(R.dg8, 0)
        Assert.Equal({"24000.00"}, Kolom(R.dg9, 3))
    End Sub

    ''' <summary>
    ''' Opens the list through the menu, clicks a row and Cetak; returns the key and the report,
    ''' runs of spaces made one.
    ''' </summary>
    Function Cetak(ByVal menu As ToolStripMenuItem, ByVal dgv As DataGridView, ByVal baris As Integer) As String
        menu.PerformClick()
        Klik(dgv, baris)
        Assert.Empty(Pesan(Sub() R.Button2.PerformClick()))
        Assert.Equal("Laporan", F.FrmMenuUtama.Label1.Text)
        Assert.True(F.FrmLaporan.TextBox3.ReadOnly)
        ' Collapsing runs of spaces lets the checks match report columns with single spaces,
        ' whatever padding the report uses.
        Return Text.RegularExpressions.Regex.Replace(F.FrmLaporan.TextBox1.Text & "|" & F.FrmLaporan.TextBox3.Text, " +", " ")
    End Function

    ''' <summary>
    ''' Formats an amount as the report prints it, with thousand separators and two decimals in the
    ''' current culture.
    ''' </summary>
    Function N(ByVal x As Decimal) As String
        Return Format(x, "#,0.00")
    End Function

    <Fact>
    Sub Cetak_tiap_jenis_kunci()
        Dim teks As String = Cetak(F.FrmMenuUtama.PembelianToolStripMenuItem, R.dg, 0)
        Assert.StartsWith("N001|" & TAS.My.MySettings.Default.NamaToko, teks)
        ' A line prints code, name, quantity, price and line amount, here 2 × 7,500 = 15,000.
        Assert.Contains("B002 Gula 2 " & N(7500) & " " & N(15000), teks)
        Assert.Contains("Total " & N(47250), teks)
        teks = Cetak(F.FrmMenuUtama.KasToolStripMenuItem, R.dg3, 0)
        Assert.StartsWith(Format(Today, "MMM-yy") & "|", teks)
        ' The cash total line holds purchases 47,250, returns 10,000 and sales 24,000, in that
        ' order.
        Assert.Contains("Jumlah " & N(47250) & " " & N(10000) & " " & N(24000), teks)
        ' The stock report is keyed by day. B002 on the purchase day reads opening 0, in 2, out 0,
        ' closing 2.
        teks = Cetak(F.FrmMenuUtama.StokToolStripMenuItem, R.dg7, 2)
        Assert.StartsWith(Format(#12/1/2026#, "dd-MMM-yy") & "|", teks)
        Assert.Contains("B002 Gula 0 2 0 2", teks)
        teks = Cetak(F.FrmMenuUtama.BulananToolStripMenuItem, R.dg8, 0)
        Assert.StartsWith(Format(Today, "MMM-yy") & "|", teks)
        Assert.Contains("UMUM Pelanggan Umum " & N(24000), teks)
        ' Printing from the customer grid keys the report by customer and lists each of that
        ' customer's sale lines.
        teks = Cetak(F.FrmMenuUtama.BulananToolStripMenuItem, R.dg9, 0)
        Assert.StartsWith("UMUM|", teks)
        Assert.Contains("J000001 B001 Beras 2 " & N(12000), teks)
        ' Cetak on an empty list shows a message, and the program goes on.
        jalankan("DELETE FROM tblretur")
        F.FrmMenuUtama.ReturToolStripMenuItem.PerformClick()
        ' Exactly one message is expected, so the empty list is reported once and the click raises
        ' nothing else.
        Assert.Single(Pesan(Sub() R.Button2.PerformClick()))
    End Sub

End Class
