' Shows the history of purchases, returns, cash, stock, sales and monthly customer totals, one
' kind at a time, chosen by a mode number. bukals stores the mode in TextBox1, hides every grid
' and clicks Button1, which shows that mode's grids and fills them. Clicking a row in a list grid
' loads its details, either into dg6 through ambilin or, for modes 4 and 5, into dg4 or dg5 from
' dg7's date. Each loader calls cari, reads the rows and closes them before any other cari call.
' Button2 hands the selected row's key to FrmLaporan and prints it.
Imports MySql.Data.MySqlClient
Public Class FrmRiwayatTransaksi
    ''' <summary>
    ''' Row counter shared by most loaders, each of which sets it back to 0 first; cariblnthn and
    ''' caripelanggan use locals of the same name instead.
    ''' </summary>
    Dim i As Integer

    ''' <summary>
    ''' Resets the progress bar and sets its maximum to the row count of the whole table. Loaders
    ''' that filter or use DISTINCT read fewer rows than that count, so for them the bar can stop
    ''' short of the end.
    ''' </summary>
    Sub cek_rc(ByVal tbl As String)
        ProgressBar1.Value = 0
        Call cari("SELECT COUNT(*) as jml_rc FROM " & tbl)
        dr.Read()
        ProgressBar1.Maximum = dr("jml_rc")
        dr.Close()
    End Sub

    ''' <summary>
    ''' Fills dg8 with one row per distinct month that has sales; the row picked here sets the month
    ''' that lihatdetail and Button2 use.
    ''' </summary>
    Sub cariblnthn()
        ' bulan_tahun is the month name and year shown to the user. tahun_bulan is a four-digit year,
        ' a dash and a two-digit month. It goes into the hidden third column of dg8 and is later
        ' used as a LIKE prefix on tanggal_jual.
        Call cari("SELECT DISTINCT DATE_FORMAT(tanggal_jual,'%M %Y') AS bulan_tahun, DATE_FORMAT(tanggal_jual,'%Y-%m') AS tahun_bulan FROM " & tbljual)
        Dim i As Integer = 0
        Do While dr.Read = True
            ' The grid grows by one row before each row is written, so index i exists; column 0
            ' gets the new RowCount, a 1-based row number (i = 0 gives 1). The other loaders
            ' follow the same pattern.
            dg8.RowCount = i + 1
            dg8(0, i).Value = dg8.RowCount
            dg8(1, i).Value = dr("bulan_tahun")
            dg8(2, i).Value = dr("tahun_bulan")
            i = i + 1
        Loop
        dr.Close()
    End Sub

    ''' <summary>
    ''' Writes into column 3 of each dg9 customer that customer's sales total for the month picked
    ''' in dg8. The month's year-dash-month text followed by % matches every tanggal_jual in that
    ''' month.
    ''' </summary>
    Sub lihatdetail()
        For i As Integer = 0 To dg9.RowCount - 1
            Call cari("SELECT SUM(total_harga) as ttl FROM " & tbljual & " WHERE kode_pelanggan='" & MySqlHelper.EscapeString(Convert.ToString(dg9(1, i).Value)) & "' AND tanggal_jual LIKE '" & _
                        MySqlHelper.EscapeString(Convert.ToString(dg8(2, dg8.CurrentRow.Index).Value)) & "%'")
            dr.Read()
            ' SUM over no matching rows gives NULL, so a customer with no sales in that month gets
            ' a null value here rather than 0.
            dg9(3, i).Value = dr("ttl")
            dr.Close()
        Next
    End Sub

    ''' <summary>
    ''' Lists only customers who appear in the sales table, through the join and DISTINCT, and puts
    ''' "0" in the total column until a month is clicked in dg8.
    ''' </summary>
    Sub caripelanggan()
        cek_rc(tblpelanggan)
        Call cari("SELECT DISTINCT " & tbljual & ".kode_pelanggan," & tblpelanggan & ".nama FROM " & tbljual & _
                  jointbl(tblpelanggan, tbljual, "kode_pelanggan"))
        Dim i As Integer = 0
        Do While dr.Read = True
            dg9.RowCount = i + 1
            ProgressBar1.Value = i + 1
            dg9(0, i).Value = dg9.RowCount()
            dg9(1, i).Value = dr("kode_pelanggan")
            dg9(2, i).Value = dr("nama")
            dg9(3, i).Value = "0"
            i = i + 1
        Loop
        dr.Close()
    End Sub

    ''' <summary>
    ''' Mode 1: lists purchases newest first, with the supplier name taken from the join on
    ''' kode_supplier.
    ''' </summary>
    Sub lihatdtrwytbl()
        cek_rc(tblbeli)
        Call cari("SELECT * FROM " & tblbeli & jointbl(tblsupplier, tblbeli, "kode_supplier") & " ORDER BY tanggal_beli DESC")
        i = 0
        Do While dr.Read = True
            ProgressBar1.Value = i + 1
            dg.RowCount = i + 1
            dg(0, i).Value = dg.RowCount()
            dg(1, i).Value = dr("no_pembelian")
            dg(2, i).Value = dr("kode_supplier")
            dg(3, i).Value = dr("nama_supplier")
            dg(4, i).Value = dr("tanggal_beli")
            dg(5, i).Value = dr("ppn")
            dg(6, i).Value = dr("pot")
            i += 1
        Loop
        dr.Close()
    End Sub

    ''' <summary>
    ''' Mode 3: lists the cash records newest first, one row per record.
    ''' </summary>
    Sub lihatdtrwytkas()
        cek_rc(tblkas)
        Call cari("SELECT *  FROM " & tblkas & " ORDER BY tanggal_kas DESC")
        i = 0
        Do While dr.Read = True
            ProgressBar1.Value = i + 1
            dg3.RowCount = i + 1
            dg3(0, i).Value = dg3.RowCount()
            dg3(1, i).Value = dr("tanggal_kas")
            dg3(2, i).Value = dr("total_pembelian")
            dg3(3, i).Value = dr("total_retur")
            dg3(4, i).Value = dr("total_penjualan")
            dg3(5, i).Value = dr("jam_pembaharuan")
            i += 1
        Loop
        dr.Close()
    End Sub

    ''' <summary>
    ''' Mode 4: puts each distinct stock date in dg7, newest first; clicking one loads that day's
    ''' items through ambiltgl_stok.
    ''' </summary>
    Sub lihatdtrwytstok()
        cek_rc(tblstok)
        Call cari("SELECT DISTINCT tanggal_stok  FROM " & tblstok & " ORDER BY tanggal_stok DESC")
        i = 0
        Do While dr.Read = True
            ProgressBar1.Value = i + 1
            dg7.RowCount = i + 1
            dg7(0, i).Value = dg7.RowCount()
            dg7(1, i).Value = dr("tanggal_stok")
            i += 1
        Loop
        dr.Close()
    End Sub

    ''' <summary>
    ''' Mode 2: lists returns newest first. The supplier join keys on tblbeli, so it has to come
    ''' after the join that brings in tblbeli.
    ''' </summary>
    Sub lihatdtrwytrtr()
        cek_rc(tblretur)
        Call cari("SELECT *  FROM " & tblretur & jointbl(tblbeli, tblretur, "no_pembelian") & _
                  jointbl(tblsupplier, tblbeli, "kode_supplier") & " ORDER BY tanggal_retur DESC")
        i = 0
        Do While dr.Read = True
            ProgressBar1.Value = i + 1
            dg2.RowCount = i + 1
            dg2(0, i).Value = dg2.RowCount()
            dg2(1, i).Value = dr("no_retur")
            dg2(2, i).Value = dr("no_pembelian")
            dg2(3, i).Value = dr("kode_supplier")
            dg2(4, i).Value = dr("nama_supplier")
            dg2(5, i).Value = dr("tanggal_retur")
            i += 1
        Loop
        dr.Close()
    End Sub

    ''' <summary>
    ''' Mode 5: puts each distinct sales date in dg7. It does not call cek_rc, so the progress bar
    ''' is left as it was.
    ''' </summary>
    Sub lihatdtrwytjl()
        Call cari("SELECT DISTINCT tanggal_jual  FROM " & tbljual & " ORDER BY tanggal_jual DESC")
        i = 0
        Do While dr.Read = True
            dg7.RowCount = i + 1
            dg7(0, i).Value = dg7.RowCount()
            dg7(1, i).Value = dr("tanggal_jual")
            i += 1
        Loop
        dr.Close()
    End Sub

    ''' <summary>
    ''' Entry point: sets the title and the mode, empties the detail grids and hides all grids and
    ''' the radio group, so Button1 shows only the grids the new mode uses.
    ''' </summary>
    Sub bukals(ByVal mode As Integer, ByVal judul As String)
        Me.Text = judul
        ' Button1, Button2 and dg7's click handler all branch on this text.
        TextBox1.Text = mode
        dg4.Rows.Clear()
        dg5.Rows.Clear()
        dg6.Rows.Clear()
        dg7.Rows.Clear()
        dg7.Visible = False
        dg6.Visible = False
        dg5.Visible = False
        dg4.Visible = False
        dg3.Visible = False
        dg2.Visible = False
        dg8.Visible = False
        dg9.Visible = False
        dg.Visible = False
        GroupBox1.Visible = False
        Call Button1.PerformClick()
    End Sub

    ''' <summary>
    ''' Mode 1 shows dg and dg6, mode 2 dg2 and dg6, mode 3 dg3, mode 4 dg7 and dg4, mode 5 dg7, dg6
    ''' and dg5, and mode 6 dg8, dg9 and the radio group. Any other text shows nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "1" Then
            dg6.Visible = True
            dg.Visible = True
            Call lihatdtrwytbl()
        ElseIf TextBox1.Text = "2" Then
            dg6.Visible = True
            dg2.Visible = True
            Call lihatdtrwytrtr()
        ElseIf TextBox1.Text = "3" Then
            dg3.Visible = True
            Call lihatdtrwytkas()
        ElseIf TextBox1.Text = "4" Then
            dg7.Visible = True
            dg4.Visible = True
            Call lihatdtrwytstok()
        ElseIf TextBox1.Text = "5" Then
            dg7.Visible = True
            dg6.Visible = True
            dg5.Visible = True
            Call lihatdtrwytjl()
        ElseIf TextBox1.Text = "6" Then
            dg8.Visible = True
            dg9.Visible = True
            Call cariblnthn()
            ' The totals stay "0" here; lihatdetail fills them only when a month row in dg8 is
            ' clicked.
            Call caripelanggan()
            GroupBox1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Shared detail loader: clears dg6, then writes the row number and the two named fields of
    ''' each row that qry returns, so an empty result leaves dg6 empty.
    ''' </summary>
    Sub ambilin(ByVal qry As String, ByVal fld1 As String, ByVal fld2 As String)
        dg6.Rows.Clear()
        Call cari(qry)
        i = 0
        With dg6
            Do While dr.Read = True
                .RowCount = i + 1
                .Item(0, i).Value = .RowCount
                .Item(1, i).Value = dr(fld1)
                .Item(2, i).Value = dr(fld2)
                i += 1
            Loop
        End With
        dr.Close()
    End Sub

    Private Sub dg5_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg5.CellClick
        ' In dg5 column 0 holds no_jual, because ambiltgl_jual writes no row number there.
        Call ambilin("SELECT *  FROM " & tbljualdetail & " where no_jual='" & MySqlHelper.EscapeString(Convert.ToString(dg5(0, dg5.CurrentRow.Index).Value)) & "'", "kode_barang", "jumlah_jual")
    End Sub

    Private Sub dg2_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg2.CellClick
        ' Column 1 holds no_retur, since column 0 of dg2 is the row number.
        Call ambilin("SELECT *  FROM " & tblreturdetail & " where no_retur='" & MySqlHelper.EscapeString(Convert.ToString(dg2(1, dg2.CurrentRow.Index).Value)) & "'", "kode_barang", "jumlah_retur")
    End Sub

    Private Sub dg_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellClick
        Call ambilin("SELECT *  FROM " & tblbelidetail & " where no_pembelian='" & MySqlHelper.EscapeString(Convert.ToString(dg(1, dg.CurrentRow.Index).Value)) & "'", "kode_barang", "jumlah_beli")
    End Sub

    ''' <summary>
    ''' Passes the report key to FrmLaporan.TextBox1. Modes 1 and 2 pass the document number, 3 a
    ''' month as MMM-yy, and 4 and 5 a day as dd-MMM-yy. Mode 6 passes a month or a customer code,
    ''' depending on the radio buttons. An empty list has no row to read, so the Try starts before the
    ''' key is read.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            FrmLaporan.TextBox2.Text = "1"
            ' The text is compared with a number, so it is converted to a number first; text that
            ' is not a number throws and ends up in the Catch below.
            If TextBox1.Text = 1 Then
                FrmLaporan.TextBox1.Text = dg(1, dg.CurrentCell.RowIndex).Value
            ElseIf TextBox1.Text = 2 Then
                FrmLaporan.TextBox1.Text = dg2(1, dg2.CurrentCell.RowIndex).Value
            ElseIf TextBox1.Text = 3 Then
                FrmLaporan.TextBox1.Text = Format(CDate(dg3(1, dg3.CurrentRow.Index).Value), "MMM-yy")
            ElseIf TextBox1.Text = 4 Then
                FrmLaporan.TextBox1.Text = Format(CDate(dg7(1, dg7.CurrentRow.Index).Value), "dd-MMM-yy")
            ElseIf TextBox1.Text = 5 Then
                FrmLaporan.TextBox1.Text = Format(CDate(dg7(1, dg7.CurrentRow.Index).Value), "dd-MMM-yy")
            ElseIf TextBox1.Text = 6 Then
                If RadioButton1.Checked = True Then
                    ' Column 2 of dg8 holds the year-month text, which CDate turns into a date so
                    ' it can be formatted the same way as mode 3.
                    FrmLaporan.TextBox1.Text = Format(CDate(dg8(2, dg8.CurrentRow.Index).Value), "MMM-yy")
                Else
                    FrmLaporan.TextBox1.Text = dg9(1, dg9.CurrentRow.Index).Value
                End If
            End If
            ' Hosting FrmLaporan takes this form out of Panel2, which under Mono moves every grid's
            ' current row back to the first; so the key is read before.
            FrmMenuUtama.ambil_form(FrmLaporan)
            FrmLaporan.printlaporan()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads into dg4 every item recorded on the stock date selected in dg7. The date is formatted
    ''' as yyyy-MM-dd so the text matches the stored tanggal_stok exactly.
    ''' </summary>
    Sub ambiltgl_stok()
        cek_rc(tblstok)
        Call cari("SELECT *  FROM " & tblstok & jointbl(tblbarang, tblstok, "kode_barang") & " WHERE tanggal_stok='" & _
                  Format(dg7(1, dg7.CurrentRow.Index).Value, "yyyy-MM-dd") & "'")
        i = 0
        Do While dr.Read = True
            dg4.RowCount = i + 1
            ProgressBar1.Value = i + 1
            dg4(0, i).Value = dg4.RowCount()
            dg4(1, i).Value = dr("kode_barang")
            dg4(2, i).Value = dr("nama_barang")
            dg4(3, i).Value = dr("kode_satuan")
            dg4(4, i).Value = dr("stok_awal")
            dg4(5, i).Value = dr("barang_masuk")
            dg4(6, i).Value = dr("barang_keluar")
            dg4(7, i).Value = dr("stok_akhir")
            dg4(8, i).Value = dr("jam_pembaharuan")
            i += 1
        Loop
        dr.Close()
    End Sub

    ''' <summary>
    ''' Loads into dg5 the sales of the date selected in dg7, with the customer name from the join.
    ''' Column 0 gets no_jual for dg5_CellClick.
    ''' </summary>
    Sub ambiltgl_jual()
        cek_rc(tbljual)
        Call cari("SELECT *  FROM " & tbljual & jointbl(tblpelanggan, tbljual, "kode_pelanggan") & " WHERE tanggal_jual='" & _
                  Format(dg7(1, dg7.CurrentRow.Index).Value, "yyyy-MM-dd") & "'")
        i = 0
        Do While dr.Read = True
            ProgressBar1.Value = i + 1
            dg5.RowCount = i + 1
            dg5(0, i).Value = dr("no_jual")
            dg5(1, i).Value = dr("kode_pelanggan")
            dg5(2, i).Value = dr("nama")
            dg5(3, i).Value = dr("jam_jual")
            dg5(4, i).Value = dr("ppn")
            dg5(5, i).Value = dr("pot")
            dg5(6, i).Value = dr("total_harga")
            dg5(7, i).Value = dr("id_user")
            dg5(8, i).Value = dr("id_pc")
            i += 1
        Loop
        dr.Close()
    End Sub

    ''' <summary>
    ''' dg7 lists dates only in modes 4 and 5; the other modes return without loading anything.
    ''' </summary>
    Private Sub dg7_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg7.CellClick
        If TextBox1.Text = 1 Then
            Exit Sub
        ElseIf TextBox1.Text = 2 Then
            Exit Sub
        ElseIf TextBox1.Text = 3 Then
            Exit Sub
        ElseIf TextBox1.Text = 4 Then
            Call ambiltgl_stok()
        ElseIf TextBox1.Text = 5 Then
            Call ambiltgl_jual()
        End If
    End Sub

    ''' <summary>
    ''' Runs the fill for whatever mode TextBox1 holds when the form loads.
    ''' </summary>
    Private Sub FrmRiwayatTransaksi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call Button1.PerformClick()
    End Sub

    ''' <summary>
    ''' After the totals are filled, RadioButton1 is checked, so Button2 then reports the selected
    ''' month.
    ''' </summary>
    Private Sub dg8_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg8.CellClick
        Call lihatdetail()
        RadioButton1.Checked = True
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)

    End Sub

    ''' <summary>
    ''' Checking RadioButton2 makes Button2 report the clicked customer's code instead of the month.
    ''' </summary>
    Private Sub dg9_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg9.CellClick
        RadioButton2.Checked = True
    End Sub

End Class
