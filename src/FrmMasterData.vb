''' <summary>
''' One form for the four master lists. The code in TextBox2 (brg, splr, pgwi, plgn) picks the table.
''' </summary>
Public Class FrmMasterData

    Dim tabel As String

    ''' <summary>
    ''' Picks the table and the caption from the code in TextBox2.
    ''' </summary>
    Sub cek_nama()
        Select Case TextBox2.Text
            Case "brg"
                tabel = tblbarang
                Me.Text = "Data Barang"
            Case "splr"
                tabel = tblsupplier
                Me.Text = "Data Supplier"
            Case "pgwi"
                tabel = "tblpegawai"
                Me.Text = "Data Pegawai"
            Case "plgn"
                tabel = tblpelanggan
                Me.Text = "Data Pelanggan"
        End Select
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        isi_tabel(DataGridView1, tabel)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        simpan_tabel(DataGridView1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        hapus_tabel(DataGridView1)
    End Sub

End Class
