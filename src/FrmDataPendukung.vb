''' <summary>
''' One dialog for units, types and brands of items. The caption that the main window sets before
''' ShowDialog names the list.
''' </summary>
Public Class FrmDataPendukung

    ''' <summary>
    ''' The dialog is shown again and again with another caption, so the list is loaded each time
    ''' it becomes visible.
    ''' </summary>
    Private Sub FrmDataPendukung_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False Then Exit Sub
        Select Case Me.Text
            Case "Satuan Barang"
                isi_tabel(DataGridView1, "tblsatuan")
            Case "Jenis Barang"
                isi_tabel(DataGridView1, "tbljenis")
            Case "Merek Barang"
                isi_tabel(DataGridView1, "tblmerek")
        End Select
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        simpan_tabel(DataGridView1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        hapus_tabel(DataGridView1)
    End Sub

End Class
