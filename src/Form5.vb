Public Class Form5
    Public GeciciMi As Boolean
    ''' <summary>
    ''' Name of the signed-in user. This form never assigns it, so it must be set before any menu
    ''' click. It is trimmed before every comparison, and the exact value "Yonetici" skips every
    ''' permission lookup.
    ''' </summary>
    Public Kullanici As String
    ''' <summary>
    ''' Sent to the licence page as the machine code and shown in every licence failure message.
    ''' </summary>
    Public HardDiskNo As String
    ''' <summary>
    ''' Address that LisansKontrol loads. It must be set before the accounting or lesson-planning
    ''' entries are clicked.
    ''' </summary>
    Public Sayfa_Adresi As String
    ''' <summary>
    ''' Together with X and Y, holds the cursor's offset from the form's top-left corner so the form
    ''' can be dragged without jumping.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer
    ''' <summary>
    ''' Written into the page's "program" field during the licence check.
    ''' </summary>
    Public Program_Adi As String = "Kasif Etut"

    ''' <summary>
    ''' Returns "E" only when the page reports no error text, a status other than "H" and at least
    ''' one remaining day. Every other outcome shows a message and stops the whole application with
    ''' End, so callers only ever receive "E". Messages keep being processed throughout, so the UI
    ''' repaints while BeklePanel is visible.
    ''' </summary>
    Public Function LisansKontrol()

        Dim Gelen_Cevap As String
        ' Defaults to "H" and becomes "E" only on the single success path at the bottom.
        Dim Gecici_Cevap As Char = "H"

        BeklePanel.Visible = True

        If My.Computer.Network.IsAvailable = False Then
            BeklePanel.Visible = False
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Lisans Kontrolunuz Icin Bilgisayarinizda Internet Baglantisi Bulunmalidir. Lutfen Internet Baglantinizi Saglayip Programi Tekrar Calistiriniz.", MsgBoxStyle.OkOnly, "Internet Baglantisi Yok")
            End
            Return Gecici_Cevap
        End If


        ' BEKLE must finish before the DOM is touched, because the input fields exist only after
        ' the page has loaded.
        WebBrowser1.Navigate(Sayfa_Adresi)
        BEKLE()

        ' The fields are filled before the click is invoked, so the submitted request carries the
        ' machine code and the program name.
        WebBrowser1.Document.GetElementById("kodu").SetAttribute("value", HardDiskNo)
        WebBrowser1.Document.GetElementById("program").SetAttribute("value", Program_Adi)
        WebBrowser1.Document.All.Item("tikla_kontrol_ekrani").InvokeMember("click")

        ' There is no time limit here. The loop keeps pumping messages until the page writes a
        ' non-empty value into "aktifmi".
        Do
            Gelen_Cevap = WebBrowser1.Document.GetElementById("aktifmi").GetAttribute("value")
            Application.DoEvents()
        Loop Until Len(Gelen_Cevap) > 0

        Dim Gelen_Hata = WebBrowser1.Document.GetElementById("hata").GetAttribute("value")
        ' The attribute string is converted to Integer implicitly, so "12" becomes 12.
        Dim Kalan_Gun As Integer = WebBrowser1.Document.GetElementById("kalan_gun").GetAttribute("value")

        ' The error text is checked first, so a reported error wins even when the status and the
        ' day count would pass.
        If Len(Gelen_Hata) > 0 Then
            BeklePanel.Visible = False
            MsgBox("          BAGLANTI KURULMAYA CALISILIRKEN HATA OLUSTU. HATA DETAYLARI:" & vbCr & vbCr & Gelen_Hata & vbCr & vbCr & "BİLGİSAYAR KODUNUZ : " & HardDiskNo, MsgBoxStyle.OkOnly, "Hata Olustu")
            End
            Return Gecici_Cevap
        End If

        If Gelen_Cevap = "H" Then
            BeklePanel.Visible = False
            MsgBox("-- HESABINIZ GECICI OLARAK DURDURULMUSTUR --" & vbCr & "0 850 000 00 00" & vbCr & "Numarali Musteri Hizmetlerimizi Arayiniz." & vbCr & vbCr & "BİLGİSAYAR KODUNUZ : " & HardDiskNo, MsgBoxStyle.OkOnly, "UYARI")
            End
            Return Gecici_Cevap
        End If

        ' Zero or below counts as expired. A reply of "0" ends the program, while "1" passes.
        If Kalan_Gun <= 0 Then
            BeklePanel.Visible = False
            MsgBox("-- LISANS SURENIZ DOLMUSTUR --" & vbCr & "0 850 000 00 00" & vbCr & "Numarali Musteri Hizmetlerimizi Arayarak Lisans Satin Alabilirsiniz." & vbCr & vbCr & "BİLGİSAYAR KODUNUZ : " & HardDiskNo, MsgBoxStyle.OkOnly, "UYARI")
            End
            Return Gecici_Cevap
        End If

        BeklePanel.Visible = False
        Gecici_Cevap = "E"

        Return Gecici_Cevap

    End Function

    ''' <summary>
    ''' Sets Tag to "Loading", then pumps messages until the DocumentCompleted handler sets
    ''' "Loaded". It then clears Tag so the next call starts fresh. IsNot compares references; this
    ''' works because identical string literals in one assembly share a single instance. The
    ''' returned 1 is ignored by its caller.
    ''' </summary>
    Public Function BEKLE()
        Me.WebBrowser1.Tag = "Loading"
        Do
            System.Windows.Forms.Application.DoEvents()
        Loop While Me.WebBrowser1.Tag IsNot "Loaded"
        Me.WebBrowser1.Tag = ""

        BEKLE = 1
    End Function

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Any completed document, including a frame, ends the wait in BEKLE.
        Me.WebBrowser1.Tag = "Loaded"
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The form has no control box, so this picture acts as the minimize button.
    ''' </summary>
    Private Sub indir_Click(sender As Object, e As EventArgs) Handles indir.Click

        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub indir_MouseEnter(sender As Object, e As EventArgs) Handles indir.MouseEnter
        ' Together with MouseLeave, swaps between the active and passive images on hover.
        indir.Image = My.Resources.KucultAktif2
    End Sub

    Private Sub indir_MouseLeave(sender As Object, e As EventArgs) Handles indir.MouseLeave
        indir.Image = My.Resources.KucultPasif2
    End Sub

    ''' <summary>
    ''' Loads the Yetkiler rows that match the trimmed user name and the code. The grid is bound to
    ''' that table through YetkilerBindingSource, and ClearBeforeFill drops earlier results, so
    ''' callers treat a row count of zero as "not permitted".
    ''' </summary>
    Public Function YetkiBul(YetkiKodu As Integer)
        Me.YetkilerTableAdapter.YetkiBul(Me.Database2DataSet.Yetkiler, Trim(Kullanici), YetkiKodu)
        Return 1
    End Function

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.GeciciMi = False

        Me.BeklePanel.Visible = False

        ' Lines after this block read rows 0, 1 and 5 of BilgilerDataGridView. If this block fails,
        ' the error is shown and those reads are skipped when fewer than six rows are present.
        Try
            Me.BilgilerTableAdapter1.Fill(Me.Database2DataSet.Bilgiler)
            ' Overwrites logo.bmp with Gecici.bmp and then loads logo.bmp. Image.FromFile keeps
            ' the file locked until the image is disposed, which the logout handler does.
            My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.CurrentDirectory & "\Logo\Gecici.bmp", My.Computer.FileSystem.CurrentDirectory & "\Logo\logo.bmp", True)
            PictureBox1.Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/Logo/logo.bmp")
            ' Val reads leading digits, so "120px" gives a width of 120 and an empty cell gives 0.
            PictureBox1.Width = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
            PictureBox1.Height = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Hata Olustu")
            If BilgilerDataGridView.Rows.Count < 6 Then Exit Sub
        End Try

        ' Rows 0 and 1 are joined with a space, so "A" and "B" become "A B" in both the label and
        ' the title bar.
        Me.Label1.Text = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        Me.Text = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        Me.Label2.Text = Trim(BilgilerDataGridView.Rows(5).Cells(1).Value) & " Egitim Ogretim Yili"
        ' Label7 and Label8 are transparent click areas over the background image, so their text
        ' is cleared.
        Me.Label7.Text = ""
        Me.Label8.Text = ""

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Form9.ShowDialog()
    End Sub

    Private Sub Form5_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseDown
        ' Example: with the form at (100,100) and a press at (150,120), the offset stored here is
        ' (50,20).
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Form5_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Continuing the example, moving the cursor to (300,200) places the form at (250,180).
            ' Only left-button drags move it.
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        Dim targetURL As String = "https://www.evrivex.example/"
        Try
            ' Opens the address with the system's default handler. Any exception is swallowed, so
            ' a failed launch does nothing.
            System.Diagnostics.Process.Start(targetURL)
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

        ' All permission-checked entries follow this pattern: "Yonetici" passes directly, and any
        ' other user needs at least one Yetkiler row for the given code, here 4.
        If Trim(Kullanici) <> "Yonetici" Then
            YetkiBul(4)
            If Me.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Yeni Bir Ogrenci veya Ogretmen Kaydi Olusturma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        Form6.ShowDialog()
    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click

        ' No permission lookup guards this screen.
        Form8.ShowDialog()
    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        If Trim(Kullanici) <> "Yonetici" Then
            YetkiBul(7)
            If Me.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Kurumun Sabit Bilgilerini (Ders Saatleri, Derslikler vs.) Guncelleme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        ' Set before ShowDialog so Form7 can tell which screen opened it.
        Form7.NerdenGeldin.Text = "Ana Sayfa"
        Form7.ShowDialog()
    End Sub

    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        If Trim(Kullanici) <> "Yonetici" Then
            YetkiBul(31)
            If Me.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Programin Muhasebe Bolumune Giris Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        ' The permission check runs first, so the online licence check is reached only by
        ' permitted users.
        If LisansKontrol() = "E" Then
            Form45.ShowDialog()
        End If
    End Sub

    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click

        If Trim(Kullanici) <> "Yonetici" Then
            YetkiBul(32)
            If Me.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Kasiten Veri Alma Ekranina Giris Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        Form55.ShowDialog()
    End Sub

    Private Sub Label15_Click(sender As Object, e As EventArgs) Handles Label15.Click
        If Trim(Kullanici) <> "Yonetici" Then
            YetkiBul(38)
            If Me.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogrenci Gruplarini Duzenleme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        Form105.ShowDialog()
    End Sub

    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click
        ' No permission lookup guards this screen.
        Form27.ShowDialog()
    End Sub

    Private Sub Label17_Click(sender As Object, e As EventArgs) Handles Label17.Click
        If Trim(Kullanici) <> "Yonetici" Then
            YetkiBul(39)
            If Me.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Sms Gonderme Paneline Giris Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        Form73.ShowDialog()
    End Sub

    Private Sub Label18_Click(sender As Object, e As EventArgs) Handles Label18.Click

        If Trim(Kullanici) <> "Yonetici" Then
            YetkiBul(8)
            If Me.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Yoklama Bilgisi Girme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        Form4.ShowDialog()

    End Sub

    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles Label19.Click

        ' No permission lookup guards this screen.
        Form10.ShowDialog()
    End Sub

    Private Sub Label20_Click(sender As Object, e As EventArgs) Handles Label20.Click

        ' Both tables are refilled on every click so the empty checks below see current data.
        ' Students are checked before teachers.
        Me.OgretmenlerTableAdapter1.Fill(Me.Database3DataSet.Ogretmenler)
        Me.OgrencilerTableAdapter1.Fill(Me.Database3DataSet.Ogrenciler)

        If Me.OgrencilerDataGridView.Rows.Count = 0 Then
            MsgBox("      Sisteme kayitli hicbir ogrenci bulunamadi. Lutfen ders yazabilmek icin once ogrenci kaydediniz.", MsgBoxStyle.OkOnly, "Kayitli Ogrenci Yok.!")
            Exit Sub
        End If

        If Me.OgretmenlerDataGridView.Rows.Count = 0 Then
            MsgBox("      Sisteme kayitli hicbir ogretmen bulunamadi. Lutfen ders yazabilmek icin once ogretmen kaydediniz.", MsgBoxStyle.OkOnly, "Kayitli Ogretmen Yok.!")
            Exit Sub
        End If

        ' Runs only when both lists are non-empty, so no network request is made otherwise. This
        ' entry has no permission lookup.
        If LisansKontrol() = "E" Then
            Form101.ShowDialog()
        End If
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click

        If Trim(Kullanici) <> "Yonetici" Then
            YetkiBul(37)
            If Me.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Kullanici Yonetim Paneline Giris Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form110.ShowDialog()
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        ' Answering No leaves the session untouched.
        If MsgBox("          '" & Trim(Kullanici) & "' Oturumunu Kapatmak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Oturumu Kapat") = vbNo Then Exit Sub
        Form28.Show()
        ' Disposing the image releases the lock on logo.bmp, so a later load's CopyFile can
        ' overwrite it.
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        ' Form28 is shown before this form is disposed.
        Me.Dispose()

    End Sub

    Private Sub Label21_Click(sender As Object, e As EventArgs) Handles Label21.Click
        Dim targetURL As String = "http://www.evrivex.example/videolar/13_genel_tanitim.mp4"
        Try
            ' Any launch failure is swallowed, as in the Label9 handler.
            System.Diagnostics.Process.Start(targetURL)
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        ' Opens the same screen as a click on the logo.
        Form9.ShowDialog()
    End Sub

    Private Sub Label24_Click(sender As Object, e As EventArgs) Handles Label24.Click
        Form89.ShowDialog()
    End Sub

    Private Sub Label25_Click(sender As Object, e As EventArgs) Handles Label25.Click
        Form112.ShowDialog()
    End Sub

End Class
