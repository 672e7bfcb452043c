' Backs up the program's three local database files to a cloud server from a borderless form with
' a hand-drawn title bar. On Shown, a hidden WebBrowser opens the server page for earlier backups,
' fills in the disk number taken from Form5 and waits for an answer, closing the form on failure.
' Button3 builds a name from the server's date-time field, the cleaned user text and Surum. It
' copies the databases into blttampon, zips that folder into blttampon2 and uploads the zip, then
' empties both folders again. BEKLE and the DocumentCompleted handler work as a pair through
' WebBrowser1.Tag.
Imports System.Data.SqlServerCe
Imports System.IO.Compression
Public Class Form113
    Dim NewPoint As New Point
    Dim X As Integer
    Dim Y As Integer
    Dim Surum As String
    Dim HardDiskNo As String
    ''' <summary>
    ''' Every local path below is built on this, so it must end in a backslash; the blttampon,
    ''' blttampon2 and VeriTabanlari folders are expected beneath it.
    ''' </summary>
    Dim Kaynak_Yolu As String = My.Computer.FileSystem.CurrentDirectory & "\"
    Dim Hedef_Yolu As String = My.Settings.YedekSunucusu & "yukle_etut.php"
    Dim Eski_Yedek_Bul_Adres As String = My.Settings.YedekSunucusu & "yedek_al_etut.php"
    Dim Yedekler_Adres As String = My.Settings.YedekSunucusu & "yedekler/etut/"
    Declare Sub SetLicenseKey Lib "GetDiskSerial.dll" (ByVal RegCode As String)
    Declare Function GetSerialNumber Lib "GetDiskSerial.dll" (ByVal DriveIndex As Byte) As String
    ''' <summary>
    ''' Marks the browser as loading, then pumps the message loop until
    ''' WebBrowser1_DocumentCompleted flips the tag, so it only returns once the page is ready. It
    ''' always returns 1.
    ''' </summary>
    Public Function BEKLE()
        Me.WebBrowser1.Tag = "Loading"
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.Tag Is "Loaded"
        WebBrowser1.Tag = ""

        Return 1
    End Function
    Private Sub WebBrowser1_DocumentCompleted(sender As System.Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Only a wait started by BEKLE is marked done, so page loads at other times leave the tag
        ' alone.
        If WebBrowser1.Tag Is "Loading" Then WebBrowser1.Tag = "Loaded"
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Replaces every listed character with an underscore, e.g. "Yedek 1.0" becomes "Yedek_1_0".
    ''' This keeps path characters out of file names and removes "~", "ž" and "Š", which
    ''' Button3_Click uses as separators.
    ''' </summary>
    Public Function Isim_Temizle(ByVal gelen As String)
        gelen = gelen.Replace(">", "_")
        gelen = gelen.Replace("<", "_")
        gelen = gelen.Replace(":", "_")
        gelen = gelen.Replace("\", "_")
        gelen = gelen.Replace("|", "_")
        gelen = gelen.Replace("/", "_")
        gelen = gelen.Replace("*", "_")
        gelen = gelen.Replace("~", "_")
        gelen = gelen.Replace(".", "_")
        gelen = gelen.Replace("@", "_")
        gelen = gelen.Replace("#", "_")
        gelen = gelen.Replace("÷", "_")
        gelen = gelen.Replace("$", "_")
        gelen = gelen.Replace("%", "_")
        gelen = gelen.Replace(" ", "_")
        gelen = gelen.Replace("!", "_")
        gelen = gelen.Replace("'", "_")
        gelen = gelen.Replace("Ä", "_")
        gelen = gelen.Replace("ž", "_")
        gelen = gelen.Replace("°", "_")
        gelen = gelen.Replace("Š", "_")
        Return gelen
    End Function
    ''' <summary>
    ''' Empties both buffer folders. GetFiles needs both folders to exist. Clearing blttampon means
    ''' the zip holds only the current copies, and clearing blttampon2 means the zip's target path
    ''' is free.
    ''' </summary>
    Public Function Tamponlari_Temizle()
        For Each Dosya_Adi In My.Computer.FileSystem.GetFiles(Kaynak_Yolu & "blttampon")
            My.Computer.FileSystem.DeleteFile(Dosya_Adi)
        Next
        For Each Dosya_Adi In My.Computer.FileSystem.GetFiles(Kaynak_Yolu & "blttampon2")
            My.Computer.FileSystem.DeleteFile(Dosya_Adi)
        Next
        Return 1
    End Function
    ''' <summary>
    ''' Lays out the title pieces relative to the form width. For a 600 px form, Baslik_Orta is 455
    ''' wide at x=42, Baslik_Sag starts at 497 and Kapat sits at 560.
    ''' </summary>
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
    Private Sub Kapat_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The three title-piece MouseDown/MouseMove pairs share X and Y, the cursor offset from the
    ''' form's corner. With the form at (100,100) and a click at (150,110), the offset is (50,10).
    ''' Dragging the cursor to (200,130) moves the form to (150,120).
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Moves the form only while the left button is held, so plain hovering does nothing.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Form113_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Surum = "84"
        TextBox3.Text = ""
        TextBox3.Focus()
        HardDiskNo = Form5.HardDiskNo
        BeklePanel.Visible = True
    End Sub
    ''' <summary>
    ''' Two nested one-pixel gray rectangles draw a two-pixel frame, since the form has no system
    ''' border.
    ''' </summary>
    Private Sub Form113_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Form113_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Without a network, the form closes before any page is requested.
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Buluta Yedekleme Islemlerini Gerceklestiremezsiniz.", MsgBoxStyle.OkOnly, "Internet Baglantisi Yok")
            Me.Dispose()
            Exit Sub
        End If
        WebBrowser1.Navigate(Eski_Yedek_Bul_Adres)
        BEKLE()
        ' The server page identifies the user by the disk number read from Form5 in Form5_Load, so
        ' it must be set before the list button is clicked.
        WebBrowser1.Document.GetElementById("hdno").SetAttribute("value", HardDiskNo)
        Dim Sonuc As String = WebBrowser1.Document.GetElementById("sonuc").GetAttribute("value")
        WebBrowser1.Document.All.Item("liste_getir_buton").InvokeMember("click")
        Dim Bekleme_Sonu As Date = Now.AddSeconds(20) ' no answer in the field within 20 seconds (a failed request leaves no field) is taken as HATA
        ' Polls the result field while pumping messages. An answer of at least two characters or
        ' the deadline ends the wait, whichever comes first.
        Do Until Len(Sonuc) >= 2 Or Now > Bekleme_Sonu
            Sonuc = WebBrowser1.Document.GetElementById("sonuc")?.GetAttribute("value")
            Application.DoEvents()
        Loop
        ' A "HATA" answer, or no usable answer, shows the error and closes the form.
        If Sonuc = "HATA" Or Len(Sonuc) < 2 Then
            BeklePanel.Visible = False
            MsgBox("          Daha Once Alinmis Bulut Yedekleriniz Incelenirken Bir Hata Olustu. Bulut Sunucusundan Kaynakli Gecici Bir Sorun Olabilir. Lutfen Daha Sonra Tekrar Deneyiniz.", MsgBoxStyle.OkOnly, "HATA OLUSTU")
            Me.Dispose()
        End If
        BeklePanel.Visible = False
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim GelenIsim As String = Isim_Temizle(Trim(TextBox3.Text))
        ' The check runs after cleaning, so a name made only of spaces is rejected.
        If GelenIsim.Length = 0 Then
            MsgBox("          Alinacak Olan Yedek Icin Bir Isim Belirtmemissiniz. Lutfen Yedeginizi Sonradan Taniyabilmeniz Icin Bir Isim Veriniz.", MsgBoxStyle.OkOnly, "Isim Yok")
        Else
            ' With no network, End stops the whole application, not just this form.
            If My.Computer.Network.IsAvailable = False Then
                MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Buluta Yedekleme Islemini Gerceklestiremezsiniz.", MsgBoxStyle.OkOnly, "Internet Baglantisi Yok")
                End
            End If
            ' For a date-time field value T, name "Yedek_1" and Surum "84", this gives
            ' "TžYedek_1Š84". That string is joined with HardDiskNo by "~" in every buffer file
            ' name below.
            GelenIsim = WebBrowser1.Document.GetElementById("tarih_saat").GetAttribute("value") & "ž" & GelenIsim & "Š" & Surum
            Dim Tampon_Yol_Zip As String
            Dim Tampon_Yol1 As String
            Dim Tampon_Yol2 As String
            Dim Tampon_Yol3 As String
            ' Clears old buffers first so leftovers from an earlier run cannot end up in the zip.
            Tamponlari_Temizle()
            Tampon_Yol1 = Kaynak_Yolu & "blttampon\" & HardDiskNo & "~" & GelenIsim & "~Database1.sdf"
            Tampon_Yol2 = Kaynak_Yolu & "blttampon\" & HardDiskNo & "~" & GelenIsim & "~Database2.sdf"
            Tampon_Yol3 = Kaynak_Yolu & "blttampon\" & HardDiskNo & "~" & GelenIsim & "~Database3.sdf"
            Tampon_Yol_Zip = Kaynak_Yolu & "blttampon2\" & HardDiskNo & "~" & GelenIsim & ".zip"
            Try
                ' Overwrite is on. If any copy fails, the method exits before zipping, and the
                ' partial copies are cleared at the start of the next attempt.
                My.Computer.FileSystem.CopyFile(Kaynak_Yolu & "VeriTabanlari\Database1.sdf", Tampon_Yol1, True)
                My.Computer.FileSystem.CopyFile(Kaynak_Yolu & "VeriTabanlari\Database2.sdf", Tampon_Yol2, True)
                My.Computer.FileSystem.CopyFile(Kaynak_Yolu & "VeriTabanlari\Database3.sdf", Tampon_Yol3, True)
            Catch ex As Exception
                MsgBox("          Veritabani Yolunuz Bulunamadi veya Veritabaniniz Kullanimda. Programi Farkli Bir Klasorde Calistiriyorsaniz, Klasor Isimlerini Degistirdiyseniz veya Veritabaniniz Uzerinde Su An Herhangi Bir Islem Yapiyorsaniz Bu Uyariyi Alabilirsiniz. Lutfen Islemlerinizi Sonlandiriniz veya Programi Kendi Klasorunde Calistiriniz. YEDEGINIZ BULUTA ALINAMIYOR.", MsgBoxStyle.OkOnly, "UYARI")
                Exit Sub
            End Try
            ' Zips the whole blttampon folder, which at this point holds only the three copies
            ' just made.
            ZipFile.CreateFromDirectory(Kaynak_Yolu + "blttampon\", Tampon_Yol_Zip)
            ' The user name and password are empty and the timeout is 1000 ms.
            My.Computer.Network.UploadFile(Tampon_Yol_Zip, Hedef_Yolu, "", "", False, 1000) ' no progress dialog: under Mono it throws
            ' Removes the buffer copies and the zip once the upload has returned.
            Tamponlari_Temizle()
            MsgBox("Yedeginiz Buluta Basariyla Yuklenmistir.!")
            Me.Dispose()
        End If
    End Sub
End Class
