' Holds the two main steps of the SMS form: building the outgoing message list and sending it.
' Label25_Click walks the students in DataGridView1, reloads each one's details, picks the student
' or parent phone by the checked radio button, and adds a row with text and credit count to
' DataGridView3, or lists the student in Form78 when the phone is empty. Label11_Click checks the
' network, the stored account rows and the credit endpoint, then asks for confirmation. It copies
' numbers and cleaned texts into Numaralar and Mesajlar, calls Mesaj_Gonder, and logs a successful
' send. Label25_Click has to run first.
Partial Public Class Form75
    Inherits System.Windows.Forms.Form

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        ' The right-hand grid of chosen students must not be empty. Without it there is nothing to
        ' build messages from.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Sms Gondermek Icin Hicbir Ogrenci Secmediniz. Oncelikle Sol Taraftaki Tabloda Yer Alan Ogrencilerden Sms Gondermek Istediginiz Ogrencinin Uzerine Tiklayarak, Sag Taraftaki Tabloya Aktarilmasini Saglayiniz.", MsgBoxStyle.OkOnly, "Ogrenci Secilmedi")
            Exit Sub
        End If

        DataGridView3.Rows.Clear()
        ' The previous list and its credit total are reset, so pressing the button again rebuilds
        ' the list rather than appending to it.
        Label20.Text = "0"

        Dim Cep_Cikacak As Boolean
        Cep_Cikacak = False
        Dim Loop1, Mesaj_Kontor, Toplam_Kontor As Integer
        Dim Mesaj_Son, Alim_Cep As String
        Toplam_Kontor = 0
        Alim_Cep = ""

        For Loop1 = 0 To DataGridView1.Rows.Count - 1
            ' The student ID in column 0 reloads MuhOgrenciDetay for this student. The phone boxes
            ' are read right after, so this call must come first in each pass.
            MuhOgrenciDetayTableAdapter.FillBy(Me.Database3DataSet.MuhOgrenciDetay, DataGridView1.Rows(Loop1).Cells(0).Value)

            ' Radio buttons 1 and 3 target the student's phone, and 2 and 4 target the parent's.
            If RadioButton1.Checked = True Or RadioButton3.Checked = True Then
                Alim_Cep = Trim(OgrenciCepTextBox.Text)
            Else
                Alim_Cep = Trim(VeliCepTextBox.Text)
            End If

            If Alim_Cep <> "" Then

                ' MesajOlustur receives the row index to build the text for this student, and
                ' KontorBul gives that text's credit cost.
                Mesaj_Son = MesajOlustur(Loop1)
                Mesaj_Kontor = KontorBul(Mesaj_Son)

                ' Each DataGridView3 row holds the value from column 3, the full name, the phone,
                ' the trimmed text and the credit count. Label11_Click reads the phone and text
                ' back by position (2 and 3).
                DataGridView3.Rows.Add(DataGridView1.Rows(Loop1).Cells(3).Value, DataGridView1.Rows(Loop1).Cells(1).Value & " " & DataGridView1.Rows(Loop1).Cells(2).Value, Alim_Cep, Trim(Mesaj_Son), Mesaj_Kontor)
                ' If two students need 1 and 2 credits, the total is 3, and Label20 shows it.
                Toplam_Kontor = Toplam_Kontor + Mesaj_Kontor
            Else

                Cep_Cikacak = True
                ' A student with an empty phone is skipped for sending and named in Form78's grid,
                ' which opens once after the loop.
                Form78.DataGridView1.Rows.Add(DataGridView1.Rows(Loop1).Cells(1).Value & " " & DataGridView1.Rows(Loop1).Cells(2).Value)

            End If
        Next


        ' MesajTabloBoyut runs after all rows are added, so it sees the final list.
        MesajTabloBoyut()

        Label20.Text = Toplam_Kontor

        ' Form78 opens only when at least one student was skipped, and only once for the whole
        ' batch.
        If Cep_Cikacak = True Then

            Form78.ShowDialog()

        End If
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        ' Sending relies on the list that Label25_Click builds in DataGridView3.
        If DataGridView3.Rows.Count = 0 Then
            MsgBox("          Gonderilmeye Hazir Mesaj Listeniz Bos. Once Mesaj Gondereceginiz Derslerin Tarihini ve Ardindan Mesaj Gonderilecek Ogrencileri Secin. Ardindan Smsleri Olustur Butonuna Basarak Gonderilmeye Hazir Sms Listenizi Doldurun.", MsgBoxStyle.OkOnly, "Sms Listeniz Bos")
            Exit Sub
        End If

        ' The wait panel is shown first, and every early exit below hides it again.
        Panel5.Visible = True ' Gonderiliyor Bekleme Panelini Goster
        Panel5.Left = (Me.Width / 2) - (Panel5.Width / 2) ' Panelin Yatay Konumunu Ayarla
        Panel5.Top = 39
        Panel5.Height = 641
        Panel5.Width = 1038
        ' Both Refresh calls repaint at once. The network calls that follow run on the UI thread
        ' and block painting until they finish.
        Panel5.Refresh()
        BeklePanel.Refresh()

        ' ****  Internet Kontrolunun Bolumu  **********
        If My.Computer.Network.IsAvailable = False Then
            ' Only local network availability is checked here. An unreachable service shows up
            ' later as a failed credit query.
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Mesaj Gonderme Islemi Basarisiz Oldu.", MsgBoxStyle.OkOnly, "Internet Baglantisi Yok")
            Panel5.Visible = False
            Exit Sub
        End If
        ' ****  Internet Kontrolunun Bolumu  **********
        ' ****** Kullanici Bilgileri Kontrolu Bolumu ******
        Kullanici_Adi = Trim(BilgilerDataGridView.Rows(8).Cells(1).Value)
        ' Rows 8, 9 and 10 of BilgilerDataGridView supply the user name, password and sender name,
        ' so the order of those rows must not change.
        Sifresi = Trim(BilgilerDataGridView.Rows(9).Cells(1).Value)
        Gonderen_Adi = Trim(BilgilerDataGridView.Rows(10).Cells(1).Value)

        ' Both values must differ from this fixed pair before anything is sent. If both match, the
        ' user is asked to fill in the settings first.
        If Kullanici_Adi = "kadiilkgiris" And Sifresi = "sifreilkgiris" Then
            MsgBox("          Sms Servis Saglayiciniz Tarafindan Size Verilen Kullanici Adi, Sifre ve Gonderen Adi Bilgileriniz Programa Tanitilmamis. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Kullanici Bilgileri Girilmemis")
            Panel5.Visible = False
            Exit Sub
        End If
        If Len(Gonderen_Adi) = 0 Then
            MsgBox("          Gonderen Adi Bilginizi Programa Tanitmamissiniz. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Gonderen Adi Bilgisi Girilmemis")
            Panel5.Visible = False
            Exit Sub
        End If
        ' ****** Kullanici Bilgileri Kontrolu Bolumu ******

        Dim Objeksiyon, Kod, Sonuc As String
        Dim loop1 As Integer
        Dim Cep, Mesaj, Mesaj_ID2 As String
        Dim Mesaj_Adeti_Int As Integer

        ' The credit query works as an account check: any status other than 200 stops sending
        ' before messages are prepared.
        Dim CSScalistir_Baglanti As Object = CreateObject("MSXML2.ServerXMLHTTP") ' Kredi Sorgulama fonksiyonu baslatiliyor
        Try
        With CSScalistir_Baglanti
            ' The False argument makes the request synchronous, so ResponseText is ready on the
            ' next lines.
            .Open("POST", My.Settings.SmsApiAdresi & "GetCredit", False) ' baglaniyoruz
            .setRequestHeader("Content-Type", "application/json; charset=UTF-8") ' kodlama ayari atiyoruz (Tüm Dillere Göre Uyumlu)
            ' Backslashes are doubled before quotes are escaped. A password such as a\"b becomes
            ' a\\\"b, and reversing the order would double the backslashes that the quote escaping
            ' adds.
            .send("{" & """Credential""" & ":" & "{" & """Username" & """" & ":" & """" & Replace(Replace(Kullanici_Adi, "\", "\\"), """", "\""") & """" & "," & """Password" & """" & ":" & """" & Replace(Replace(Sifresi, "\", "\\"), """", "\""") & """" & "," & """ResellerID" & """" & ":2}}") ' kod gonderiyoruz
            Kod = Kod_Bul(.ResponseText) ' Cevap Paketini Aliyoruz
        End With
        Catch
            ' Any exception from creating, sending or parsing leaves Kod empty, so it falls into
            ' the general error message below.
            Kod = ""
        End Try
        ' A 401 reply is reported as wrong account details. Every other non-200 result is reported
        ' as a temporary problem.
        If Kod <> "200" Then
            If Kod = "401" Then
                MsgBox("          Programa Tanitmis Oldugunuz Uyelik Bilgileriniz Hatalidir. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Hatali Uyelik Bilgisi")
                Panel5.Visible = False
                Exit Sub
            Else
                MsgBox("          Gecici Olarak Bir Sorun Olustu. Lutfen Daha Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Hata Olustu")
                Panel5.Visible = False
                Exit Sub
            End If
        End If

        Dim Mesaj_Turu, Gonderilen_Kisiler As String
        ' If none of the four buttons is checked, Mesaj_Turu stays Nothing and shows as empty in
        ' the confirmation text.
        If RadioButton1.Checked = True Then
            Mesaj_Turu = "OGRENCI Cep - Ders Hatirlatma"
        End If
        If RadioButton2.Checked = True Then
            Mesaj_Turu = "VELI Cep - Ders Hatirlatma"
        End If
        If RadioButton3.Checked = True Then
            Mesaj_Turu = "OGRENCI Cep - Ders Katilim"
        End If
        If RadioButton4.Checked = True Then
            Mesaj_Turu = "VELI Cep - Ders Katilim"
        End If


        ' Val reads the credit total back from Label20, where Label25_Click wrote it.
        Objeksiyon = "- GONDERILECEK KISI SAYISI : " & DataGridView3.Rows.Count & vbCr & "- TOPLAM KONTOR SAYISI : " & Val(Label20.Text) & vbCr & "- GONDEREN ADINIZ : " & Gonderen_Adi & vbCr & "- MESAJLARIN TURU : " & Mesaj_Turu & vbCr & vbCr & vbCr & "          Yukarida Verilen Bilgiler Dahilinde Mesajlariniz Gonderilecektir. (Mesajlariniz icin gerekli kontor sayisi, ozel karakterler kullanimina bagli olarak kucuk degisiklikler gosterebilir)." & vbCr & vbCr & "          Devam Edip Mesajlarin Gonderilmesi Islemini Onayliyor Musunuz?"
        If MsgBox(Objeksiyon, MsgBoxStyle.YesNo, "GONDERIM ONAYI ALMA!") = MsgBoxResult.No Then
            Panel5.Visible = False
            Exit Sub
        End If

        ' ****** Mesajlarin Gonderilmesi ******
        Mesaj_Adeti_Int = 0
        Dim Saat_Son, Zaman As String

        ' Numbers and texts are stored at the same index, so Numaralar(i) and Mesajlar(i) always
        ' describe the same recipient.
        For loop1 = 0 To DataGridView3.Rows.Count - 1 ' Numarasi Doldurma Islemi Basliyor
            Cep = Trim(DataGridView3.Rows(loop1).Cells(2).Value)
            Mesaj = Trim(DataGridView3.Rows(loop1).Cells(3).Value)
            ' Turkish letters are replaced first and other special characters removed second, and
            ' the cleaned text is what gets sent.
            Mesaj = TRKarakterTemizle(Mesaj) ' TR Karakterleri Temizleliyoruz
            Mesaj = OzelKarakterTemizle(Mesaj) ' Ozel Karakterleri Temizliyoruz

            Numaralar(Mesaj_Adeti_Int) = Cep
            Mesajlar(Mesaj_Adeti_Int) = Mesaj
            Mesaj_Adeti_Int = Mesaj_Adeti_Int + 1
        Next
        ' Mesaj_Adeti tells Mesaj_Gonder how many entries of the two arrays to use.
        Mesaj_Adeti = Mesaj_Adeti_Int


        Sonuc = Mesaj_Gonder() ' Mesajlari Gonder
        ' Codes 400 and 402 get specific messages, and every other non-200 code gets a general
        ' one. Each path hides the panel and exits, so only a 200 result reaches the logging
        ' block.
        If Sonuc = "400" Then
            MsgBox("          Mesajlariniz Gonderilmeye Calisilirken Hata Olustu. 'Gonderen Adi' Bilginizin Dogru Oldugundan Emin Olun.", MsgBoxStyle.OkOnly, "Mesaj Gonderilemedi")
            Panel5.Visible = False
            Exit Sub
        ElseIf Sonuc = "402" Then
            MsgBox("          Krediniz Mesajlarinizi Gondermek Icin Yeterli Degildir. Lutfen Kredi Yukleyin veya Daha Az Kisiye Mesaj Gondermeyi Deneyin.", MsgBoxStyle.OkOnly, "Yetersiz Kredi")
            Panel5.Visible = False
            Exit Sub
        ElseIf Sonuc <> "200" Then
            MsgBox("          Mesajlariniz Gonderilmeye Calisilirken Bir Hata Olustu. Lutfen Mesajlarinizi Kontrol Ediniz. Mesajlarinizin Icinde Yazi Karakterleri Disinda Farkli Karakterler Varsa Siliniz. Daha Sonra Tekrar Deneyiniz.", MsgBoxStyle.OkOnly, "Mesaj Gonderilemedi")
            Panel5.Visible = False
            Exit Sub
        End If

        If Sonuc = "200" Then

            Dim zamanimiz(6) As String
            ' ZAMAN SATIRI 
            zamanimiz(0) = Now.Year
            zamanimiz(1) = Now.Month
            zamanimiz(2) = Now.Day
            zamanimiz(3) = Now.Hour
            zamanimiz(4) = Now.Minute
            zamanimiz(5) = Now.Second
            zamanimiz(6) = Now.Millisecond
            ' ZAMAN SATIRI 

            Mesaj_ID2 = zamanimiz(0) & zamanimiz(1).PadLeft(2, "0"c) & zamanimiz(2).PadLeft(2, "0"c) & zamanimiz(3).PadLeft(2, "0"c) & zamanimiz(4).PadLeft(2, "0"c) & zamanimiz(5).PadLeft(2, "0"c) & zamanimiz(6).PadLeft(3, "0"c)


            ' This records which phone the batch targeted, using the same radio pairs as the phone
            ' selection.
            If RadioButton1.Checked = True Or RadioButton3.Checked = True Then
                Gonderilen_Kisiler = "Ogrencinin Cebine"
            End If
            If RadioButton2.Checked = True Or RadioButton4.Checked = True Then
                Gonderilen_Kisiler = "Velinin Cebine"
            End If
            Mesaj_Adeti_Int = Mesaj_Adeti
            ' Hour and minute are padded to two digits, so 9:05 is stored as "09:05".
            Saat_Son = Now.Hour
            If Len(Trim(Saat_Son)) = 1 Then
                Saat_Son = "0" & Saat_Son
            End If
            Dim Dakika_Son As String
            Dakika_Son = Now.Minute
            If Len(Trim(Dakika_Son)) = 1 Then
                Dakika_Son = "0" & Dakika_Son
            End If
            Zaman = Saat_Son & ":" & Dakika_Son
            ' The history row stores the generated key, today's date, the time, the target,
            ' Mesaj_ID and the message count. Mesaj_ID is not set in this method.
            Gonderim_GecmisiTableAdapter.Insert(Trim(Mesaj_ID2), Today.Date, Zaman, Gonderilen_Kisiler, Mesaj_ID, Mesaj_Adeti_Int)

            Panel5.Visible = False
            ' The query number shown here is Mesaj_ID, the value that the report screen opened
            ' from Form73's Label7 asks for.
            MsgBox("BASARILI : MESAJ(LAR)INIZ BASARIYLA GONDERILDI!" & vbCr & vbCr & "          SMS SORGULAMA NO : " & Mesaj_ID & vbCr & vbCr & "(Mesaj gonderim detaylarinizi, (SmsID Ile Gonderim Raporu Sorgulama) bolumunden inceleyebilirsiniz.)", MsgBoxStyle.OkOnly, "GONDERIM BASARILI")
        End If
    End Sub

End Class
