''' <summary>
''' A sale to a customer. Simpan gives it the next number, writes it with its lines and moves the
''' stock and cash of today.
''' </summary>
Public Class FrmKasir

    ''' <summary>
    ''' The list is filled each time the main window hosts this form, so it holds what was
    ''' entered on other screens since.
    ''' </summary>
    Private Sub FrmKasir_ParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        If Me.Parent Is Nothing Then Exit Sub
        isi_combo(ComboBox1, "SELECT kode_pelanggan FROM " & tblpelanggan & " ORDER BY kode_pelanggan")
    End Sub

    Function hitung() As Decimal
        hitung = total_harga(jumlah_grid(DataGridView1), Val(TextBox5.Text), Val(TextBox6.Text))
        Label9.Text = Format(hitung, "#,0.00")
    End Function

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged, TextBox6.TextChanged, DataGridView1.RowsRemoved
        hitung()
    End Sub

    ''' <summary>
    ''' Adds a line for the typed item code at its selling price; a code not in tblbarang is refused.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call cari("SELECT nama_barang, harga_jual FROM " & tblbarang & " WHERE kode_barang=@0", Trim(TextBox1.Text))
        If dr.Read = False Then
            dr.Close()
            MsgBox("Kode barang tidak ada")
            Exit Sub
        End If
        DataGridView1.Rows.Add(Trim(TextBox1.Text), dr("nama_barang"), Val(TextBox2.Text), dr("harga_jual"), Val(TextBox2.Text) * dr("harga_jual"))
        dr.Close()
        TextBox1.Clear()
        hitung()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComboBox1.Text = "" Then
            MsgBox("Pelanggan harus diisi")
            Exit Sub
        End If
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("Belum ada barang")
            Exit Sub
        End If
        Dim nojual As String = "J" & Format(Val(Mid(ambil("SELECT IFNULL(MAX(no_jual), 'J0') FROM " & tbljual), 2)) + 1, "000000")
        Dim total As Decimal = hitung()
        jalankan("INSERT INTO " & tbljual & " VALUES (@0, @1, @2, @3, @4, @5, @6, @7, @8)", nojual, ComboBox1.Text, Today, Now.TimeOfDay, _
                 Val(TextBox5.Text), Val(TextBox6.Text), total, FrmMasuk.TextBox1.Text, TextBox4.Text)
        For Each r As DataGridViewRow In DataGridView1.Rows
            jalankan("INSERT INTO " & tbljualdetail & " VALUES (@0, @1, @2, @3)", nojual, r.Cells(0).Value, r.Cells(2).Value, r.Cells(3).Value)
            ubah_stok(Today, r.Cells(0).Value, 0, r.Cells(2).Value)
        Next
        ubah_kas(Today, 0, 0, total)
        DataGridView1.Rows.Clear()
    End Sub

End Class
