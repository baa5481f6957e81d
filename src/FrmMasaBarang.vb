''' <summary>
''' Every item's expiry date, soonest first (items without one last); the date picked is saved
''' for the selected item.
''' </summary>
Public Class FrmMasaBarang

    Sub tampil()
        tampil_grid(DataGridView1, "SELECT kode_barang, nama_barang, tanggal_kadaluarsa FROM " & tblbarang & _
                    " ORDER BY tanggal_kadaluarsa IS NULL, tanggal_kadaluarsa")
    End Sub

    Private Sub FrmMasaBarang_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then tampil()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        jalankan("UPDATE " & tblbarang & " SET tanggal_kadaluarsa=@0 WHERE kode_barang=@1", DateTimePicker1.Value.Date, DataGridView1.CurrentRow.Cells(0).Value)
        tampil()
    End Sub

End Class
