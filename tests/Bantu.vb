<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Steps the tests share: a clean test database with the user logged in, reading rows back, and
''' answering the message boxes and dialogs that the forms open.
''' </summary>
Module Bantu

    Function F() As TAS.My.MyProject.MyForms
        Return TAS.My.MyProject.Forms
    End Function

    ''' <summary>
    ''' Disposes every form, so that each test starts from new ones, empties every table of the test database, puts back the seeds and
    ''' two items and a supplier, and logs in as the seeded user.
    ''' </summary>
    Sub Siapkan()
        TAS.My.MySettings.Default.dbName = "tas_test"
        For Each p In F.GetType().GetProperties().Where(Function(x) x.PropertyType.IsSubclassOf(GetType(Form)))
            p.SetValue(F, Nothing)
        Next
        For Each t In {"tbluser", "tblsatuan", "tbljenis", "tblmerek", "tblbarang", "tblsupplier", "tblpegawai", "tblpelanggan", "tblbeli", _
                       "tblbelidetail", "tblretur", "tblreturdetail", "tbljual", "tbljualdetail", "tblstok", "tblkas"}
            jalankan("DELETE FROM " & t)
        Next
        jalankan("INSERT INTO tbluser VALUES ('admin', 'admin', 1)")
        jalankan("INSERT INTO tblpelanggan VALUES ('UMUM', 'Pelanggan Umum')")
        jalankan("INSERT INTO tblbarang VALUES ('B001', 'Beras', 'KG', 'J1', 'M1', 10000, 12000, NULL), ('B002', 'Gula', 'KG', 'J1', 'M1', 8000, 9500, NULL)")
        jalankan("INSERT INTO tblsupplier VALUES ('S001', 'Sumber Makmur')")
        Assert.Empty(Pesan(Sub() Masuk("admin", "admin")))
    End Sub

    Sub Masuk(ByVal id As String, ByVal pw As String)
        F.FrmMasuk.Show()
        F.FrmMasuk.TextBox1.Text = id
        F.FrmMasuk.TextBox2.Text = pw
        F.FrmMasuk.Button1.PerformClick()
    End Sub

    ''' <summary>
    ''' Buys 3 x B001 at its harga_beli and 2 x B002 at a changed price, with 10% ppn and 5% pot.
    ''' </summary>
    Sub Beli(ByVal no As String, ByVal tgl As Date)
        F.FrmMenuUtama.PembelianBarangToolStripMenuItem.PerformClick()
        With F.FrmPembelianBrg
            .TextBox1.Text = no
            .ComboBox1.SelectedItem = "S001"
            .DateTimePicker1.Value = tgl
            .TextBox2.Text = "10"
            .TextBox3.Text = "5"
            .ComboBox2.SelectedItem = "B001"
            Assert.Equal(10000D, CDec(.TextBox5.Text))
            .TextBox4.Text = "3"
            .Button1.PerformClick()
            .ComboBox2.SelectedItem = "B002"
            .TextBox4.Text = "2"
            .TextBox5.Text = "7500"
            .Button1.PerformClick()
            Assert.Equal(Format(47250D, "#,0.00"), .Label10.Text)
            Assert.Empty(Pesan(Sub() .Button2.PerformClick()))
        End With
    End Sub

    ''' <summary>
    ''' The first row of a query, its columns joined by "|"; "" when there is no row.
    ''' </summary>
    Function Baris(ByVal sql As String, ByVal ParamArray nilai() As Object) As String
        Baris = ""
        cari(sql, nilai)
        If dr.Read Then
            Dim kolom(dr.FieldCount - 1) As Object
            dr.GetValues(kolom)
            Baris = String.Join("|", kolom.Select(Function(k) If(TypeOf k Is Date, Format(k, "yyyy-MM-dd"), Convert.ToString(k))))
        End If
        dr.Close()
    End Function

    Function Kolom(ByVal dgv As DataGridView, ByVal c As Integer) As String()
        Return dgv.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) Convert.ToString(r.Cells(c).Value)).ToArray()
    End Function

    ''' <summary>
    ''' Clicks a cell of a grid, as the user does.
    ''' </summary>
    Sub Klik(ByVal dgv As DataGridView, ByVal baris As Integer)
        dgv.CurrentCell = dgv(1, baris)
        dgv.GetType().GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgv, {New DataGridViewCellEventArgs(1, baris)})
    End Sub

    ''' <summary>
    ''' Runs the step, closing each message box it opens, and returns their texts.
    ''' </summary>
    Function Pesan(ByVal langkah As Action) As List(Of String)
        Dim teks As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If frm.GetType().Name = "MessageBoxForm" Then
                                       teks.Add(frm.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm))
                                       frm.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            langkah()
        Finally
            t.Stop()
        End Try
        Return teks
    End Function

    ''' <summary>
    ''' Runs the step that opens the dialog, does the work inside it once it shows, then closes it.
    ''' </summary>
    Sub Dialog(ByVal dlg As Form, ByVal buka As Action, ByVal di_dalam As Action)
        Dim galat As Exception = Nothing
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               If Not dlg.Visible Then Exit Sub
                               t.Stop()
                               Try
                                   di_dalam()
                               Catch ex As Exception
                                   galat = ex
                               End Try
                               dlg.Close()
                           End Sub
        t.Start()
        Try
            buka()
        Finally
            t.Stop()
        End Try
        If galat IsNot Nothing Then Throw New Exception("in the dialog", galat)
    End Sub

    Sub Tunggu(ByVal ms As Integer)
        Dim akhir As Date = Now.AddMilliseconds(ms)
        Do While Now < akhir
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

End Module
