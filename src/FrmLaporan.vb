''' <summary>
''' Shows a report, read-only, for the key in TextBox1. TextBox2 names the screen that asked for it:
''' "1" is FrmRiwayatTransaksi, whose mode (its TextBox1) picks the report. Keys made from dates are
''' read back with the format strings that FrmRiwayatTransaksi wrote them with.
''' </summary>
Public Class FrmLaporan

    Dim isi As New System.Text.StringBuilder
    Dim kolom() As Object

    ''' <summary>
    ''' Writes one line of columns; amounts are right-aligned.
    ''' </summary>
    Sub baris(ByVal ParamArray nilai() As Object)
        For Each n As Object In nilai
            If TypeOf n Is Date Then
                isi.Append(Format(n, "dd-MM-yyyy").PadRight(16))
            ElseIf TypeOf n Is Decimal Then
                isi.Append(Format(n, "#,0.00").PadLeft(15) & " ")
            Else
                isi.Append(Convert.ToString(n).PadRight(16))
            End If
        Next
        isi.AppendLine()
    End Sub

    ''' <summary>
    ''' Writes each row of a query as a line and returns the sum of its last column. kolom keeps the
    ''' last row.
    ''' </summary>
    Function tabel(ByVal sql As String, ByVal ParamArray nilai() As Object) As Decimal
        tabel = 0
        Call cari(sql, nilai)
        Do While dr.Read = True
            ReDim kolom(dr.FieldCount - 1)
            dr.GetValues(kolom)
            baris(kolom)
            If IsNumeric(kolom(dr.FieldCount - 1)) Then tabel += kolom(dr.FieldCount - 1)
        Loop
        dr.Close()
    End Function

    Sub printlaporan()
        Dim k As String = TextBox1.Text
        Dim jml As Decimal
        isi.Clear()
        isi.AppendLine(My.Settings.NamaToko)
        Select Case If(TextBox2.Text = "1", FrmRiwayatTransaksi.TextBox1.Text, "")
            Case "1"
                isi.AppendLine("Laporan Pembelian " & k)
                baris("Supplier", "Nama", "Tanggal", "PPN %", "POT %")
                tabel("SELECT " & tblbeli & ".kode_supplier, nama_supplier, tanggal_beli, ppn, pot FROM " & tblbeli & _
                      jointbl(tblsupplier, tblbeli, "kode_supplier") & " WHERE no_pembelian=@0", k)
                Dim ppn As Decimal = kolom(3), pot As Decimal = kolom(4)
                baris("Kode", "Nama", "Jumlah", "Harga", "Subtotal")
                jml = tabel("SELECT " & tblbelidetail & ".kode_barang, nama_barang, jumlah_beli, " & tblbelidetail & ".harga_beli, jumlah_beli*" & _
                            tblbelidetail & ".harga_beli FROM " & tblbelidetail & jointbl(tblbarang, tblbelidetail, "kode_barang") & " WHERE no_pembelian=@0", k)
                baris("", "", "", "Total", total_harga(jml, ppn, pot))
            Case "2"
                isi.AppendLine("Laporan Retur " & k)
                baris("No Pembelian", "Supplier", "Nama", "Tanggal")
                tabel("SELECT " & tblretur & ".no_pembelian, " & tblbeli & ".kode_supplier, nama_supplier, tanggal_retur FROM " & tblretur & _
                      jointbl(tblbeli, tblretur, "no_pembelian") & jointbl(tblsupplier, tblbeli, "kode_supplier") & " WHERE no_retur=@0", k)
                baris("Kode", "Nama", "Jumlah")
                tabel("SELECT " & tblreturdetail & ".kode_barang, nama_barang, jumlah_retur FROM " & tblreturdetail & _
                      jointbl(tblbarang, tblreturdetail, "kode_barang") & " WHERE no_retur=@0", k)
            Case "3"
                Dim bulan As String = " FROM " & tblkas & " WHERE tanggal_kas BETWEEN @0 AND LAST_DAY(@0)"
                isi.AppendLine("Laporan Kas " & k)
                baris("Tanggal", "Pembelian", "Retur", "Penjualan")
                tabel("SELECT tanggal_kas, total_pembelian, total_retur, total_penjualan" & bulan & " ORDER BY tanggal_kas", tanggal(k, "MMM-yy"))
                tabel("SELECT 'Jumlah', SUM(total_pembelian), SUM(total_retur), SUM(total_penjualan)" & bulan, tanggal(k, "MMM-yy"))
            Case "4"
                isi.AppendLine("Laporan Stok " & k)
                baris("Kode", "Nama", "Stok Awal", "Masuk", "Keluar", "Stok Akhir")
                tabel("SELECT " & tblstok & ".kode_barang, nama_barang, stok_awal, barang_masuk, barang_keluar, stok_akhir FROM " & tblstok & _
                      jointbl(tblbarang, tblstok, "kode_barang") & " WHERE tanggal_stok=@0 ORDER BY " & tblstok & ".kode_barang", tanggal(k, "dd-MMM-yy"))
            Case "5"
                isi.AppendLine("Laporan Penjualan Harian " & k)
                baris("No Jual", "Pelanggan", "Nama", "Jam", "Total")
                jml = tabel("SELECT no_jual, " & tbljual & ".kode_pelanggan, nama, jam_jual, total_harga FROM " & tbljual & _
                            jointbl(tblpelanggan, tbljual, "kode_pelanggan") & " WHERE tanggal_jual=@0 ORDER BY no_jual", tanggal(k, "dd-MMM-yy"))
                baris("", "", "", "Jumlah", jml)
            Case "6"
                If FrmRiwayatTransaksi.RadioButton1.Checked Then
                    isi.AppendLine("Laporan Penjualan Bulanan " & k)
                    baris("Pelanggan", "Nama", "Total")
                    jml = tabel("SELECT " & tbljual & ".kode_pelanggan, nama, SUM(total_harga) FROM " & tbljual & jointbl(tblpelanggan, tbljual, "kode_pelanggan") & _
                                " WHERE tanggal_jual BETWEEN @0 AND LAST_DAY(@0) GROUP BY " & tbljual & ".kode_pelanggan, nama", tanggal(k, "MMM-yy"))
                    baris("", "Jumlah", jml)
                Else
                    isi.AppendLine("Laporan Penjualan Pelanggan " & k)
                    baris("No Jual", "Tanggal", "Jam", "Total")
                    jml = tabel("SELECT no_jual, tanggal_jual, jam_jual, total_harga FROM " & tbljual & " WHERE kode_pelanggan=@0 ORDER BY no_jual", k)
                    baris("", "", "Jumlah", jml)
                    baris("No Jual", "Kode", "Nama", "Jumlah", "Harga")
                    tabel("SELECT " & tbljualdetail & ".no_jual, " & tbljualdetail & ".kode_barang, nama_barang, jumlah_jual, " & tbljualdetail & ".harga_jual FROM " & tbljualdetail & _
                          jointbl(tbljual, tbljualdetail, "no_jual") & jointbl(tblbarang, tbljualdetail, "kode_barang") & " WHERE kode_pelanggan=@0 ORDER BY " & tbljualdetail & ".no_jual", k)
                End If
        End Select
        TextBox3.Text = isi.ToString
    End Sub

    Function tanggal(ByVal k As String, ByVal fmt As String) As Date
        Return Date.ParseExact(k, fmt, Globalization.CultureInfo.CurrentCulture)
    End Function

End Class
