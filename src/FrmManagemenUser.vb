''' <summary>
''' The users who may log in through FrmMasuk, with their save right.
''' </summary>
Public Class FrmManagemenUser

    Sub tampil()
        tampil_grid(DataGridView1, "SELECT id_user, simpan FROM tbluser ORDER BY id_user")
    End Sub

    Private Sub FrmManagemenUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tampil()
    End Sub

    ''' <summary>
    ''' Adds the user, or gives an existing id the new password and right.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Trim(TextBox1.Text) = "" Or TextBox2.Text = "" Then
            MsgBox("User ID dan password harus diisi")
            Exit Sub
        End If
        jalankan("INSERT INTO tbluser VALUES (@0, @1, @2) ON DUPLICATE KEY UPDATE password=@1, simpan=@2", Trim(TextBox1.Text), TextBox2.Text, CheckBox1.Checked)
        TextBox2.Clear()
        tampil()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        jalankan("DELETE FROM tbluser WHERE id_user=@0", Trim(TextBox1.Text))
        tampil()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub
        TextBox1.Text = DataGridView1(0, e.RowIndex).Value
        CheckBox1.Checked = DataGridView1(1, e.RowIndex).Value
    End Sub

End Class
