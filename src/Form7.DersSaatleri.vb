Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Weekday lesson-time boxes. The handlers below always walk indices 0 to 19, so this array
    ''' must hold at least twenty boxes before any of them runs. Index 0 is the first lesson.
    ''' </summary>
    Dim HaftaIciSaatler(19) As MaskedTextBox
    ''' <summary>
    ''' Weekend counterpart of HaftaIciSaatler. It is filled, cleared and saved by the same index
    ''' range, 0 to 19.
    ''' </summary>
    Dim HaftaSonuSaatler(19) As MaskedTextBox

    ''' <summary>
    ''' Used only by Label171_Click, which calls SaatGuncelle once for the weekday row and once for
    ''' the weekend row.
    ''' </summary>
    Friend WithEvents SaatlerTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.SaatlerTableAdapter
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Serves the topic pool: KonuKacTaneVar for duplicate checks, Insert and KonuSil for changes,
    ''' and Fill to reload the grid after each change.
    ''' </summary>
    Friend WithEvents KonularTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.KonularTableAdapter
    Friend WithEvents KonularDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Its Text is read as a second topic field on insert, cut to 40 characters. It is cleared
    ''' together with TextBox4.
    ''' </summary>
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents DigerGelirTurleriTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.DigerGelirTurleriTableAdapter
    Friend WithEvents DigerGiderTurleriTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.DigerGiderTurleriTableAdapter
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents DigerGiderTurleriDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DigerGelirTurleriDataGridView As System.Windows.Forms.DataGridView


