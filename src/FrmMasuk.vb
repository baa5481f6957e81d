Public Class FrmMasuk

    ''' <summary>
    ''' A right user id and password (compared as typed, case and spaces included) hides this window
    ''' and opens the main window with that user's save right. The id stays in TextBox1, where
    ''' FrmKasir reads it as id_user.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call cari("SELECT simpan FROM tbluser WHERE id_user=@0 AND password=BINARY @1", TextBox1.Text, TextBox2.Text)
        If dr.Read = False Then
            dr.Close()
            MsgBox("User ID atau password salah")
            Exit Sub
        End If
        FrmMenuUtama.CheckBox1.Checked = dr("simpan")
        dr.Close()
        TextBox2.Clear()
        Me.Hide()
        FrmMenuUtama.Show()
    End Sub

End Class
