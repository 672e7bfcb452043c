Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Private Sub Label227_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label227.Click
        ' Validation runs in a fixed order: code, first name, surname, phone, main subject, then
        ' code reuse. Each failure shows a message, focuses the field where there is one, and
        ' exits before anything is written, so a rejected save leaves no rows behind.
        Dim ogr_katsayi, ogr_maas, ogr_MufSaat, ogr_ani_kaybi As Decimal
        Dim ana_blok, ana_dakika As Integer
        Dim ana_dakika_s, ana_saat_s As String
        Dim bflag As Integer
        Dim bos_derg(139) As String
        If Trim(TextBox4.Text) = "" Then
            MsgBox("   'Ogretmen Kodu' Bilgisi Bos Birakilamaz. Lutfen Bir Ogretmen Kodu Giriniz.", MsgBoxStyle.OkOnly, "Ogretmen Kodu Girilmemis.!")
            TextBox4.Select()
            Exit Sub
        End If
        If Trim(TextBox5.Text) = "" Then
            MsgBox("   'Ogretmen Adi' Bilgisi Bos Birakilamaz. Lutfen Bir Ogretmen Adi Giriniz.", MsgBoxStyle.OkOnly, "Ogretmen Adi Girilmemis.!")
            TextBox5.Select()
            Exit Sub
        End If
        If Trim(TextBox6.Text) = "" Then
            MsgBox("   'Ogretmen Soyadi' Bilgisi Bos Birakilamaz. Lutfen Bir Ogretmen Soyadi Giriniz.", MsgBoxStyle.OkOnly, "Ogretmen Soyadi Girilmemis.!")
            TextBox6.Select()
            Exit Sub
        End If
        ' An empty phone is accepted. Any trimmed length from 1 to 10 is rejected, so a value such
        ' as "0535123456" (10 characters) stops the save. Lengths of 11 or more pass, and no digit
        ' check is made here.
        If Len(Trim(TextBox9.Text)) > 0 And Len(Trim(TextBox9.Text)) < 11 Then
            MsgBox("   'Ogretmenin Cep Telefonu' Bilgisine Eksik Numara Girdiniz. Bu Durum Ogretmeninizin Cep Telefonuna Programdan Sms Atma Isleminizin Basarisiz Olmasina Neden Olur. Bu Bilgiyi Daha Sonra Girmek Isterseniz Simdilik Tamamen Bos Birakin Yada Numarasini Biliyorsaniz 05351234567 Formatinda Cep Telefonu Numarasini Giriniz.", MsgBoxStyle.OkOnly, "Ogretmen Cep Telefon Numarasi Eksik.")
            TextBox9.Select()
            Exit Sub
        End If
        '*****DERS KISMI SECILMEDEN KAYDEDİLEMEZ*****
        Dim ana_bransI As String = ""
        Dim secili_bransI As Integer = 0
        Dim i As Integer
        ' Column 0 of DataGridView3 is the check mark and column 1 is the subject text. The loop
        ' counts checked rows and keeps the text of the last checked one, so the count alone
        ' decides whether exactly one main subject was chosen.
        If DataGridView3.Rows.Count > 0 Then
            For i = 0 To DataGridView3.Rows.Count - 1
                If DataGridView3.Rows(i).Cells(0).Value = True Then
                    secili_bransI = secili_bransI + 1
                    ana_bransI = Trim(DataGridView3.Rows(i).Cells(1).Value)
                End If
            Next
        End If
        If secili_bransI = 0 Then
            MsgBox("          Ogretmen Icin Hicbir Ana Brans Secmemissiniz. Lutfen Ogretmeniniz Icin Sadece 1 Adet Ana Brans Seciniz.", MsgBoxStyle.OkOnly, "Ana Brans Secilmemis")
            Exit Sub
        End If
        If secili_bransI > 1 Then
            MsgBox("          Ogretmen Icin Sadece 1 Ana Brans Secebilirsiniz. Ogretmeninizin Farkli Branslari Varsa; Bu Branslardan 1 Tanesini Ana Brans Listesinden, Digerlerini Yan Brans Listesinden Isaretleyiniz.", MsgBoxStyle.OkOnly, "1 den Fazla Ana Brans Secilmis")
            Exit Sub
        End If
        ' Code reuse is checked three ways: a live teacher whose lookup returns 1, a row in the
        ' deleted-teachers table, or lessons still stored under the code. Any hit blocks the save.
        Dim ogretmen_mevcutmu As Integer = OgretmenlerTableAdapter1.OgretmenKoduKayitlimi(Trim(TextBox4.Text))
        If ogretmen_mevcutmu = 1 Then
            MsgBox("       Kodu " & TextBox4.Text & " olan bir ogretmen sisteme daha once kaydedilmistir. Lutfen baska bir ogretmen kodu giriniz.", MsgBoxStyle.OkOnly, "Ogretmen Kodu Sistemde Zaten Kayitli")
            TextBox4.Select()
            Exit Sub
        Else
            ' Bul fills the SilinenOgretmenler table for this code, and the message then reads the
            ' first row of SilinenOgretmenlerDataGridView. Cells 1 and 2 supply the name and
            ' surname, and cell 4 supplies the deletion date shown to the user.
            SilinenOgretmenlerTableAdapter.Bul(Me.Database1DataSet.SilinenOgretmenler, Trim(TextBox4.Text))
            If SilinenOgretmenlerDataGridView.Rows.Count > 0 Then
                MsgBox("          '" & Trim(TextBox4.Text) & "' Ogretmen Koduyla Daha Once Programa " & Trim(SilinenOgretmenlerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(SilinenOgretmenlerDataGridView.Rows(0).Cells(2).Value) & " Adli Ogretmen Kaydedilmis ve " & Trim(SilinenOgretmenlerDataGridView.Rows(0).Cells(4).Value) & " Tarihinde Bu Ogretmenin Kaydi Silinmistir. Bu Ogretmenin Odeme ve Ders Bilgileri ile Karisiklik Yasanmamasi Icin Lutfen Baska Bir Ogretmen Kodu Belirleyin.", MsgBoxStyle.OkOnly, "Ogretmen Kodunu Degistirin")
                TextBox4.Select()
                Exit Sub
            End If
            ' This check is kept separate because lessons can still exist for a code that appears
            ' in neither teacher table. The returned count is quoted in the message.
            ogretmen_mevcutmu = DerslerTableAdapter1.BuKodluKacOgrtmnVar(Trim(TextBox4.Text))
            If ogretmen_mevcutmu > 0 Then
                MsgBox("       Kodu " & TextBox4.Text & " olan bir ogretmen sisteme daha once kaydedilip silinmistir. Ancak bu ogretmene ait " & ogretmen_mevcutmu & " adet ders hala veritabaninda bulunmaktadir. Bu dersler ogrencilerin ders bilglerini etkilememek amaciyla program tarafindan silinmeden birakilmistir. Ayni kod ile yeni bir ogretmen kaydederseniz ders raporlarinda karisikliklar olusabilecegi icin bu kodun kullanimi program tarafindan engellenmistir. Lutfen baska bir kod kullaniniz. (Ogretmen kodu sadece programin isleyisi icin kullanilmaktadir, baska bir yerde size sorulmayacaktir. Bu sebeple rasgele baska bir kod verebilirsiniz.)", MsgBoxStyle.OkOnly, "Ogretmen Kodunu Degistirin.!")
                TextBox4.Select()
                Exit Sub
            End If
        End If
        '******BOS TEXTLER SIFIR YAPILIYOR********
        If Trim(TextBox7.Text) = "" Then
            TextBox7.Text = "0"
        End If
        If Trim(TextBox8.Text) = "" Then
            TextBox8.Text = "0"
        End If
        If Trim(TextBox27.Text) = "" Then
            TextBox27.Text = "0"
        End If
        If Trim(TextBox28.Text) = "" Then
            TextBox28.Text = "0"
        End If
        ' Each amount is built from the whole part in a text box plus its combo box read as
        ' hundredths. For example, TextBox7 "1500" and ComboBox3 "25" give 1500 + 0.25 = 1500.25.
        ' Val stops at the first character it cannot parse, so stray text does not raise an error
        ' here.
        ogr_maas = CDec(Val(Trim(TextBox7.Text)) + Val(ComboBox3.Text) / 100)
        ogr_katsayi = CDec(Val(Trim(TextBox8.Text)) + Val(ComboBox4.Text) / 100)
        ogr_MufSaat = CDec(Val(Trim(TextBox27.Text)) + Val(ComboBox5.Text) / 100)
        ogr_ani_kaybi = CDec(Val(Trim(TextBox28.Text)) + Val(ComboBox6.Text) / 100)
        ' Names and the main subject are lower-cased and then converted to proper case, so "AHMET"
        ' and "ahmet" are both stored as "Ahmet". The last argument is written as 0.
        OgretmenlerTableAdapter1.Insert(Trim(TextBox4.Text), StrConv(LCase(Trim(TextBox5.Text)), VbStrConv.ProperCase), StrConv(LCase(Trim(TextBox6.Text)), VbStrConv.ProperCase), StrConv(LCase(Trim(ana_bransI)), VbStrConv.ProperCase), 0)
        ' The four rates are stored as formatted text, so 1500.25 becomes "1,500.25". Separators
        ' follow the current culture. Argument order here is coefficient, salary, the TextBox28
        ' value and the TextBox27 value, which differs from the order of the lines above.
        MuhOgretmenUcretleriTableAdapter.Insert(Trim(TextBox4.Text), Format(ogr_katsayi, "#,##0.00"), Format(ogr_maas, "#,##0.00"), Format(ogr_ani_kaybi, "#,##0.00"), Format(ogr_MufSaat, "#,##0.00"))
        ' The phone row stores the raw trimmed phone text along with the full name in proper case.
        OgretmenTelTableAdapter.Insert(Trim(TextBox4.Text), Trim(TextBox9.Text), StrConv(LCase(Trim(TextBox5.Text) & " " & Trim(TextBox6.Text)), VbStrConv.ProperCase))
        '****YAN BRANSLARI EKLEME******
        If DataGridView4.Rows.Count > 0 Then
            For i = 0 To DataGridView4.Rows.Count - 1
                If DataGridView4.Rows(i).Cells(0).Value = True Then
                    YanBranslarTableAdapter.Insert(Trim(TextBox4.Text), StrConv(LCase(Trim(DataGridView4.Rows(i).Cells(1).Value)), VbStrConv.ProperCase))
                End If
            Next
        End If
        ' The hour and minute are zero-padded by hand into "HH:mm". For example, 9:05 gives "9"
        ' and "5", which become "09" and "05", so the stored time is "09:05".
        ana_blok = Now.Hour
        ana_dakika = Now.Minute
        ana_saat_s = ana_blok
        If Len(ana_saat_s) = 1 Then ana_saat_s = "0" & ana_saat_s
        ana_dakika_s = ana_dakika
        If Len(ana_dakika_s) = 1 Then ana_dakika_s = "0" & ana_dakika_s
        ana_saat_s = ana_saat_s & ":" & ana_dakika_s
        ' The history entry is tagged "Guncelleme" and records today's short date, the padded time
        ' and the current user name taken from Form5.Kullanici.
        IslemGecmisiOgretmenYeniTableAdapter.Insert(Trim(TextBox4.Text), Trim(TextBox5.Text), Trim(TextBox6.Text), "Guncelleme", Format(Today.Date, "Short Date"), Trim(ana_saat_s), "OGRETMEN SISTEME KAYDEDILDI.", Trim(Form5.Kullanici))
        ' bos_derg holds 140 slots in blocks of 20 per grid column, and every slot starts as "k".
        ' A cell whose ToolTipText is "Bos" turns its slot into "a" at index column*20 + row. For
        ' example, row 3 of column 2 maps to 43. This layout relies on DataGridView1 having at
        ' most 20 rows, because the row index plus 120 must stay within 139.
        For bflag = 0 To 139
            bos_derg(bflag) = "k"
        Next bflag
        For i = 0 To DataGridView1.Rows.Count - 1
            ' The tooltip, not the cell image, is what gets saved. Any tooltip other than "Bos",
            ' including an empty one, leaves the slot at "k".
            If DataGridView1.Rows(i).Cells(0).ToolTipText = "Bos" Then bos_derg(i) = "a"
            If DataGridView1.Rows(i).Cells(1).ToolTipText = "Bos" Then bos_derg(i + 20) = "a"
            If DataGridView1.Rows(i).Cells(2).ToolTipText = "Bos" Then bos_derg(i + 40) = "a"
            If DataGridView1.Rows(i).Cells(3).ToolTipText = "Bos" Then bos_derg(i + 60) = "a"
            If DataGridView1.Rows(i).Cells(4).ToolTipText = "Bos" Then bos_derg(i + 80) = "a"
            If DataGridView1.Rows(i).Cells(5).ToolTipText = "Bos" Then bos_derg(i + 100) = "a"
            If DataGridView1.Rows(i).Cells(6).ToolTipText = "Bos" Then bos_derg(i + 120) = "a"
        Next
        ' All 140 slots are passed positionally in index order, so slot n always lands in the nth
        ' availability field after the code.
        DersKapatmaTableAdapter1.Insert(Trim(TextBox4.Text), bos_derg(0), bos_derg(1), bos_derg(2), bos_derg(3), bos_derg(4), bos_derg(5), bos_derg(6), bos_derg(7), bos_derg(8), bos_derg(9), bos_derg(10), bos_derg(11), bos_derg(12), bos_derg(13), bos_derg(14), bos_derg(15), bos_derg(16), bos_derg(17), bos_derg(18), bos_derg(19), bos_derg(20), bos_derg(21), bos_derg(22), bos_derg(23), bos_derg(24), bos_derg(25), bos_derg(26), bos_derg(27), bos_derg(28), bos_derg(29), bos_derg(30), bos_derg(31), bos_derg(32), bos_derg(33), bos_derg(34), bos_derg(35), bos_derg(36), bos_derg(37), bos_derg(38), bos_derg(39), bos_derg(40), bos_derg(41), bos_derg(42), bos_derg(43), bos_derg(44), bos_derg(45), bos_derg(46), bos_derg(47), bos_derg(48), bos_derg(49), bos_derg(50), bos_derg(51), bos_derg(52), bos_derg(53), bos_derg(54), bos_derg(55), bos_derg(56), bos_derg(57), bos_derg(58), bos_derg(59), bos_derg(60), bos_derg(61), bos_derg(62), bos_derg(63), bos_derg(64), bos_derg(65), bos_derg(66), bos_derg(67), bos_derg(68), bos_derg(69), bos_derg(70), bos_derg(71), bos_derg(72), bos_derg(73), bos_derg(74), bos_derg(75), bos_derg(76), bos_derg(77), bos_derg(78), bos_derg(79), bos_derg(80), bos_derg(81), bos_derg(82), bos_derg(83), bos_derg(84), bos_derg(85), bos_derg(86), bos_derg(87), bos_derg(88), bos_derg(89), bos_derg(90), bos_derg(91), bos_derg(92), bos_derg(93), bos_derg(94), bos_derg(95), bos_derg(96), bos_derg(97), bos_derg(98), bos_derg(99), bos_derg(100), bos_derg(101), bos_derg(102), bos_derg(103), bos_derg(104), bos_derg(105), bos_derg(106), bos_derg(107), bos_derg(108), bos_derg(109), bos_derg(110), bos_derg(111), bos_derg(112), bos_derg(113), bos_derg(114), bos_derg(115), bos_derg(116), bos_derg(117), bos_derg(118), bos_derg(119), bos_derg(120), bos_derg(121), bos_derg(122), bos_derg(123), bos_derg(124), bos_derg(125), bos_derg(126), bos_derg(127), bos_derg(128), bos_derg(129), bos_derg(130), bos_derg(131), bos_derg(132), bos_derg(133), bos_derg(134), bos_derg(135), bos_derg(136), bos_derg(137), bos_derg(138), bos_derg(139))
        ' After the inserts, only the code, name, surname and phone are cleared. The pay boxes and
        ' combo boxes keep their values for the next entry. The inserts run one after another with
        ' no transaction in this method, so an exception partway through leaves the earlier rows
        ' saved.
        TextBox6.Text = ""
        TextBox5.Text = ""
        TextBox4.Text = ""
        TextBox9.Text = ""
        BransDoldur()
        MsgBox("         Ogretmeniniz sisteme basari ile kaydedildi.", MsgBoxStyle.OkOnly, "Kayit Basarili.!")
        TextBox4.Select()
    End Sub

    Private Sub Label228_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label228.Click
        ' Pay boxes are reset to "0" rather than emptied, and each combo box goes back to its
        ' first item. BransDoldur is called here as well as after a successful save.
        TextBox7.Text = "0"
        TextBox8.Text = "0"
        TextBox27.Text = "0"
        TextBox28.Text = "0"
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox9.Text = ""
        ComboBox3.SelectedIndex = 0
        ComboBox4.SelectedIndex = 0
        ComboBox5.SelectedIndex = 0
        ComboBox6.SelectedIndex = 0
        BransDoldur()
        TextBox4.Select()
    End Sub

    Private Sub Label229_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label229.Click
        ' Cell 0 of the first row of SaatlerDataGridView holds how many slots to show. Cells 1 to
        ' n of row 0 hold the start labels and cells 1 to n of row 1 hold the end labels. A count
        ' of 0 skips the loop, and the count must not exceed the rows of DataGridView1 or the
        ' label arrays.
        For i = 1 To SaatlerDataGridView.Rows(0).Cells(0).Value
            HficiLabel(i - 1).Text = SaatlerDataGridView.Rows(0).Cells(i).Value
            HfsonuLabel(i - 1).Text = SaatlerDataGridView.Rows(1).Cells(i).Value
            ' Each of the seven cells in the row gets the Dolu20 image and the "Dolu" tooltip. The
            ' save reads only the tooltip, so these slots are stored as "k".
            DataGridView1.Rows(i - 1).Cells(0).Value = My.Resources.Dolu20
            DataGridView1.Rows(i - 1).Cells(0).ToolTipText = "Dolu"
            DataGridView1.Rows(i - 1).Cells(1).Value = My.Resources.Dolu20
            DataGridView1.Rows(i - 1).Cells(1).ToolTipText = "Dolu"
            DataGridView1.Rows(i - 1).Cells(2).Value = My.Resources.Dolu20
            DataGridView1.Rows(i - 1).Cells(2).ToolTipText = "Dolu"
            DataGridView1.Rows(i - 1).Cells(3).Value = My.Resources.Dolu20
            DataGridView1.Rows(i - 1).Cells(3).ToolTipText = "Dolu"
            DataGridView1.Rows(i - 1).Cells(4).Value = My.Resources.Dolu20
            DataGridView1.Rows(i - 1).Cells(4).ToolTipText = "Dolu"
            DataGridView1.Rows(i - 1).Cells(5).Value = My.Resources.Dolu20
            DataGridView1.Rows(i - 1).Cells(5).ToolTipText = "Dolu"
            DataGridView1.Rows(i - 1).Cells(6).Value = My.Resources.Dolu20
            DataGridView1.Rows(i - 1).Cells(6).ToolTipText = "Dolu"
        Next i
    End Sub

    Private Sub Label230_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label230.Click
        For i = 1 To SaatlerDataGridView.Rows(0).Cells(0).Value
            HficiLabel(i - 1).Text = SaatlerDataGridView.Rows(0).Cells(i).Value
            HfsonuLabel(i - 1).Text = SaatlerDataGridView.Rows(1).Cells(i).Value
            ' This mirrors the fill action above but uses the Bos20 image and the "Bos" tooltip,
            ' so a save right afterwards stores "a" for every displayed slot.
            DataGridView1.Rows(i - 1).Cells(0).Value = My.Resources.Bos20
            DataGridView1.Rows(i - 1).Cells(0).ToolTipText = "Bos"
            DataGridView1.Rows(i - 1).Cells(1).Value = My.Resources.Bos20
            DataGridView1.Rows(i - 1).Cells(1).ToolTipText = "Bos"
            DataGridView1.Rows(i - 1).Cells(2).Value = My.Resources.Bos20
            DataGridView1.Rows(i - 1).Cells(2).ToolTipText = "Bos"
            DataGridView1.Rows(i - 1).Cells(3).Value = My.Resources.Bos20
            DataGridView1.Rows(i - 1).Cells(3).ToolTipText = "Bos"
            DataGridView1.Rows(i - 1).Cells(4).Value = My.Resources.Bos20
            DataGridView1.Rows(i - 1).Cells(4).ToolTipText = "Bos"
            DataGridView1.Rows(i - 1).Cells(5).Value = My.Resources.Bos20
            DataGridView1.Rows(i - 1).Cells(5).ToolTipText = "Bos"
            DataGridView1.Rows(i - 1).Cells(6).Value = My.Resources.Bos20
            DataGridView1.Rows(i - 1).Cells(6).ToolTipText = "Bos"
        Next i
    End Sub

    Private Sub Label231_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label231.Click
        ' The panel is stretched to 1038 by 640 from the form's top-left corner before it is
        ' shown. TextBox26 is cleared and focused so typing starts fresh each time the panel
        ' opens.
        Panel15.Top = 1
        Panel15.Left = 1
        Panel15.Width = 1038
        Panel15.Height = 640
        Panel15.Visible = True
        TextBox26.Text = ""
        TextBox26.Select()
    End Sub
    Private Sub Label232_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label232.Click
        ' The DersKapatmaSinif table is refilled first, and DataGridView5's row count is then used
        ' to decide whether any plan exists. With zero rows the user gets a message and Panel16
        ' stays hidden.
        Me.DersKapatmaSinifTableAdapter.Fill(Me.Database2DataSet.DersKapatmaSinif)
        If DataGridView5.Rows.Count = 0 Then
            MsgBox("          Programa Daha Once Hicbir Plan Kaydetmemissiniz.", MsgBoxStyle.OkOnly, "Plan Yok")
            Exit Sub
        End If
        Panel16.Top = 1
        Panel16.Left = 1
        Panel16.Width = 1038
        Panel16.Height = 640
        Panel16.Visible = True
    End Sub

End Class