#Region "Ders Saatleri"

    ''' <summary>
    ''' Generates the weekday start times. It validates the first time, clears all twenty weekday
    ''' boxes, writes the first time into box 0, and then adds the step repeatedly for the remaining
    ''' lessons.
    ''' </summary>
    Private Sub Label169_Click(sender As System.Object, e As System.EventArgs) Handles Label169.Click

        ' A shorter text means the time was not typed with both hour digits and both minute
        ' digits. In that case, nothing is changed.
        If Len(MaskedTextBox41.Text) < 5 Then
            MsgBox("     Lutfen '1. Ders Baslama Saati' Bilgisini Duzeltin. (09:30 Seklinde '0' lari da Yazarak Giriniz.)", , "Hatali Saat Girisi.!")
            MaskedTextBox41.Focus()
            Exit Sub

        End If

        Dim baslamasaat As String
        Dim baslamadakika As String

        ' These stay Strings. Later comparisons and arithmetic work through Visual Basic's
        ' implicit numeric conversion, and the results are turned back into strings.
        baslamasaat = Mid(MaskedTextBox41.Text, 1, 2)
        baslamadakika = Mid(MaskedTextBox41.Text, 4, 2)

        ' The string is compared as a number, so an hour of "24" or more is rejected before any
        ' box is touched.
        If baslamasaat > 23 Then
            MsgBox("     Lutfen '1. Ders Baslama Saati' Bilgisini Duzeltin. (00:00 Ile 23:59 Arasinda Bir Saat Yaziniz.)", , "Hatali Saat Girisi.!")
            MaskedTextBox41.Focus()
            Exit Sub
        End If

        If baslamadakika > 59 Then
            MsgBox("     Lutfen '1. Ders Baslama Saati' Bilgisini Duzeltin. (00:00 Ile 23:59 Arasinda Bir Saat Yaziniz.)", , "Hatali Saat Girisi.!")
            MaskedTextBox41.Focus()
            Exit Sub
        End If

        'Hafta ici saatleri kutularindan temizle
        Dim ab As Integer = 0
        ' Clears every weekday box first, so lessons from a longer earlier run do not remain after
        ' a shorter one.
        Do
            HaftaIciSaatler(ab).Text = ""
            ab = ab + 1
        Loop While ab <= 19

        'Hafta Icindeki Dersler:
        HaftaIciSaatler(0).Text = baslamasaat & baslamadakika

        Dim ic3 As Decimal
        Dim ic4 As Integer

        Dim kuvvet2 As Decimal
        ' With one lesson this is 0 and the loop body never runs, so only box 0 is filled.
        kuvvet2 = NumericUpDown2.Value - 1

        ' The counter is Decimal and is used directly as the array index. Iteration ic3 writes box
        ' ic3.
        For ic3 = 1 To kuvvet2
            ' String plus Double adds numerically. For example, a start of 09:30 with a 40-minute
            ' lesson and a 10-minute break gives 30 + 50 = 80.
            baslamadakika = baslamadakika + CType((NumericUpDown3.Value + NumericUpDown1.Value), Double)

            ic4 = 1
            ' Each pass carries one hour out of the minutes while they exceed 59. Eight passes
            ' clear up to eight hours of overflow per step. Continuing the example, 80 becomes
            ' hour 10 and minute 20 after one pass; later passes change nothing.
            Do
                If baslamadakika > 59 Then
                    baslamasaat = baslamasaat + 1
                    baslamadakika = baslamadakika - 60
                End If
                ic4 = ic4 + 1
            Loop While ic4 <= 8

            ' Wraps past midnight. Starting at 23:50 with a 50-minute step, minute 100 carries to
            ' hour 24, which becomes 0 and is later padded to "00", giving "0040".
            If baslamasaat > 23 Then
                baslamasaat = baslamasaat - 24
            End If

            ' Arithmetic drops leading zeros: 20 - 15 leaves "5" and 24 - 24 leaves "0". The pad
            ' restores two digits each, so the concatenation is always four digits.
            If Len(baslamadakika) = 1 Then baslamadakika = "0" & baslamadakika
            If Len(baslamasaat) = 1 Then baslamasaat = "0" & baslamasaat

            ' The value is written as four digits with no colon, such as "1020". The colon is not
            ' inserted by this code.
            HaftaIciSaatler(ic3).Text = baslamasaat & baslamadakika

        Next
        '---

    End Sub

    ''' <summary>
    ''' Same generation as Label169_Click, using the same start time, count and step, but it fills
    ''' the weekend boxes.
    ''' </summary>
    Private Sub Label170_Click(sender As System.Object, e As System.EventArgs) Handles Label170.Click

        If Len(MaskedTextBox41.Text) < 5 Then
            MsgBox("     Lutfen '1. Ders Baslama Saati' Bilgisini Duzeltin. (09:30 Seklinde '0' lari da Yazarak Giriniz.)", , "Hatali Saat Girisi.!")
            MaskedTextBox41.Focus()
            Exit Sub

        End If

        Dim baslamasaat As String
        Dim baslamadakika As String

        baslamasaat = Mid(MaskedTextBox41.Text, 1, 2)
        baslamadakika = Mid(MaskedTextBox41.Text, 4, 2)

        If baslamasaat > 23 Then
            MsgBox("     Lutfen '1. Ders Baslama Saati' Bilgisini Duzeltin. (00:00 Ile 23:59 Arasinda Bir Saat Yaziniz.)", , "Hatali Saat Girisi.!")
            MaskedTextBox41.Focus()
            Exit Sub
        End If

        If baslamadakika > 59 Then
            MsgBox("     Lutfen '1. Ders Baslama Saati' Bilgisini Duzeltin. (00:00 Ile 23:59 Arasinda Bir Saat Yaziniz.)", , "Hatali Saat Girisi.!")
            MaskedTextBox41.Focus()
            Exit Sub
        End If

        'Hafta sonu saatleri kutularindan temizle
        Dim ab As Integer = 0
        Do
            ' Weekend boxes are reset to four spaces, unlike the empty string used for weekday
            ' boxes. Label171_Click treats both cases alike when its trimmed text reduces to ":".
            HaftaSonuSaatler(ab).Text = "    "
            ab = ab + 1
        Loop While ab <= 19

        'Hafta Sonundaki Dersler:
        HaftaSonuSaatler(0).Text = baslamasaat & baslamadakika

        Dim ic3 As Decimal
        Dim ic4 As Integer

        Dim kuvvet2 As Decimal
        kuvvet2 = NumericUpDown2.Value - 1

        For ic3 = 1 To kuvvet2
            baslamadakika = baslamadakika + CType((NumericUpDown3.Value + NumericUpDown1.Value), Double)

            ic4 = 1
            Do
                If baslamadakika > 59 Then
                    baslamasaat = baslamasaat + 1
                    baslamadakika = baslamadakika - 60
                End If
                ic4 = ic4 + 1
            Loop While ic4 <= 8

            If baslamasaat > 23 Then
                baslamasaat = baslamasaat - 24
            End If

            If Len(baslamadakika) = 1 Then baslamadakika = "0" & baslamadakika
            If Len(baslamasaat) = 1 Then baslamasaat = "0" & baslamasaat
            HaftaSonuSaatler(ic3).Text = baslamasaat & baslamadakika
        Next
        '-----------

    End Sub

    ''' <summary>
    ''' Saves both schedules. It counts filled boxes per day type, derives one shared box count, and
    ''' then writes the weekday row tagged "hi" and the weekend row tagged "hs".
    ''' </summary>
    Private Sub Label171_Click(sender As System.Object, e As System.EventArgs) Handles Label171.Click

        Dim SsKutuSayisi As Integer

        Dim HiSaatSayisi As Integer = 0         'Hafta icindeki dolu saat kutusu sayisini tutar.
        Dim HsSaatSayisi As Integer = 0         'Hafta sonundaki dolu saat sayisini tutar.


        Dim SaatHesaplama As Integer = 0
        Do
            ' A box counts as filled unless its trimmed text is only ":", which is what an empty
            ' box with its colon literal reduces to.
            If Trim(HaftaIciSaatler(SaatHesaplama).Text) <> ":" Then
                HiSaatSayisi = HiSaatSayisi + 1
            End If

            If Trim(HaftaSonuSaatler(SaatHesaplama).Text) <> ":" Then
                HsSaatSayisi = HsSaatSayisi + 1
            End If

            SaatHesaplama = SaatHesaplama + 1
        Loop While SaatHesaplama <= 19

        ' Takes the larger of the two counts. On a tie, the second test assigns the same value.
        ' For example, 6 weekday times and 4 weekend times give 6.
        If HiSaatSayisi > HsSaatSayisi Then
            SsKutuSayisi = HiSaatSayisi
        End If

        If HsSaatSayisi >= HiSaatSayisi Then
            SsKutuSayisi = HsSaatSayisi
        End If

        ' The saved count never drops below 3, so with only two lessons on each day type, 3 is
        ' still stored.
        If SsKutuSayisi <= 3 Then
            SsKutuSayisi = 3
        End If

        ' All twenty texts are sent, including empty ones, together with the shared count. The
        ' last argument selects the weekday row.
        SaatlerTableAdapter1.SaatGuncelle(SsKutuSayisi, HaftaIciSaatler(0).Text, HaftaIciSaatler(1).Text, HaftaIciSaatler(2).Text, _
                                          HaftaIciSaatler(3).Text, HaftaIciSaatler(4).Text, HaftaIciSaatler(5).Text, _
                                          HaftaIciSaatler(6).Text, HaftaIciSaatler(7).Text, HaftaIciSaatler(8).Text, _
                                          HaftaIciSaatler(9).Text, HaftaIciSaatler(10).Text, HaftaIciSaatler(11).Text, _
                                          HaftaIciSaatler(12).Text, HaftaIciSaatler(13).Text, HaftaIciSaatler(14).Text, _
                                          HaftaIciSaatler(15).Text, HaftaIciSaatler(16).Text, HaftaIciSaatler(17).Text, _
                                          HaftaIciSaatler(18).Text, HaftaIciSaatler(19).Text, "hi")

        ' Same call for the weekend boxes, with "hs" selecting the weekend row.
        SaatlerTableAdapter1.SaatGuncelle(SsKutuSayisi, HaftaSonuSaatler(0).Text, HaftaSonuSaatler(1).Text, HaftaSonuSaatler(2).Text, _
                                          HaftaSonuSaatler(3).Text, HaftaSonuSaatler(4).Text, HaftaSonuSaatler(5).Text, _
                                          HaftaSonuSaatler(6).Text, HaftaSonuSaatler(7).Text, HaftaSonuSaatler(8).Text, _
                                          HaftaSonuSaatler(9).Text, HaftaSonuSaatler(10).Text, HaftaSonuSaatler(11).Text, _
                                          HaftaSonuSaatler(12).Text, HaftaSonuSaatler(13).Text, HaftaSonuSaatler(14).Text, _
                                          HaftaSonuSaatler(15).Text, HaftaSonuSaatler(16).Text, HaftaSonuSaatler(17).Text, _
                                          HaftaSonuSaatler(18).Text, HaftaSonuSaatler(19).Text, "hs")


    End Sub

#End Region

#Region "Konular"

    ''' <summary>
    ''' Deletes the topic of the grid's current row, after confirmation. It then reloads the
    ''' table and calls KonuDgvBoyutlandir, so the grid reflects the database.
    ''' </summary>
    Private Sub Label172_Click(sender As System.Object, e As System.EventArgs) Handles Label172.Click

        ' This check runs before CurrentCell is read, so an empty grid never reaches the prompt.
        If KonularDataGridView.Rows.Count = 0 Then              'Konular havuzunda silebilecek konu kalmadiysa islem yapma.
            Exit Sub
        End If

        If MsgBox("     ' " & Trim(KonularDataGridView.CurrentCell.Value) & " ' Adli Konuyu Konu Havuzundan Silmek Uzeresiniz. Bu Konuyu Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Konu Silme Onayi") = vbNo Then
            Exit Sub
        End If

        ' The current row's topic name (first column) is the key passed to KonuSil, whichever
        ' column the current cell is in.
        KonularTableAdapter.KonuSil(Trim(KonularDataGridView.CurrentRow.Cells(0).Value))
        KonularTableAdapter.Fill(Database2DataSet.Konular)
        KonuDgvBoyutlandir()

        ' Both input fields are cleared and focus goes back to the name box, ready for the next
        ' entry.
        TextBox4.Text = ""
        Button13.Text = ""
        TextBox4.Select()

    End Sub

    ''' <summary>
    ''' Adds a topic from TextBox4, with Button13's text as a second value. It rejects blank names
    ''' and names already present, then inserts and reloads.
    ''' </summary>
    Private Sub Label173_Click(sender As System.Object, e As System.EventArgs) Handles Label173.Click

        If Trim(TextBox4.Text) = "" Then
            MsgBox("     Lutfen 'Yeni Konu Adi' Kutusuna Eklemek Istediginiz Konuyu Yazdiktan Sonra 'Ekle' Butonuna Basiniz", , "Konuyu Yazmadiniz.!")
            Exit Sub
        End If

        ' The lookup uses the trimmed text as typed, before it is proper-cased for storage. Only a
        ' count of exactly 1 is treated as already saved.
        Dim KacTaneKonuVar As Integer = KonularTableAdapter.KonuKacTaneVar(Trim(TextBox4.Text))
        If KacTaneKonuVar = 1 Then
            MsgBox("     " & Trim(TextBox4.Text) & " Adli Konuyu Daha Once Kaydetmissiniz. Lutfen Farkli Bir Konu Girin", , "Konu Daha Once Kaydedilmis.!")
            TextBox4.Text = ""
            TextBox4.Select()
            Exit Sub
        End If

        ' The length test counts the untrimmed text, while the cut keeps the first 40 characters
        ' of the trimmed text.
        If Len(Button13.Text) > 40 Then                         'db 'da 40 karakter uzunlugunda.
            Button13.Text = Mid(Trim(Button13.Text), 1, 40)
        End If

        ' Both values are stored lower-cased and then proper-cased. For example, "  mATH basics "
        ' becomes "Math Basics".
        KonularTableAdapter.Insert(StrConv(LCase(Trim(TextBox4.Text)), vbProperCase), StrConv(LCase(Trim(Button13.Text)), vbProperCase))
        KonularTableAdapter.Fill(Database2DataSet.Konular)
        KonuDgvBoyutlandir()

        TextBox4.Text = ""
        Button13.Text = ""
        TextBox4.Select()

    End Sub

#End Region

#Region "Gelir Gider Tanimlarimiz"

    ''' <summary>
    ''' Deletes the current income category after confirmation, then reloads the grid and calls
    ''' DigerGelirGiderBoyutlandir.
    ''' </summary>
    Private Sub Label174_Click(sender As System.Object, e As System.EventArgs) Handles Label174.Click

        ' This test comes before the zero check, so a single remaining row is refused with a
        ' message, while an empty grid exits silently.
        If DigerGelirTurleriDataGridView.Rows.Count = 1 Then        'db de en az bir gelir kalemi olmali. Baska gelir kalemi yoksa silmeye izin verme.
            MsgBox("          Gelir Kalemleri Tablosununda En Az Bir Kalem Bulunmalidir. Son Kalemi Silemezsiniz.", , "Son Kalem Silinemez")
            Exit Sub
        End If

        If DigerGelirTurleriDataGridView.Rows.Count = 0 Then          'Gelir kalemi yoksa islem yapma.
            Exit Sub
        End If


        ' Only an explicit No cancels. The key sent to GelirSil is the trimmed text of the current
        ' cell.
        If MsgBox("     " & Trim(DigerGelirTurleriDataGridView.CurrentCell.Value) & " Adli Gelir Kalemini Silmek Uzeresiniz. Bu Gelir Kalemini Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then
            Exit Sub
        End If

        DigerGelirTurleriTableAdapter.GelirSil(Trim(DigerGelirTurleriDataGridView.CurrentCell.Value))
        DigerGelirTurleriTableAdapter.Fill(Database2DataSet.DigerGelirTurleri)
        DigerGelirGiderBoyutlandir()

        TextBox5.Text = ""
        TextBox5.Select()

    End Sub

    ''' <summary>
    ''' Adds an income category from TextBox5. Blank input keeps focus in the box, and a name
    ''' already counted once is refused and cleared.
    ''' </summary>
    Private Sub Label175_Click(sender As System.Object, e As System.EventArgs) Handles Label175.Click

        If Trim(TextBox5.Text) = "" Then
            MsgBox("     Lutfen 'Yeni Gelir Kalemi' Kutusuna Eklemek Istediginiz Gelir Kaleminin Adini Yazdiktan Sonra 'Ekle' Butonuna Basiniz", , "Gelir Kalemi Adi Yazilmamis!")
            TextBox5.Select()
            Exit Sub
        End If

        Dim KacTaneGelirKalemiVar As Integer = DigerGelirTurleriTableAdapter.KacGelirKalemiVar(Trim(TextBox5.Text))
        If KacTaneGelirKalemiVar = 1 Then                                       'db''de bu gelir kaleminden zaten varmis.
            MsgBox("     " & Trim(TextBox5.Text) & " Adli Gelir Kalemini Daha Once Kaydetmissiniz. Lutfen Farkli Bir Gelir Kalemi Adi Girin", , "Gelir Kalemi Daha Once Kaydedilmis!")
            TextBox5.Text = ""
            TextBox5.Select()
            Exit Sub
        End If

        ' Stored proper-cased, as with topics, and the grid is refilled so the new row appears.
        DigerGelirTurleriTableAdapter.Insert(StrConv(LCase(Trim(TextBox5.Text)), vbProperCase))
        DigerGelirTurleriTableAdapter.Fill(Database2DataSet.DigerGelirTurleri)
        DigerGelirGiderBoyutlandir()

        TextBox5.Text = ""
        TextBox5.Select()

    End Sub

    ''' <summary>
    ''' Expense mirror of Label174_Click. It keeps at least one expense category, confirms, then
    ''' deletes by the current cell's trimmed text and reloads.
    ''' </summary>
    Private Sub Label176_Click(sender As System.Object, e As System.EventArgs) Handles Label176.Click

        If DigerGiderTurleriDataGridView.Rows.Count = 1 Then        'db de en az bir gider kalemi olmali. Baska gider kalemi yoksa silmeye izin verme.
            MsgBox("          Gider Kalemleri Tablosununda En Az Bir Kalem Bulunmalidir. Son Kalemi Silemezsiniz.", , "Son Kalem Silinemez")
            Exit Sub
        End If

        If DigerGiderTurleriDataGridView.Rows.Count = 0 Then          'Gider kalemi yoksa islem yapma.
            Exit Sub
        End If

        If MsgBox("     " & Trim(DigerGiderTurleriDataGridView.CurrentCell.Value) & " Adli Gider Kalemini Silmek Uzeresiniz. Bu Gider Kalemini Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then
            Exit Sub
        End If

        DigerGiderTurleriTableAdapter.GiderSil(Trim(DigerGiderTurleriDataGridView.CurrentCell.Value))
        DigerGiderTurleriTableAdapter.Fill(Database2DataSet.DigerGiderTurleri)
        DigerGelirGiderBoyutlandir()

        TextBox6.Text = ""
        TextBox6.Select()

    End Sub

    ''' <summary>
    ''' Expense mirror of Label175_Click. It checks for blank input, checks for a duplicate through
    ''' KacGiderKalemiVar, inserts proper-cased, refills and resizes.
    ''' </summary>
    Private Sub Label177_Click(sender As System.Object, e As System.EventArgs) Handles Label177.Click

        If Trim(TextBox6.Text) = "" Then
            MsgBox("     Lutfen 'Yeni Gider Kalemi' Kutusuna Eklemek Istediginiz Gider Kaleminin Adini Yazdiktan Sonra 'Ekle' Butonuna Basiniz", , "Gider Kalemi Adi Yazilmamis!")
            TextBox6.Select()
            Exit Sub
        End If

        Dim KacTaneGiderKalemiVar As Integer = DigerGiderTurleriTableAdapter.KacGiderKalemiVar(Trim(TextBox6.Text))
        If KacTaneGiderKalemiVar = 1 Then                                       'db''de bu gider kaleminden zaten varmis.
            MsgBox("     " & Trim(TextBox6.Text) & " Adli Gider Kalemini Daha Once Kaydetmissiniz. Lutfen Farkli Bir Gider Kalemi Adi Girin", , "Gider Kalemi Daha Once Kaydedilmis!")
            TextBox6.Text = ""
            TextBox6.Select()
            Exit Sub
        End If

        DigerGiderTurleriTableAdapter.Insert(StrConv(LCase(Trim(TextBox6.Text)), vbProperCase))
        DigerGiderTurleriTableAdapter.Fill(Database2DataSet.DigerGiderTurleri)
        DigerGelirGiderBoyutlandir()

        TextBox6.Text = ""
        TextBox6.Select()


    End Sub

#End Region

    ''' <summary>
    ''' Opens the tutorial video by passing its address to the shell, which hands it to the default
    ''' handler. The Label179 to Label183 handlers below do the same.
    ''' </summary>
    Private Sub Label178_Click(sender As System.Object, e As System.EventArgs) Handles Label178.Click
        Dim strFileName As String = "http://www.videos.example/videolar/5_sabit_bilgiler.mp4"
        Try
            ' Any exception from the shell is caught and discarded, so a failed launch gives the
            ' user no message.
            System.Diagnostics.Process.Start(strFileName)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label179_Click(sender As System.Object, e As System.EventArgs) Handles Label179.Click
        Dim strFileName As String = "http://www.videos.example/videolar/5_sabit_bilgiler.mp4"
        Try
            System.Diagnostics.Process.Start(strFileName)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label180_Click(sender As System.Object, e As System.EventArgs) Handles Label180.Click
        Dim strFileName As String = "http://www.videos.example/videolar/5_sabit_bilgiler.mp4"
        Try
            System.Diagnostics.Process.Start(strFileName)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label181_Click(sender As System.Object, e As System.EventArgs) Handles Label181.Click
        Dim strFileName As String = "http://www.videos.example/videolar/5_sabit_bilgiler.mp4"
        Try
            System.Diagnostics.Process.Start(strFileName)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label182_Click(sender As System.Object, e As System.EventArgs) Handles Label182.Click
        Dim strFileName As String = "http://www.videos.example/videolar/5_sabit_bilgiler.mp4"
        Try
            System.Diagnostics.Process.Start(strFileName)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label183_Click(sender As System.Object, e As System.EventArgs) Handles Label183.Click
        Dim strFileName As String = "http://www.videos.example/videolar/5_sabit_bilgiler.mp4"
        Try
            System.Diagnostics.Process.Start(strFileName)

        Catch ex As Exception
        End Try
    End Sub
End Class
