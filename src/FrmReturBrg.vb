''' <summary>
''' A return of items of one purchase. Simpan writes the lines that have a quantity and moves the
''' stock and cash of the return's date.
''' </summary>
Public Class FrmReturBrg

    ''' <summary>
    ''' The list is filled each time the main window hosts this form, so it holds what was
    ''' entered on other screens since.
    ''' </summary>
    Private Sub FrmReturBrg_ParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        If Me.Parent Is Nothing Then Exit Sub
        isi_combo(ComboBox1, "SELECT no_pembelian FROM " & tblbeli & " ORDER BY tanggal_beli DESC")
    End Sub

    ''' <summary>
    ''' Lists the purchase's lines; the user types the quantity to return in the last column, the
    ''' only one that can be edited.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        tampil_grid(DataGridView1, "SELECT " & tblbelidetail & ".kode_barang, nama_barang, jumlah_beli, " & tblbelidetail & ".harga_beli, 0 AS jumlah_retur FROM " & _
                    tblbelidetail & jointbl(tblbarang, tblbelidetail, "kode_barang") & " WHERE no_pembelian=@0", ComboBox1.Text)
        For Each c As DataGridViewColumn In DataGridView1.Columns
            c.ReadOnly = c.Index < 4
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim baris = DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Val(r.Cells(4).Value) > 0).ToList()
        If Trim(TextBox1.Text) = "" Or ComboBox1.Text = "" Or baris.Count = 0 Then
            MsgBox("No retur, no pembelian dan jumlah retur harus diisi")
            Exit Sub
        End If
        Dim nomor As String = Trim(TextBox1.Text)
        If ambil("SELECT COUNT(*) FROM " & tblretur & " WHERE no_retur=@0", nomor) > 0 Then
            MsgBox("No retur sudah ada")
            Exit Sub
        End If
        Dim tgl As Date = DateTimePicker1.Value.Date
        Dim nilai As Decimal = 0
        jalankan("INSERT INTO " & tblretur & " VALUES (@0, @1, @2)", nomor, ComboBox1.Text, tgl)
        For Each r As DataGridViewRow In baris
            Dim jumlah As Integer = Val(r.Cells(4).Value)
            jalankan("INSERT INTO " & tblreturdetail & " VALUES (@0, @1, @2)", nomor, r.Cells(0).Value, jumlah)
            ubah_stok(tgl, r.Cells(0).Value, 0, jumlah)
            nilai += jumlah * r.Cells(3).Value
        Next
        ubah_kas(tgl, 0, nilai, 0)
        TextBox1.Clear()
        ComboBox1_SelectedIndexChanged(sender, e)
    End Sub

End Class
