''' <summary>
''' Covers user management through the form opened from the main menu. The tests add a user, log in
''' as that user, then update and delete it, and check that blank input is refused. CheckBox1 sets
''' the save right, which is stored in the simpan column and decides the status text shown after
''' login.
''' </summary>
Public Class PenggunaTests

    Sub New()
        Siapkan()
    End Sub

    <Fact>
    Sub Pengguna_baru_bisa_masuk_lalu_dihapus()
        F.FrmMenuUtama.TambahPenggunaToolStripMenuItem.PerformClick()
        With F.FrmManagemenUser
            .TextBox1.Text = "kasir1"
            .TextBox2.Text = "rahasia"
            .CheckBox1.Checked = False
            Assert.Empty(Pesan(Sub() .Button1.PerformClick()))
            Assert.Equal({"admin", "kasir1"}, Kolom(.DataGridView1, 0))
        End With
        F.FrmMenuUtama.Close()
        Masuk("kasir1", "rahasia")
        Assert.True(F.FrmMenuUtama.Visible)
        ' kasir1 was saved without the save right, so the status reads the opposite of admin's
        ' "Dapat Menyimpan".
        Assert.Equal("Tidak dapat menyimpan", F.FrmMenuUtama.ToolStripStatusLabel5.Text)

        ' Saving an id that exists changes its password and right; deleting it ends its logins.
        F.FrmMenuUtama.TambahPenggunaToolStripMenuItem.PerformClick()
        With F.FrmManagemenUser
            .TextBox1.Text = "kasir1"
            .TextBox2.Text = "baru"
            .CheckBox1.Checked = True
            ' Saving an existing id updates that row in place rather than adding one, and the
            ' checked right is stored as 1.
            .Button1.PerformClick()
            Assert.Equal("baru|1", Baris("SELECT password, simpan FROM tbluser WHERE id_user='kasir1'"))
            Klik(.DataGridView1, 1)
            .Button2.PerformClick()
            Assert.Equal({"admin"}, Kolom(.DataGridView1, 0))
        End With
        F.FrmMenuUtama.Close()
        Assert.Equal({"User ID atau password salah"}, Pesan(Sub() Masuk("kasir1", "baru")))
    End Sub

    <Fact>
    Sub Id_atau_password_kosong_ditolak()
        F.FrmMenuUtama.TambahPenggunaToolStripMenuItem.PerformClick()
        With F.FrmManagemenUser
            .TextBox1.Text = "kasir2"
            Assert.Equal({"User ID dan password harus diisi"}, Pesan(Sub() .Button1.PerformClick()))
            ' A space-only id counts as empty even when a password is given, and tbluser keeps
            ' only admin.
            .TextBox1.Text = " "
            .TextBox2.Text = "x"
            Assert.Equal({"User ID dan password harus diisi"}, Pesan(Sub() .Button1.PerformClick()))
        End With
        Assert.Equal("1", Baris("SELECT COUNT(*) FROM tbluser"))
    End Sub

End Class
