''' <summary>
''' The connection that every form shares, the open reader dr, the table names, and the rules for
''' totals, stock and cash that the purchase, return and sale forms share.
''' </summary>
Module Koneksi

    Public conn As MySqlConnection
    Public dr As MySqlDataReader

    Public tblbarang As String = "tblbarang"
    Public tblsupplier As String = "tblsupplier"
    Public tblpelanggan As String = "tblpelanggan"
    Public tblbeli As String = "tblbeli"
    Public tblbelidetail As String = "tblbelidetail"
    Public tblretur As String = "tblretur"
    Public tblreturdetail As String = "tblreturdetail"
    Public tbljual As String = "tbljual"
    Public tbljualdetail As String = "tbljualdetail"
    Public tblstok As String = "tblstok"
    Public tblkas As String = "tblkas"

    ''' <summary>
    ''' Builds a command on the shared connection, opening it from the settings when needed. The
    ''' values fill the parameters @0, @1, ... in their order.
    ''' </summary>
    Function perintah(ByVal sql As String, ByVal nilai() As Object) As MySqlCommand
        If conn Is Nothing Then conn = New MySqlConnection("server=" & My.Settings.dbServer & ";user id=" & My.Settings.dbUser & _
            ";password=" & My.Settings.dbPassword & ";database=" & My.Settings.dbName)
        If conn.State <> ConnectionState.Open Then conn.Open()
        perintah = New MySqlCommand(sql, conn)
        For i As Integer = 0 To nilai.Length - 1
            perintah.Parameters.AddWithValue("@" & i, nilai(i))
        Next
    End Function

    ''' <summary>
    ''' Runs a query into dr. The caller closes dr before the next query.
    ''' </summary>
    Sub cari(ByVal sql As String, ByVal ParamArray nilai() As Object)
        dr = perintah(sql, nilai).ExecuteReader()
    End Sub

    Sub jalankan(ByVal sql As String, ByVal ParamArray nilai() As Object)
        perintah(sql, nilai).ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' The first column of the first row of a query, or Nothing when it has no row.
    ''' </summary>
    Function ambil(ByVal sql As String, ByVal ParamArray nilai() As Object) As Object
        Return perintah(sql, nilai).ExecuteScalar()
    End Function

    Function jointbl(ByVal tbl As String, ByVal tblinduk As String, ByVal field As String) As String
        Return " INNER JOIN " & tbl & " ON " & tbl & "." & field & "=" & tblinduk & "." & field
    End Function

    ''' <summary>
    ''' Shows the rows of a query in a grid.
    ''' </summary>
    Sub tampil_grid(ByVal dgv As DataGridView, ByVal sql As String, ByVal ParamArray nilai() As Object)
        Dim dt As New DataTable
        Call cari(sql, nilai)
        dt.Load(dr)
        dr.Close()
        dgv.DataSource = dt
    End Sub

    ''' <summary>
    ''' Fills a list with the first column of a query.
    ''' </summary>
    Sub isi_combo(ByVal cb As ComboBox, ByVal sql As String)
        cb.Items.Clear()
        Call cari(sql)
        Do While dr.Read = True
            cb.Items.Add(dr(0))
        Loop
        dr.Close()
    End Sub

    ''' <summary>
    ''' Loads a whole table into a grid, a column for each field, where the user adds, changes and
    ''' deletes rows. Each loaded row keeps its code in Tag, so that a changed code still finds its
    ''' record.
    ''' </summary>
    Sub isi_tabel(ByVal dgv As DataGridView, ByVal tbl As String)
        dgv.Tag = tbl
        dgv.Rows.Clear()
        dgv.Columns.Clear()
        Call cari("SELECT * FROM " & tbl)
        For i As Integer = 0 To dr.FieldCount - 1
            dgv.Columns.Add(dr.GetName(i), dr.GetName(i))
        Next
        Do While dr.Read = True
            Dim kolom(dr.FieldCount - 1) As Object
            dr.GetValues(kolom)
            dgv.Rows(dgv.Rows.Add(kolom)).Tag = kolom(0)
        Loop
        dr.Close()
    End Sub

    ''' <summary>
    ''' Writes the grid's rows to its table: a loaded row updates its record, a new one is added and
    ''' a blank one (Mono's grid leaves them where the user clicked into its new row) is passed over.
    ''' A row with an empty code (the first column) stops the save with a message, and nothing is
    ''' written.
    ''' </summary>
    Sub simpan_tabel(ByVal dgv As DataGridView)
        dgv.EndEdit()
        Dim baris = dgv.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow AndAlso _
            r.Cells.Cast(Of DataGridViewCell).Any(Function(c) Trim(Convert.ToString(c.Value)) <> "")).ToList()
        If baris.Any(Function(r) Trim(Convert.ToString(r.Cells(0).Value)) = "") Then
            MsgBox("Kode harus diisi")
            Exit Sub
        End If
        Dim kolom = dgv.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Name).ToList()
        Dim isi As String = String.Join(", ", kolom.Select(Function(c, i) c & "=@" & i))
        Try
            For Each r In baris
                Dim nilai = r.Cells.Cast(Of DataGridViewCell).Select(Function(c) If(Trim(Convert.ToString(c.Value)) = "", DBNull.Value, c.Value)).ToList()
                If r.Tag Is Nothing Then
                    jalankan("INSERT INTO " & dgv.Tag & " SET " & isi, nilai.ToArray())
                Else
                    nilai.Add(r.Tag)
                    jalankan("UPDATE " & dgv.Tag & " SET " & isi & " WHERE " & kolom(0) & "=@" & kolom.Count, nilai.ToArray())
                End If
            Next
        Catch ex As MySqlException
            MsgBox(ex.Message)
        End Try
        isi_tabel(dgv, dgv.Tag)
    End Sub

    ''' <summary>
    ''' Deletes the grid's current row, and its record when it has one.
    ''' </summary>
    Sub hapus_tabel(ByVal dgv As DataGridView)
        If dgv.CurrentRow Is Nothing OrElse dgv.CurrentRow.IsNewRow Then Exit Sub
        If dgv.CurrentRow.Tag IsNot Nothing Then jalankan("DELETE FROM " & dgv.Tag & " WHERE " & dgv.Columns(0).Name & "=@0", dgv.CurrentRow.Tag)
        dgv.Rows.Remove(dgv.CurrentRow)
    End Sub

    ''' <summary>
    ''' Total of a purchase or sale: the sum of its lines, plus ppn percent of it, less pot percent.
    ''' </summary>
    Function total_harga(ByVal jml As Decimal, ByVal ppn As Decimal, ByVal pot As Decimal) As Decimal
        Return jml + jml * ppn / 100 - jml * pot / 100
    End Function

    ''' <summary>
    ''' Sum of a line grid's amounts (quantity x price, its fifth column).
    ''' </summary>
    Function jumlah_grid(ByVal dgv As DataGridView) As Decimal
        jumlah_grid = 0
        For Each r As DataGridViewRow In dgv.Rows
            jumlah_grid += r.Cells(4).Value
        Next
    End Function

    ''' <summary>
    ''' Moves an item's stock row of the given day. A missing row starts from the item's latest
    ''' stok_akhir before that day (0 if none); the item's rows of later days move by as much.
    ''' </summary>
    Sub ubah_stok(ByVal tgl As Date, ByVal kode As String, ByVal masuk As Integer, ByVal keluar As Integer)
        jalankan("INSERT IGNORE INTO " & tblstok & " SELECT @0, @1, s, 0, 0, s, CURTIME() FROM (SELECT IFNULL((SELECT stok_akhir FROM " & tblstok & _
                 " WHERE kode_barang=@1 AND tanggal_stok<@0 ORDER BY tanggal_stok DESC LIMIT 1), 0) AS s) awal", tgl.Date, kode)
        jalankan("UPDATE " & tblstok & " SET barang_masuk=barang_masuk+@2, barang_keluar=barang_keluar+@3, stok_akhir=stok_awal+barang_masuk-barang_keluar," & _
                 " jam_pembaharuan=CURTIME() WHERE tanggal_stok=@0 AND kode_barang=@1", tgl.Date, kode, masuk, keluar)
        jalankan("UPDATE " & tblstok & " SET stok_awal=stok_awal+@2-@3, stok_akhir=stok_akhir+@2-@3 WHERE tanggal_stok>@0 AND kode_barang=@1", tgl.Date, kode, masuk, keluar)
    End Sub

    ''' <summary>
    ''' Adds to the cash row of the given day, making it when missing.
    ''' </summary>
    Sub ubah_kas(ByVal tgl As Date, ByVal pembelian As Decimal, ByVal retur As Decimal, ByVal penjualan As Decimal)
        jalankan("INSERT INTO " & tblkas & " VALUES (@0, @1, @2, @3, CURTIME()) ON DUPLICATE KEY UPDATE total_pembelian=total_pembelian+@1," & _
                 " total_retur=total_retur+@2, total_penjualan=total_penjualan+@3, jam_pembaharuan=CURTIME()", tgl.Date, pembelian, retur, penjualan)
    End Sub

End Module
