' Sends the reminders in DataGridView3 as one bulk SMS. It first checks, in order, that the list
' has rows, that a network is available and that the credentials in rows 8 to 10 of
' BilgilerDataGridView are set. It then tries them against the service's GetCredit call and asks
' the user to confirm. Next it copies each row's number and cleaned text into Numaralar and
' Mesajlar and calls Mesaj_Gonder. A 200 reply is saved to the send history. Panel10 stays visible
' from the first check until the handler returns.
Partial Public Class Form25
    Inherits System.Windows.Forms.Form


    Private Sub Label21_Click(sender As System.Object, e As System.EventArgs) Handles Label21.Click
        If DataGridView3.Rows.Count = 0 Then
            MsgBox("          Gonderilmeye Hazir Mesaj Listeniz Bos. Once 'Hesapla' Butonuna Basarak Kriterlere Uyan Ogrencilerin Listelenmesini Saglayin. Ardindan Mesaj Gondereceginiz Ogrencileri Secin ve 'Smsleri Olustur' Butonuna Basarak Gonderilmeye Hazir Sms Listenizi Doldurun.", , "Sms Listeniz Bos")
            Exit Sub
        End If
        Panel10.Visible = True
        Panel10.Left = 41
        Panel10.Top = 39
        Panel10.Height = 641
        Panel10.Width = 1038
        ' The panels are repainted now because the HTTP calls below are synchronous and block the
        ' UI thread, so queued paints would not appear until the end.
        Panel10.Refresh()
        BeklePanel.Refresh()
        '*****************INTERNET BAGLANTISI KONTROLU
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Mesaj Gonderme Islemi Basarisiz Oldu.", , "Internet Baglantisi Yok")
            Panel10.Visible = False
            Exit Sub
        End If
        '*****************KULLANICI ADI SIFRE GONDEREN ADI KONTROLU
        Kullanici_Adi = Trim(BilgilerDataGridView.Rows(8).Cells(1).Value)
        Sifresi = Trim(BilgilerDataGridView.Rows(9).Cells(1).Value)
        Gonderen_Adi = Trim(BilgilerDataGridView.Rows(10).Cells(1).Value)
        ' Both fields still holding these initial literals means no credentials were ever saved.
        ' Both must match for this branch.
        If Kullanici_Adi = "kadiilkgiris" And Sifresi = "sifreilkgiris" Then
            MsgBox("          Sms Servis Saglayiciniz Tarafindan Size Verilen Kullanici Adi, Sifre ve Gonderen Adi Bilgileriniz Programa Tanitilmamis. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", , "Kullanici Bilgileri Girilmemis")
            Panel10.Visible = False
            Exit Sub
        End If
        If Len(Gonderen_Adi) = 0 Then
            MsgBox("          Gonderen Adi Bilginizi Programa Tanitmamissiniz. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", , "Gonderen Adi Bilgisi Girilmemis")
            Panel10.Visible = False
            Exit Sub
        End If
        '*****************KULLANICI BILGILERINI KONTROL ET
        Dim d As Integer
        Dim Donus_2 As String
        Dim Tarih, Saat, Alan, Yer As String
        Dim Adet As Integer
        Dim saatx As String
        Dim dakikax As String
        Dim Bosluk As String
        Dim Degisken As Object
        Degisken = CreateObject("MSXML2.ServerXMLHTTP")
        ' Any exception while sending or parsing leaves Donus_2 empty, and that takes the generic
        ' error branch below.
        Try
        Degisken.Open("POST", My.Settings.SmsApiAdresi & "GetCredit", False)
        Degisken.setRequestHeader("Content-Type", "application/json")
        Degisken.send("{""Credential"":{""Username"":""" + JsonMetni(Kullanici_Adi) + """,""Password"":""" + JsonMetni(Sifresi) + """,""ResellerID"":2}}")
        Donus_2 = Kod_Bul(Degisken.ResponseText)
        Catch
            Donus_2 = ""
        End Try
        '*****************KULLANICI BILGILERI KONTROL EDILDI
        If Donus_2 <> "200" Then
            If Donus_2 = "401" Then
                MsgBox("          Programa Tanitmis Oldugunuz Uyelik Bilgileriniz Hatalidir. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Hatali Uyelik Bilgisi")
                Panel10.Visible = False
                Exit Sub
            Else
                MsgBox("          Gecici Olarak Bir Sorun Olustu. Lutfen Daha Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Hata Olustu")
                Panel10.Visible = False
                Exit Sub
            End If
        End If
        If RadioButton3.Checked = True Then Alan = "VELI Cep Telefonu" Else Alan = "OGRENCI Cep Telefonu"
        ' Style 4 shows Yes/No buttons and 7 is the No result. Label22 holds the credit total
        ' summed when the messages were built.
        If MsgBox("- GONDERILECEK KISI SAYISI : " & DataGridView3.Rows.Count & vbCr & "- TOPLAM KONTOR SAYISI : " & Val(Label22.Text) & vbCr & "- GONDEREN ADINIZ : " & Gonderen_Adi & vbCr & "- MESAJLARIN GIDECEGI YER : " & Alan & vbCr & vbCr & vbCr & "          Yukarida Verilen Bilgiler Dahilinde Mesajlariniz Gonderilecektir. (Mesajlariniz icin gerekli kontor sayisi, ozel karakterler kullanimina bagli olarak kucuk degisiklikler gosterebilir)." & vbCr & vbCr & "          Devam Edip Mesajlarin Gonderilmesi Islemini Onayliyor Musunuz?", 4, "GONDERIM ONAYI ALMA!") = 7 Then
            Panel10.Visible = False
            Exit Sub
        End If
        '***************************MESAJ GONDERME ICIN NUMARA VE MESAJLARI DIZIYE AL
        Dim Sayac As Integer = 0
        Dim Donus_4 As String
        ' Column 2 holds the phone number and column 3 the message. Turkish letters are replaced
        ' before special characters, and the arrays are filled from index 0 in row order.
        For d = 0 To DataGridView3.Rows.Count - 1
            Yer = Trim(DataGridView3.Rows(d).Cells(2).Value)
            Bosluk = Trim(DataGridView3.Rows(d).Cells(3).Value)
            Bosluk = TRKarakterTemizle(Bosluk)
            Bosluk = OzelKarakterTemizle(Bosluk)
            Numaralar(Sayac) = Yer
            Mesajlar(Sayac) = Bosluk
            Sayac = Sayac + 1
        Next d
        ' This is at least 1 because an empty grid was rejected at the start, which keeps
        ' Mesaj_Gonder's trailing-comma removal from failing.
        Mesaj_Adeti = Sayac
        '**************************MESAJ GONDER
        Donus_4 = Mesaj_Gonder()
        '*************************HATA KONTROLU
        If Donus_4 = "400" Then
            MsgBox("          Mesajlariniz Gonderilmeye Calisilirken Hata Olustu. 'Gonderen Adi' Bilginizin Dogru Oldugundan Emin Olun.", MsgBoxStyle.OkOnly, "Mesaj Gonderilemedi")
            Panel10.Visible = False
            Exit Sub
        End If
        If Donus_4 = "402" Then
            MsgBox("          Krediniz Mesajlarinizi Gondermek Icin Yeterli Degildir. Lutfen Kredi Yukleyin veya Daha Az Kisiye Mesaj Gondermeyi Deneyin.", MsgBoxStyle.OkOnly, "Yetersiz Kredi")
            Panel10.Visible = False
            Exit Sub
        End If
        ' Codes other than 400, 402 and 200 all end here with the general message.
        If Donus_4 <> "200" Then
            MsgBox("          Mesajlariniz Gonderilmeye Calisilirken Bir Hata Olustu. Lutfen Mesajlarinizi Kontrol Ediniz. Mesajlarinizin Icinde Yazi Karakterleri Disinda Farkli Karakterler Varsa Siliniz. Daha Sonra Tekrar Deneyiniz.", MsgBoxStyle.OkOnly, "Mesaj Gonderilemedi")
            Panel10.Visible = False
            Exit Sub
        End If
        If Donus_4 = "200" Then
            ' The 17-digit timestamp down to milliseconds is stored as the history row's first
            ' field.
            Tarih = Format(Now, "yyyyMMddHHmmssfff")
            If RadioButton3.Checked = True Then Alan = "Velinin Cebine" Else Alan = "Ogrencinin Cebine"
            Adet = Mesaj_Adeti
            saatx = Now.Hour
            ' Hour and minute are padded to two digits, so 9 hours 5 minutes gives "09:05".
            If Len(Trim(saatx)) = 1 Then saatx = "0" & saatx
            dakikax = Now.Minute
            If Len(Trim(dakikax)) = 1 Then dakikax = "0" & dakikax
            Saat = saatx & ":" & dakikax
            ' Mesaj_ID was set by Mesaj_Gonder during the send above. It is also the query number
            ' shown to the user next.
            Gonderim_GecmisiTableAdapter.Insert(Trim(Tarih), Today.Date, Saat, Alan, Mesaj_ID, Adet)
            Panel10.Visible = False
            MsgBox("BASARILI : MESAJ(LAR)INIZ BASARIYLA GONDERILDI!" & vbCr & vbCr & "          SMS SORGULAMA NO : " & Mesaj_ID & vbCr & vbCr & "(Mesaj gonderim detaylarinizi, (SmsID Ile Gonderim Raporu Sorgulama) bolumunden inceleyebilirsiniz.)", , "GONDERIM BASARILI")
        End If
    End Sub

End Class
