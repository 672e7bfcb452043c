Imports System
Imports System.Xml.XPath
Imports System.Data.sqlServerCe
Imports System.Data
Partial Public Class Form88
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form opens: it hides the wait panel, loads settings, students and
    ''' teachers, and resets the selection state. It then builds the teacher grid by hand and sets
    ''' the grid colours. It must finish before either button is used, because Label35_Click reads
    ''' the counters and grids filled here, and Label36_Click reads the provider account from
    ''' BilgilerDataGridView.
    ''' </summary>
    Private Sub Form88_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel5.Visible = False
        ' The Bilgiler fill is required for sending, since Label36_Click reads the username,
        ' password and sender name from rows 8, 9 and 10, column 1 of the bound
        ' BilgilerDataGridView.
        BilgilerTableAdapter.Fill(Database2DataSet.Bilgiler)

        MuhOgrenciDetayTableAdapter.Fill(Database3DataSet.MuhOgrenciDetay)
        ' Students are sorted descending on column 4 before any row is read, so the send list
        ' later follows this order.
        MuhOgrenciDetayDataGridView.Sort(MuhOgrenciDetayDataGridView.Columns(4), System.ComponentModel.ListSortDirection.Descending)

        OgrenciListeBoyut()
        ' CheckBox7 is unchecked before IslemYap is set to True, and the student count
        ' SecilenMiktar is reset to zero. CheckBox1, IslemYap2 and SecilenMiktar2 get the same
        ' treatment.
        CheckBox7.Checked = False
        IslemYap = True
        SecilenMiktar = 0
        CheckBox1.Checked = False
        IslemYap2 = True
        SecilenMiktar2 = 0
        OgretmenlerTableAdapter.Fill(Database3DataSet.Ogretmenler)
        OgretmenlerDataGridView.Sort(OgretmenlerDataGridView.Columns(4), System.ComponentModel.ListSortDirection.Descending)
        Dim i As Integer
        Dim GB As Integer
        ' Rows 0 to GB - 2 are copied, so the grid's final row is never read. With zero or one
        ' row, nothing is added.
        GB = OgretmenlerDataGridView.Rows.Count
        Dim TelNo As String
        TelNo = ""
        If GB > 1 Then
            For i = 0 To GB - 2
                ' FillBy reloads the phone table for this one teacher's key in cell 0. The phone
                ' then comes from cell 1 of the first row of OgretmenTelDataGridView, so each
                ' teacher gets the first number that FillBy returned.
                OgretmenTelTableAdapter.FillBy(Database3DataSet.OgretmenTel, Trim(OgretmenlerDataGridView.Rows.Item(i).Cells(0).Value))
                ' The added row has the checkbox in column 0, cells 1 to 4 copied from the teacher
                ' grid, and the phone in column 5. Label35_Click relies on this layout when it
                ' reads names from 2 and 3 and the phone from 5.
                DataGridView1.Rows.Add(False, Trim(OgretmenlerDataGridView.Rows.Item(i).Cells(0).Value), Trim(OgretmenlerDataGridView.Rows.Item(i).Cells(1).Value), Trim(OgretmenlerDataGridView.Rows.Item(i).Cells(2).Value), Trim(OgretmenlerDataGridView.Rows.Item(i).Cells(3).Value), Trim(OgretmenTelDataGridView.Rows.Item(0).Cells(1).Value))
            Next
        End If
        OgretmenListeBoyut()
        ' Label13 and Label14 hold the selected student and teacher counts as text, and
        ' Label35_Click checks them before building a list.
        Label13.Text = "0"
        Label14.Text = "0"

        ' Clearing the current cell's selection stops the first row from showing as highlighted
        ' when the form opens. The Count guard avoids touching CurrentCell on an empty grid.
        If MuhOgrenciDetayDataGridView.Rows.Count > 0 Then
            MuhOgrenciDetayDataGridView.CurrentCell.Selected = False
        End If
        If DataGridView1.Rows.Count > 0 Then
            DataGridView1.CurrentCell.Selected = False
        End If

        Giydir()
        RadioButton1.Checked = True

        DataGridView2.Rows.Clear()
        ' Mesajlasma listeye ilk basta eklenme yaparken satirlarin renksiz olmasi icin bir onceki listede ki veriyi silmek uzere bu komutu kullanmak gerekiyor.
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        DataGridView2.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView2.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        MuhOgrenciDetayDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        MuhOgrenciDetayDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        ' Each label is reparented onto its picture box and placed at 0,0 inside it, so the label
        ' draws over the picture instead of over the form behind it.
        Label113.Parent = Me.PictureBox21
        Label113.Left = 0
        Label113.Top = 0
        Label2.Parent = Me.PictureBox16
        Label2.Left = 0
        Label2.Top = 0
        Label21.Parent = Me.PictureBox9
        Label21.Left = 0
        Label21.Top = 0
    End Sub

    Private Sub Form88_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
        ' Two nested one-pixel gray rectangles make a two-pixel border. The -1 and -3 keep the
        ' right and bottom edges inside the drawable area.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' The Enter and Leave pairs for Label33, Label35 and Label36 give these clickable labels a
    ''' blue hover colour and restore the normal gray when the mouse leaves.
    ''' </summary>
    Private Sub Label33_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label33.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label33_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Label33.BackColor = Color.FromArgb(242, 242, 242)
    End Sub


    Private Sub Label35_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label35.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label35_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Label35.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label36_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label36.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label36_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Label36.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        ' The focused message box is tinted so the user sees where typing goes, and LostFocus
        ' turns it back to white.
        TextBox1.BackColor = Color.PaleGoldenrod
    End Sub
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Len counts every character, including spaces and line breaks. The checks below compare
        ' the label text as numbers, which maps the count to a credit figure in Label10.
        Label9.Text = Len(TextBox1.Text)
        'Burada Karakter sayisini yazacak label objesinde textboxta yapilan tum degisikliklere gore karakter sayisi guncelleniyor.
        'Belirlenen aralik degerlerine gore 1 ile 6 arasinda kac kontor gidecegi belirleniyor.
        If Label9.Text > 0 And Label9.Text < 161 Then
            Label10.Text = 1
        End If
        If Label9.Text > 160 And Label9.Text < 307 Then
            Label10.Text = 2
        End If
        If Label9.Text > 306 And Label9.Text < 460 Then
            Label10.Text = 3
        End If
        If Label9.Text > 459 And Label9.Text < 613 Then
            Label10.Text = 4
        End If
        If Label9.Text > 612 And Label9.Text < 766 Then
            Label10.Text = 5
        End If
        If Label9.Text > 765 And Label9.Text < 919 Then
            Label10.Text = 6
        End If
        ' Any edit to the text throws away the prepared send list, so a list built from older text
        ' can never be sent. The user must rebuild it.
        DataGridView2.Rows.Clear()
    End Sub
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        ' Switching the radio button changes which student phone column is used, so the existing
        ' list is discarded for the same reason.
        DataGridView2.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Builds the send list in DataGridView2 from the checked students and teachers, with one row
    ''' per recipient holding the name, phone and cleaned text. Recipients without a phone are
    ''' collected in Form78 instead.
    ''' </summary>
    Private Sub Label35_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The two label texts are joined as strings, then compared with 0 as a number. For
        ' example, "0" and "0" give "00", which equals 0, while "3" and "0" give "30", which does
        ' not.
        If Label13.Text + Label14.Text = 0 Then
            MsgBox("          Sms Gondermek Icin Hicbir Ogrenci veya Ogretmen Secmediniz. Oncelikle Sol Taraftaki Tabloda Yer Alan Ogrenci ve Ogretmenlerden Sms Gondermek Istediklerinizin Uzerine Tiklayarak Seciniz.", MsgBoxStyle.OkOnly, "Alici Secilmedi")
        Else
            ' Trim makes a message of only spaces count as empty.
            If Len(Trim(TextBox1.Text)) = 0 Then
                MsgBox("          Gondermek Uzere Hicbir Mesaj Metni Yazmadiniz. Lutfen Yukaridaki Kutuya Gondermek Istediginiz Mesaj Metninizi Yaziniz.", MsgBoxStyle.OkOnly, "Mesaj Metni Yazilmamis")
                TextBox1.Select()
            Else
                Dim YeniMetin As String
                DataGridView2.Rows.Clear()
                ' The Turkish-character cleanup runs once here, so every row holds the same text.
                ' Label36_Click cleans it again before sending.
                YeniMetin = TRKarakterTemizle(TextBox1.Text)
                Dim i As Integer
                Dim Tel As String
                Dim UyariVar As Boolean
                UyariVar = False
                If Label13.Text > 0 Then
                    For i = 0 To MuhOgrenciDetayDataGridView.Rows.Count - 1
                        If MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(0).Value = True Then
                            ' RadioButton1 picks student column 6 as the phone; otherwise column 7
                            ' is used.
                            If (RadioButton1.Checked = True) Then
                                Tel = MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(6).Value
                            Else
                                Tel = MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(7).Value
                            End If
                            ' A blank phone skips the recipient. Their name goes to Form78's grid
                            ' and UyariVar is set, so the warning appears once after both loops.
                            If Trim(Tel) <> "" Then
                                DataGridView2.Rows.Add((Trim(MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(2).Value) + " " + Trim(MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(3).Value)), Tel, Trim(YeniMetin))
                            Else
                                UyariVar = True
                                Form78.DataGridView1.Rows.Add(Trim(MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(2).Value) + " " + Trim(MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(3).Value))
                            End If
                        End If
                    Next i
                End If
                ' Teachers are only scanned when Label14 shows a nonzero count, and their phone
                ' always comes from column 5.
                If Label14.Text > 0 Then
                    For i = 0 To DataGridView1.Rows.Count - 1
                        If DataGridView1.Rows.Item(i).Cells(0).Value = True Then
                            Tel = DataGridView1.Rows.Item(i).Cells(5).Value
                            If Trim(Tel) <> "" Then
                                DataGridView2.Rows.Add((Trim(DataGridView1.Rows.Item(i).Cells(2).Value) + " " + Trim(DataGridView1.Rows.Item(i).Cells(3).Value)), Tel, Trim(YeniMetin))
                            Else
                                UyariVar = True
                                Form78.DataGridView1.Rows.Add(Trim(DataGridView1.Rows.Item(i).Cells(2).Value) + " " + Trim(DataGridView1.Rows.Item(i).Cells(3).Value))
                            End If
                        End If
                    Next i
                End If
                Gonderlisteboyut()
                ' Form78 is shown modally only after the whole list is built, listing everyone who
                ' was left out.
                If UyariVar = True Then
                    Form78.ShowDialog()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sends the prepared list. It checks the network, the stored account and sender name, and the
    ''' provider's credit endpoint, then asks for confirmation. After that it hands the numbers and
    ''' texts to Mesaj_Gonder and logs a successful send to Gonderim_GecmisiTableAdapter.
    ''' </summary>
    Private Sub Label36_Click(ByVal sender As Object, ByVal e As EventArgs)
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("          Gonderilmeye Hazir Mesaj Listeniz Bos. Once Mesaj Gondereceginiz Ogrenci ve Ogretmenlerinizi Listeden Secin. Ardindan Gondermek Istediginiz Mesaji Yazip, 'Mesaj Listesini Olustur' Butonuna Basarak Gonderilmeye Hazir Mesaj Listenizi Olusturun.", MsgBoxStyle.OkOnly, "Sms Listeniz Bos")
        Else

            ' Panel5 covers the form as a wait screen. The Refresh calls paint it at once, because
            ' the HTTP calls below are synchronous and block the UI thread until they return.
            Panel5.Visible = True
            Panel5.Left = 11
            Panel5.Top = 48
            Panel5.Height = 611
            Panel5.Width = 1082
            Panel5.Refresh()
            BeklePanel.Refresh()
            'Gonder tusuna basilinca yapilacak islemler
            If My.Computer.Network.IsAvailable = False Then
                MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Mesaj Gonderme Islemi Basarisiz Oldu.", MsgBoxStyle.OkOnly, "Internet Baglantisi Yok")
                Panel5.Visible = False
            Else
                Dim URL As String
                Dim wReq As Object
                Dim Islem As String
                Dim Credits As String
                ' These three values are stored in shared fields rather than locals.
                Kullanici_Adi = Trim(BilgilerDataGridView.Rows(8).Cells(1).Value)
                Sifresi = Trim(BilgilerDataGridView.Rows(9).Cells(1).Value)
                Gonderen_Adi = Trim(BilgilerDataGridView.Rows(10).Cells(1).Value)
                ' This fixed username and password pair is treated as "account not set up yet",
                ' and sending stops until real values are saved.
                If Kullanici_Adi = "kadiilkgiris" And Sifresi = "sifreilkgiris" Then
                    MsgBox("          Sms Servis Saglayiciniz Tarafindan Size Verilen Kullanici Adi, Sifre ve Gonderen Adi Bilgileriniz Programa Tanitilmamis. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Kullanici Bilgileri Girilmemis")
                    Panel5.Visible = False
                Else
                    ' An empty sender name also stops the send before any network request is made.
                    If Len(Gonderen_Adi) = 0 Then
                        MsgBox("          Gonderen Adi Bilginizi Programa Tanitmamissiniz. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Gonderen Adi Bilgisi Girilmemis")
                        Panel5.Visible = False
                    Else
                        URL = My.Settings.SmsApiAdresi & "GetCredit"
                        wReq = CreateObject("MSXML2.ServerXMLHTTP")
                        ' The third argument False makes Open synchronous, so send returns only
                        ' after the whole reply has arrived and ResponseText can be read on the
                        ' next line.
                        Try
                            wReq.Open("POST", URL, False)
                            wReq.setRequestHeader("Content-Type", "application/json")
                            wReq.send("{""Credential"":{""Username"":""" & JsonMetni(Kullanici_Adi) & """,""Password"":""" & JsonMetni(Sifresi) & """,""ResellerID"":2}}")
                            ' The reply text goes to Kod_Bul, and its result is compared as a string.
                            ' Only "200" continues, "401" is reported as wrong account details, and
                            ' anything else, or a failed request, is reported as a temporary problem.
                            Islem = Kod_Bul(wReq.ResponseText)
                        Catch ex As Exception
                            Islem = ""
                        End Try
                        If Islem <> "200" Then
                            If Islem = "401" Then
                                MsgBox("          Programa Tanitmis Oldugunuz Uyelik Bilgileriniz Hatalidir. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Hatali Uyelik Bilgisi")
                            Else
                                MsgBox("          Gecici Olarak Bir Sorun Olustu. Lutfen Daha Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Hata Olustu")
                            End If
                            Panel5.Visible = False
                        Else
                            Dim ToplamKontor As Integer
                            ' Label10's text is converted to a number for the multiplication. For
                            ' example, 25 recipients with a 2-credit message give 50. The figure
                            ' is only shown for confirmation and is not compared with the
                            ' account's credit here.
                            ToplamKontor = DataGridView2.Rows.Count * Label10.Text
                            Dim YeniMetin As String
                            YeniMetin = "- GONDERILECEK KISI SAYISI : " + CStr(DataGridView2.Rows.Count) + "" + vbCr + "- TOPLAM KONTOR SAYISI : " + CStr(ToplamKontor) + "" + vbCr + "- GONDEREN ADINIZ : " + Gonderen_Adi + vbCr + vbCr + "          Yukarida Verilen Bilgiler Dahilinde Mesajlariniz Gonderilecektir. (Mesajlariniz icin gerekli kontor sayisi, ozel karakterler kullanimina bagli olarak kucuk degisiklikler gosterebilir)." + vbCr + vbCr + "          Devam Edip Mesajlarin Gonderilmesi Islemini Onayliyor Musunuz?"
                            ' Answering No only hides the wait panel, and the list stays intact
                            ' for another try.
                            If MsgBox(YeniMetin, MsgBoxStyle.YesNo, "GONDERIM ONAYI ALMA!") = MsgBoxResult.No Then
                                Panel5.Visible = False
                            Else
                                Dim MiktarNumara As Integer
                                Dim tp As Integer
                                Dim Metin As String
                                Dim zTelefon As String
                                Dim IletisimGonderim As String
                                Dim Miktar As Integer

                                Dim oMSKulAdi As String
                                Dim oMSGrupAdi As String
                                Dim Saati As String
                                Dim OSaat As String
                                Dim OAyMili As String

                                Dim Dakika As String
                                ' MiktarNumara is both the next free index in Numaralar and
                                ' Mesajlar and, after the loop, the number of messages.
                                MiktarNumara = 0
                                'Numara Satirlarinin eklenmesi
                                For tp = 0 To DataGridView2.Rows.Count - 1
                                    ' The phone is trimmed here because it was stored in the list
                                    ' untrimmed.
                                    zTelefon = Trim(DataGridView2.Rows.Item(tp).Cells(1).Value)
                                    Metin = Trim(DataGridView2.Rows.Item(tp).Cells(2).Value)
                                    'Turkce karakterlerin silinmesi islemi. Cunku degisik guzel ama sorunlar yaratabilen karakterler yer aliyor.
                                    Metin = TRKarakterTemizle(Metin)
                                    ' The text goes through both cleanups before it is stored, so
                                    ' special characters are removed as well as Turkish ones.
                                    Metin = OzelKarakterTemizle(Metin)
                                    Numaralar(MiktarNumara) = zTelefon
                                    Mesajlar(MiktarNumara) = Metin
                                    MiktarNumara = MiktarNumara + 1
                                Next tp
                                ' Numaralar, Mesajlar and Mesaj_Adeti are all set before
                                ' Mesaj_Gonder is called, which takes no arguments.
                                Mesaj_Adeti = MiktarNumara
                                IletisimGonderim = Mesaj_Gonder()
                                ' Mesaj_Gonder's result is matched as a status string. "400"
                                ' points the user to the sender name, "402" to insufficient
                                ' credit, and any other value except "200" to the message content.
                                If IletisimGonderim = "400" Then
                                    MsgBox("          Mesajlariniz Gonderilmeye Calisilirken Hata Olustu. 'Gonderen Adi' Bilginizin Dogru Oldugundan Emin Olun.", MsgBoxStyle.OkOnly, "Mesaj Gonderilemedi")
                                    Panel5.Visible = False
                                ElseIf IletisimGonderim = "402" Then
                                    MsgBox("          Krediniz Mesajlarinizi Gondermek Icin Yeterli Degildir. Lutfen Kredi Yukleyin veya Daha Az Kisiye Mesaj Gondermeyi Deneyin.", MsgBoxStyle.OkOnly, "Yetersiz Kredi")
                                    Panel5.Visible = False
                                ElseIf IletisimGonderim <> "200" Then
                                    MsgBox("          Mesajlariniz Gonderilmeye Calisilirken Bir Hata Olustu. Lutfen Mesajlarinizi Kontrol Ediniz. Mesajlarinizin Icinde Yazi Karakterleri Disinda Farkli Karakterler Varsa Siliniz. Daha Sonra Tekrar Deneyiniz.", MsgBoxStyle.OkOnly, "Mesaj Gonderilemedi")
                                    Panel5.Visible = False
                                Else
                                    If IletisimGonderim = "200" Then
                                        ' The parts are joined without padding. For example, month
                                        ' 1 with day 12 and month 11 with day 2 both contribute
                                        ' "112" to this key.
                                        OAyMili = Format(Now, "yyyyMMddHHmmssfff")
                                        oMSGrupAdi = "Serbest Sms"
                                        Miktar = Mesaj_Adeti
                                        ' Hour and minute are padded to two digits. For example,
                                        ' hour 7 and minute 5 become "07:05".
                                        Saati = Now.Hour
                                        If Len(Trim(Saati)) = 1 Then
                                            Saati = "0" & Saati
                                        End If
                                        Dakika = Now.Minute
                                        If Len(Trim(Dakika)) = 1 Then
                                            Dakika = "0" & Dakika
                                        End If
                                        OSaat = Saati + ":" + Dakika
                                        ' One history row is written per send, not per recipient.
                                        ' It holds the key, the day, the time, a fixed group name,
                                        ' Mesaj_ID and the message count.
                                        Me.Gonderim_GecmisiTableAdapter.Insert(Trim(OAyMili), Today.Date, OSaat, oMSGrupAdi, Mesaj_ID, Miktar)
                                        Panel5.Visible = False
                                        ' The same Mesaj_ID that was just logged is shown to the
                                        ' user as the query number for delivery reports.
                                        MsgBox("BASARILI : MESAJ(LAR)INIZ BASARIYLA GONDERILDI!" + vbCr + vbCr + "          SMS SORGULAMA NO : " + CStr(Mesaj_ID) + vbCr + vbCr + "(Mesaj gonderim detaylarinizi, (SmsID Ile Gonderim Raporu Sorgulama) bolumunden inceleyebilirsiniz.)", MsgBoxStyle.OkOnly, "GONDERIM BASARILI")
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks or unchecks every student row to match CheckBox7. Any change first discards the
    ''' prepared send list, because the recipient set changes.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataGridView2.Rows.Clear()
        ' An empty student grid ends the handler here, after the send list has already been
        ' cleared.
        If MuhOgrenciDetayDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If

        ' Rows are only changed while IslemYap is True, which Load sets after unchecking
        ' CheckBox7.
        If IslemYap Then
            Dim i As Integer
            If CheckBox7.Checked = True Then

                For i = 0 To MuhOgrenciDetayDataGridView.Rows.Count - 1

                    MuhOgrenciDetayDataGridView.Rows(i).Cells(0).Value = True
                    ' Column 0 gets the main selection colour and columns 1 to 7 get the secondary
                    ' one.
                    MuhOgrenciDetayDataGridView.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                    MuhOgrenciDetayDataGridView.Rows(i).Cells(1).Style.BackColor = SecAltRenk
                    MuhOgrenciDetayDataGridView.Rows(i).Cells(2).Style.BackColor = SecAltRenk
                    MuhOgrenciDetayDataGridView.Rows(i).Cells(3).Style.BackColor = SecAltRenk
                    MuhOgrenciDetayDataGridView.Rows(i).Cells(4).Style.BackColor = SecAltRenk
                    MuhOgrenciDetayDataGridView.Rows(i).Cells(5).Style.BackColor = SecAltRenk
                    MuhOgrenciDetayDataGridView.Rows(i).Cells(6).Style.BackColor = SecAltRenk
                    MuhOgrenciDetayDataGridView.Rows(i).Cells(7).Style.BackColor = SecAltRenk


                Next
                ' When everything is checked, the count equals the row count. Label13 shows it,
                ' and Label35_Click uses it to decide whether to scan the students.
                SecilenMiktar = MuhOgrenciDetayDataGridView.Rows.Count
                Label13.Text = SecilenMiktar

            Else
                For i = 0 To MuhOgrenciDetayDataGridView.Rows.Count - 1

                    MuhOgrenciDetayDataGridView.Rows(i).Cells(0).Value = False
                    ' Setting Color.Empty removes the per-cell colour, so the grid's row and
                    ' alternating-row defaults from Load show through again.
                    MuhOgrenciDetayDataGridView.Rows(i).Cells(0).Style.BackColor = System.Drawing.Color.Empty
                    MuhOgrenciDetayDataGridView.Rows(i).Cells(1).Style.BackColor = System.Drawing.Color.Empty
                    MuhOgrenciDetayDataGridView.Rows(i).Cells(2).Style.BackColor = System.Drawing.Color.Empty
                    MuhOgrenciDetayDataGridView.Rows(i).Cells(3).Style.BackColor = System.Drawing.Color.Empty
                    MuhOgrenciDetayDataGridView.Rows(i).Cells(4).Style.BackColor = System.Drawing.Color.Empty
                    MuhOgrenciDetayDataGridView.Rows(i).Cells(5).Style.BackColor = System.Drawing.Color.Empty
                    MuhOgrenciDetayDataGridView.Rows(i).Cells(6).Style.BackColor = System.Drawing.Color.Empty
                    MuhOgrenciDetayDataGridView.Rows(i).Cells(7).Style.BackColor = System.Drawing.Color.Empty
                Next
                ' Unchecking zeroes both the stored count and Label13, so Label35_Click treats no
                ' student as selected.
                SecilenMiktar = 0
                Label13.Text = "0"

            End If
        End If

    End Sub


End Class
