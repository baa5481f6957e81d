''' <summary>
''' Checks login results starting from the state Siapkan leaves. After a correct login the main menu
''' must be open, with the host name, the save right and the server address shown. Keluar must bring
''' the login form back. Wrong or empty credentials must keep the login form visible, show one
''' message each and never open the main menu.
''' </summary>
Public Class MasukTests

    Sub New()
        Siapkan()
    End Sub

    <Fact>
    Sub Login_benar_membuka_menu_utama()
        Tunggu(300)
        Assert.False(F.FrmMasuk.Visible)
        Assert.True(F.FrmMenuUtama.Visible)
        Assert.StartsWith("TAS", F.FrmMenuUtama.Text)
        Assert.Contains("PC " & Net.Dns.GetHostName, F.FrmMenuUtama.Text)
        Assert.Equal("Dapat Menyimpan", F.FrmMenuUtama.ToolStripStatusLabel5.Text)
        Assert.Equal("127.0.0.1", F.FrmMenuUtama.Label5.Text)
        ' Keluar brings the login back.
        F.FrmMenuUtama.KeluarToolStripMenuItem.PerformClick()
        Assert.True(F.FrmMasuk.Visible)
    End Sub

    <Fact>
    Sub Login_salah_tetap_di_FrmMasuk()
        F.FrmMenuUtama.Close()
        Assert.Equal({"User ID atau password salah"}, Pesan(Sub() Masuk("admin", "salah")))
        Assert.Equal({"User ID atau password salah"}, Pesan(Sub() Masuk("admin", "ADMIN")))
        Assert.Equal({"User ID atau password salah"}, Pesan(Sub() Masuk("", "")))
        Assert.True(F.FrmMasuk.Visible)
        Assert.False(Application.OpenForms.Cast(Of Form).Any(Function(frm) frm.Name = "FrmMenuUtama"))
    End Sub

End Class
