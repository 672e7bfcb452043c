' Registers a new student and runs the registration page around it. The save handler stops at the
' first empty field and rejects a number that OgrenciNoKayitliMi reports or that Bul finds among
' deleted records. It then writes the student, the detail record, a free-hour pattern read from
' DataGridView2's tooltips, a BilgiSon row and a history entry, saves any chosen photo, and
' finally calls the clear handler, which resets the fields, the photo and the hour grid. Other
' labels open the plan panels, pick a photo or show Form35. Form6Sekme stops a tab page's Enter
' from repeating until focus leaves the page.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Dim X, Y As Integer
    ''' <summary>
    ''' Hold the last highlighted row and column for each hour grid, one pair per grid; the hover
    ''' handlers whiten the labels at these indices before highlighting new ones.
    ''' </summary>
    Dim OncekiSat, OncekiSut, OncekiSatOgr, OncekiSutOgr As Integer
    ''' <summary>
    ''' Holds either the path picked in Label219_Click or the marker "FotografSecilmemis", which the
    ''' clear handler sets and the save handler tests before saving a photo.
    ''' </summary>
    Public FotoYolu As String

    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function

    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        Me.Dispose()
    End Sub

    Private Sub Baslik_Sol_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    'Ogrenciyi Kaydet: Ogretmen kaydi (Label227) ve Excel'den ogrenci alma (Form36) gibi yazar.
    Private Sub Label215_Click(sender As Object, e As EventArgs) Handles Label215.Click
        ' Trim makes a field holding only spaces count as empty, and each failed check focuses its
        ' own field.
        If Trim(TextBox1.Text) = "" Then
            MsgBox("   'Ogrenci Numarasi' Bilgisi Bos Birakilamaz. Lutfen Bir Ogrenci Numarasi Giriniz.", MsgBoxStyle.OkOnly, "Ogrenci Numarasi Girilmemis.!")
            TextBox1.Select()
            Exit Sub
        End If
        If Trim(TextBox2.Text) = "" Then
            MsgBox("   'Ogrenci Adi' Bilgisi Bos Birakilamaz. Lutfen Bir Ogrenci Adi Giriniz.", MsgBoxStyle.OkOnly, "Ogrenci Adi Girilmemis.!")
            TextBox2.Select()
            Exit Sub
        End If
        If Trim(TextBox3.Text) = "" Then
            MsgBox("   'Ogrenci Soyadi' Bilgisi Bos Birakilamaz. Lutfen Bir Ogrenci Soyadi Giriniz.", MsgBoxStyle.OkOnly, "Ogrenci Soyadi Girilmemis.!")
            TextBox3.Select()
            Exit Sub
        End If
        If Trim(ComboBox1.Text) = "" Then
            MsgBox("   Ogrenci Icin Bir Sinif Secmemissiniz. Listede Sinif Yoksa '+' ile Sinif Ekleyiniz.", MsgBoxStyle.OkOnly, "Sinif Secilmemis.!")
            Exit Sub
        End If
        Dim no As String = Trim(TextBox1.Text)
        ' Lowercasing first lets ProperCase give one capital per word, so "aHMET yILMAZ" becomes
        ' "Ahmet Yilmaz".
        Dim ad As String = StrConv(LCase(Trim(TextBox2.Text)), VbStrConv.ProperCase)
        Dim soyad As String = StrConv(LCase(Trim(TextBox3.Text)), VbStrConv.ProperCase)
        Dim KayitliMi As Boolean = OgrencilerTableAdapter1.OgrenciNoKayitliMi(no)
        If KayitliMi Then
            MsgBox("       Numarasi " & no & " olan bir ogrenci sisteme daha once kaydedilmistir. Lutfen baska bir ogrenci numarasi giriniz.", MsgBoxStyle.OkOnly, "Ogrenci Numarasi Sistemde Zaten Kayitli")
            TextBox1.Select()
            Exit Sub
        End If
        ' Bul fills SilinenOgrenciler for this number, and the bound grid's row count then shows
        ' whether the number was used before; cells 1 and 2 of its first row supply the name in
        ' the message.
        SilinenOgrencilerTableAdapter.Bul(Me.Database1DataSet.SilinenOgrenciler, no)
        If SilinenOgrencilerDataGridView.Rows.Count > 0 Then
            MsgBox("          '" & no & "' Numarasiyla Daha Once Programa " & Trim(SilinenOgrencilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(SilinenOgrencilerDataGridView.Rows(0).Cells(2).Value) & " Adli Ogrenci Kaydedilmis ve Kaydi Silinmistir. Bu Ogrencinin Odeme ve Ders Bilgileri ile Karisiklik Yasanmamasi Icin Lutfen Baska Bir Ogrenci Numarasi Belirleyin.", MsgBoxStyle.OkOnly, "Ogrenci Numarasini Degistirin")
            TextBox1.Select()
            Exit Sub
        End If

        ' Nothing is written until every check passes; the registration date is today's short
        ' date, and the other literals are stored as they stand.
        OgrencilerTableAdapter1.Insert(no, ad, soyad, Trim(ComboBox1.Text), NumericUpDown1.Value, "01.01.2010", "02.01.2010", 0, NumericUpDown2.Value, "T", "H", Format(Today.Date, "Short Date"), NumericUpDown3.Value)
        MuhOgrenciDetayTableAdapter.Insert(no, ad, soyad, Trim(ComboBox1.Text), DateTimePicker1.Value.Date, Trim(TextBox10.Text), Trim(TextBox12.Text), Trim(TextBox16.Text), Trim(TextBox13.Text), Trim(TextBox14.Text), Trim(TextBox17.Text), Trim(TextBox24.Text), Trim(TextBox18.Text), Trim(TextBox19.Text), Trim(TextBox20.Text), Trim(TextBox22.Text), Trim(TextBox21.Text), Trim(TextBox11.Text), Trim(TextBox15.Text), Trim(TextBox23.Text))

        'Bos saatler "a", dolu saatler "k"; sira: satir + 20 * gun (ogretmenin DersKapatma kaydi gibi).
        Dim slot(140) As String
        ' Index 0 carries the number, and indices 1 to 140 cover seven days of up to 20 rows each;
        ' every slot starts as "k", so rows past the grid's hour count stay busy.
        slot(0) = no
        For i = 1 To 140
            slot(i) = "k"
        Next
        For i = 0 To DataGridView2.Rows.Count - 1
            For g = 0 To 6
                ' Example: row 2 of day column 3 maps to 2 + 20 * 3 + 1 = 63. The tooltip decides
                ' the value, not the image.
                If DataGridView2.Rows(i).Cells(g).ToolTipText = "Bos" Then slot(i + 20 * g + 1) = "a"
            Next
        Next
        DersKapatmaOgrTableAdapter.Insert(slot)

        Dim bilgi As String = no & " Numarali ve " & ad & " " & soyad
        ' Keeps a single BilgiSon row with key 1, inserting it the first time and overwriting it
        ' afterwards, so after this call it holds this student's text.
        BilgiSonTableAdapter.BilgiBul(Database2DataSet.BilgiSon, "1")
        If BilgiSonDataGridView.Rows.Count = 0 Then
            BilgiSonTableAdapter.Insert(1, bilgi)
        Else
            BilgiSonTableAdapter.BilgiGuncelle(bilgi, 1)
        End If
        IslemGecmisiOgrenciYeniTableAdapter.Insert(no, ad, soyad, "Kayit", Format(Today.Date, "Short Date"), Format(Now, "HH:mm"), "OGRENCI SISTEME KAYDEDILDI.", Trim(Form5.Kullanici))

        ' A photo is saved only when one was picked. It is written as a bitmap named by Form5's
        ' info grid value at row 5 followed by the number, under Fotograflar in the current
        ' directory. A failed save is ignored and the registration still completes.
        If FotoYolu <> "FotografSecilmemis" Then
            Try
                PictureBox22.Image.Save(My.Computer.FileSystem.CurrentDirectory & "\Fotograflar\" & Trim(Form5.BilgilerDataGridView.Rows(5).Cells(1).Value) & no & ".bmp", System.Drawing.Imaging.ImageFormat.Bmp)
            Catch ex As Exception
            End Try
        End If

        ' Clearing comes only after the photo is saved, because it replaces PictureBox22's image
        ' and resets FotoYolu.
        Label216_Click(sender, e)
        MsgBox("         Ogrenciniz sisteme basari ile kaydedildi.", MsgBoxStyle.OkOnly, "Kayit Basarili.!")
    End Sub

    'Temizle
    Private Sub Label216_Click(sender As Object, e As EventArgs) Handles Label216.Click
        For Each T As TextBox In New TextBox() {TextBox1, TextBox2, TextBox3, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21, TextBox22, TextBox23, TextBox24}
            T.Text = ""
        Next
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 0
        NumericUpDown3.Value = 0
        DateTimePicker1.Value = Today.Date
        RadioButton2.Checked = True
        Try
            ' If the placeholder image can't be read, the previous picture stays, while FotoYolu
            ' is reset anyway.
            PictureBox22.Image = Image.FromFile((My.Computer.FileSystem.CurrentDirectory) + "\Fotograflar\FotoYok.jpg")
        Catch ig As Exception
        End Try
        FotoYolu = "FotografSecilmemis"
        ' Rebuilds DataGridView2 so every hour cell starts free again for the next student.
        SaatleriDoldurOgr()
        TextBox1.Select()
    End Sub

    'Plani Kaydet: Panel18'i acar (ogretmen tarafindaki Label231 gibi).
    Private Sub Label217_Click(sender As Object, e As EventArgs) Handles Label217.Click
        Panel18.Top = 1
        Panel18.Left = 1
        Panel18.Width = 1038
        Panel18.Height = 640
        Panel18.Visible = True
        TextBox25.Text = ""
        TextBox25.Select()
    End Sub

    'Plan Yukle: Panel19'u acar (ogretmen tarafindaki Label232 gibi).
    Private Sub Label218_Click(sender As Object, e As EventArgs) Handles Label218.Click
        ' Reloads the saved plans each time; if the bound grid has no rows, a message is shown and
        ' the panel stays hidden.
        Me.DersKapatmaSinifTableAdapter.Fill(Me.Database2DataSet.DersKapatmaSinif)
        If DataGridView6.Rows.Count = 0 Then
            MsgBox("          Programa Daha Once Hicbir Plan Kaydetmemissiniz.", MsgBoxStyle.OkOnly, "Plan Yok")
            Exit Sub
        End If
        Panel19.Top = 1
        Panel19.Left = 1
        Panel19.Width = 1038
        Panel19.Height = 640
        Panel19.Visible = True
    End Sub

    'Fotograf Sec
    Private Sub Label219_Click(sender As Object, e As EventArgs) Handles Label219.Click
        Dim Dosya As New OpenFileDialog
        Dosya.Filter = "Resim Dosyalari|*.bmp;*.jpg;*.jpeg;*.png;*.gif"
        ' Cancelling leaves both the picture and FotoYolu unchanged.
        If Dosya.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            PictureBox22.Image = Image.FromFile(Dosya.FileName)
            ' FotoYolu is set only after the image loads, so an unreadable file leaves the earlier
            ' selection in place.
            FotoYolu = Dosya.FileName
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label279_Click(sender As Object, e As EventArgs) Handles Label279.Click
        Form35.ShowDialog()
    End Sub

End Class

'Mono raises a tab page's Enter on every focus move inside the page; .NET raises it only when the
'focus comes in from outside. TabPage1_Enter and TabPage2_Enter reset the entry fields, so they
'must run only on the first Enter until the page is left.
Friend Class Form6Sekme
    Inherits TabPage

    ''' <summary>
    ''' True from the first Enter until the next Leave; Enter calls while it is set are dropped
    ''' before the base class raises the event.
    ''' </summary>
    Private Icerde As Boolean

    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        If Icerde Then Exit Sub
        Icerde = True
        MyBase.OnEnter(e)
    End Sub

    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        Icerde = False
        MyBase.OnLeave(e)
    End Sub
End Class
