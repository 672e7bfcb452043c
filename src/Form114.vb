' Lists, restores and deletes cloud backups of the local database files through a hidden web page,
' and draws and moves its own borderless window. On Shown, yedekleri_getir loads the server's
' listing page in WebBrowser1, writes the disk number into a form field, clicks the page's button
' and polls a result field, then fills DataGridView1 with one row per backup. Restore (Button3)
' downloads the selected zip, extracts it into a buffer folder and copies three .sdf files over
' the ones in VeriTabanlari. Delete (Button1) reuses the page that is already loaded to post a
' deletion, then reloads the list. BEKLE and the DocumentCompleted handler share WebBrowser1.Tag
' as a loading flag.
Imports System.Data.SqlServerCe
Imports System.Xml.Serialization
Imports System.Runtime.InteropServices
Imports System.IO.Compression

Public Class Form114
    Dim NewPoint As New Point
    Dim X, Y As Integer
    Public Declare Sub SetLicenseKey Lib "GetDiskSerial.dll" (ByVal RegCode As String)
    Public Declare Function GetSerialNumber Lib "GetDiskSerial.dll" (ByVal DriveIndex As Byte) As String

    Private Surum As String
    Private HardDiskNo As String

    ''' <summary>
    ''' Application directory with a trailing backslash; every local path here is built by appending
    ''' a relative name such as blttampon or VeriTabanlari\Database1.sdf.
    ''' </summary>
    Private Kaynak_Yolu As String = My.Computer.FileSystem.CurrentDirectory & "\"

    ''' <summary>
    ''' Server URLs are formed by plain concatenation, so the GeriYuklemeSunucusu setting must end
    ''' with a slash.
    ''' </summary>
    Private Hedef_Yolu As String = My.Settings.GeriYuklemeSunucusu & "yukle_etut.php"
    Dim Eski_Yedek_Bul_Adres As String = My.Settings.GeriYuklemeSunucusu & "yedek_al_etut.php"

    ''' <summary>
    ''' Base URL for downloads; the restore handler appends the server path from the grid's hidden
    ''' second column to it.
    ''' </summary>
    Private Yedekler_Adres As String = My.Settings.GeriYuklemeSunucusu & "yedekler/etut/"

    ''' <summary>
    ''' Blocks the caller while still pumping UI messages until DocumentCompleted switches the tag
    ''' from Loading to Loaded, then clears it. It must run right after Navigate so that the page's
    ''' fields exist when they are read. Always returns 1.
    ''' </summary>
    Public Function BEKLE()
        Me.WebBrowser1.Tag = "Loading"
        Do
            System.Windows.Forms.Application.DoEvents()
        Loop While Me.WebBrowser1.Tag IsNot "Loaded"
        WebBrowser1.Tag = ""
        Return (1)
    End Function
    '//////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Only a load that BEKLE is waiting for gets marked; completions at other times, such as
        ' after a page button click, leave the tag alone.
        If WebBrowser1.Tag Is "Loading" Then
            WebBrowser1.Tag = "Loaded"
        End If
        System.Windows.Forms.Application.DoEvents()
    End Sub
    '/////////////////////////////////////////////////////////////////////////////////
    Function Tamponlari_Temizle()
        ' Deletes every file in both buffer folders but leaves their subfolders.
        ' ZipFile.ExtractToDirectory throws when a target file already exists, so this must run
        ' before each extraction.
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(Kaynak_Yolu & "blttampon")
            My.Computer.FileSystem.DeleteFile(foundFile)
        Next
        For Each foundFile In My.Computer.FileSystem.GetFiles(Kaynak_Yolu & "blttampon2")
            My.Computer.FileSystem.DeleteFile(foundFile)
        Next
        Return (1)
    End Function


    ''' <summary>
    ''' Positions the three title pieces, the close button, the date label and the footer relative
    ''' to the current form size. Example: a 600-pixel-wide form gives a 455-pixel middle piece, the
    ''' right piece at 497 and the close button at 560.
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

        Return (1)
    End Function
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Dispose()
    End Sub
    '//////////////////////////////////////////////////////////////////////////////////////
    Private Sub Baslik_Sol_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Stores the cursor's offset from the form's top-left corner so the move handler keeps
        ' that grip point under the cursor. Example: with the form at (100,50), a press at screen
        ' (130,60) gives X=30, Y=10.
        X = MousePosition.X - Location.X : Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Continuing the example, dragging the cursor to (200,100) places the form at
            ' (170,90); the other two title pieces repeat this pair of handlers.
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Location.X : Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Sag_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X : Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    '//////////////////////////////////////////////////////////////////////////////////////
    Private Sub Form114_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Giydir()
        ' The listing page receives this disk number in its hdno field, and it decides which
        ' backups are returned.
        HardDiskNo = Form5.HardDiskNo
        BeklePanel.Visible = True
        ' Backup version this form accepts; restore refuses any row whose third column holds a
        ' different value.
        Surum = "84"
    End Sub
    Private Sub Form114_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested gray rectangles make a two-pixel border. The minus one keeps the outer line
        ' inside the form, since DrawRectangle covers width plus one pixels.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Form114_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Because this runs in Shown rather than in Load, the form and its wait panel are already
        ' on screen while the blocking fetch runs.
        Call yedekleri_getir()
    End Sub
    Public Function yedekleri_getir()
        ' End stops the whole application, not only this form.
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Buluta Yedekleme/Geri Yukleme Islemlerini Gerceklestiremezsiniz.", MsgBoxStyle.OkOnly, "Internet Baglantisi Yok")
            End
        End If

        ' Columns 1 and 2 hold the server path and the version and stay hidden; only column 0 is
        ' shown.
        DataGridView1.Columns(1).Visible = False
        DataGridView1.Columns(2).Visible = False
        DataGridView1.Rows.Clear()

        Dim Sonuc As String = ""
        Dim Bulunan_Eski_Yedek_Yollari As String = ""
        Dim Dosyalar() As String
        Dim s() As String
        Dim Dosyalar_Full As String = ""
        Dim dosyalar_Full_Array() As String

        WebBrowser1.Navigate(Eski_Yedek_Bul_Adres)
        BEKLE()

        ' The page's form is driven directly: the disk number goes into hdno, the listing button
        ' is clicked, and the page is expected to write its answer into sonuc.
        WebBrowser1.Document.GetElementById("hdno").SetAttribute("value", HardDiskNo)
        Sonuc = WebBrowser1.Document.GetElementById("sonuc").GetAttribute("value")
        WebBrowser1.Document.All.Item("liste_getir_buton").InvokeMember("click")

        Dim Bekleme_Sonu As Date = Now.AddSeconds(20) ' no answer in the field within 20 seconds (a failed request leaves no field) is taken as HATA
        ' Polling stops once the field holds two or more characters or the deadline passes. The
        ' null-conditional call yields Nothing while the element is absent, and Len counts that as
        ' zero.
        Do While Len(Sonuc) < 2 And Now <= Bekleme_Sonu
            Sonuc = WebBrowser1.Document.GetElementById("sonuc")?.GetAttribute("value")
            Application.DoEvents()
        Loop

        ' The recognised answers are HATA, DOSYAYOK and BASARILI; anything shorter than two
        ' characters counts as a timeout.
        If Sonuc = "HATA" Or Len(Sonuc) < 2 Then
            BeklePanel.Visible = False
            MsgBox("          Daha Once Alinmis Bulut Yedekleriniz Incelenirken Bir Hata Olustu. Bulut Sunucusundan Kaynakli Gecici Bir Sorun Olabilir. Lutfen Daha Sonra Tekrar Deneyiniz.", MsgBoxStyle.OkOnly, "HATA OLUSTU")
            Dispose()
        End If
        If Sonuc = "DOSYAYOK" Then
            BeklePanel.Visible = False
        End If
        If Sonuc = "BASARILI" Then
            ' dosyalar holds display file names and dosyalar_full the matching server paths, both
            ' separated by |. Entry i of one must belong to entry i of the other.
            Bulunan_Eski_Yedek_Yollari = WebBrowser1.Document.GetElementById("dosyalar").GetAttribute("value")
            Dosyalar_Full = WebBrowser1.Document.GetElementById("dosyalar_full").GetAttribute("value")
            If Bulunan_Eski_Yedek_Yollari.Length > 0 Then
                Dosyalar = Bulunan_Eski_Yedek_Yollari.Split("|")
                dosyalar_Full_Array = Dosyalar_Full.Split("|")
                Dim Isim As String
                Dim saat As String = ""
                For i = 0 To Dosyalar.Length - 1
                    ' Empty pieces, such as the one after a trailing |, are skipped.
                    If Dosyalar(i).Length > 0 Then
                        saat = ""
                        ' Only the text before the first dot is kept, so abc.zip becomes abc.
                        s = Split(Dosyalar(i), ".")
                        Isim = s(0)
                        ' In names that carry the marker characters, each marker is swapped for
                        ' its separator to form a date | time display. Other names get a blank
                        ' date-time placeholder, so abc is shown as ____/__/__  |  __:__:__  |
                        ' abc.
                        If Isim.Contains("Ä") Then
                            Isim = Replace(Isim, "Ä", "/")
                            Isim = Replace(Isim, "ž", "  |  ")
                            Isim = Replace(Isim, "°", ":")
                        Else
                            Isim = "____/__/__  |  __:__:__  |  " & Isim
                        End If
                        ' Text after the Š marker is the backup's version. It goes into the hidden
                        ' third column and is later compared with Surum, so a row without the
                        ' marker keeps an empty version and restore refuses it.
                        If Isim.Contains("Š") Then
                            Dim VTarihler() As String
                            VTarihler = Split(Isim, "Š")
                            Isim = VTarihler(0)
                            saat = VTarihler(1)
                        End If
                        DataGridView1.Rows.Add(Isim, dosyalar_Full_Array(i), saat)
                    End If
                Next
            Else
                BeklePanel.Visible = False
            End If
        End If
        BeklePanel.Visible = False
        Return (1)
    End Function
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Daha Onceden Alinmis Hicbir Yedeginiz Yoktur.", MsgBoxStyle.OkOnly, "Yedek Yok")
            Exit Sub
        End If

        ' Values come from the selected row: column 2 is the version taken from the file name and
        ' column 1 is the server path.
        Dim VersiyonNo As String = DataGridView1.CurrentRow.Cells(2).Value
        Dim YedekPath As String = DataGridView1.CurrentRow.Cells(1).Value
        Dim YedekAdi As String = DataGridView1.CurrentRow.Cells(0).Value
        If VersiyonNo <> Surum Then
            MsgBox("          Yuklemek Istediginiz Yedek, Programin Eski Bir Surumu Tarafindan Alinmistir ( Surum." & VersiyonNo & ") ve Programinizin Yeni Surumu Ile Uyumsuzdur. Lutfen Ana Sayfadaki, Eski Versiyondan Veri Cekme Islemini Deneyiniz.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        If MsgBox("          Su Anki Veritabaninizdaki Bilgilerin Yerine " & YedekAdi & " Adli Yedeginizdeki Bilgiler Yuklenecektir. Su Anki Veritabaninizda Bulunan Bilgilere Ihtiyac Duymaniz Halinde Ulasabilmeniz Icin Yedegini Almaniz Onerilir." & vbCr & vbCr & "          Devam Edip " & YedekAdi & " Adli Yedegi Buluttan Yuklemek Istediginize Emin Misiniz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then
            Exit Sub
        End If

        Tamponlari_Temizle()

        ' Downloads to a fixed file name with a 1000 ms timeout and overwrite enabled; a failed
        ' download throws out of this handler.
        My.Computer.Network.DownloadFile(Yedekler_Adres & YedekPath, Kaynak_Yolu & "blttampon\dvc.zip", "", "", False, 1000, True) ' no progress dialog: under Mono it throws
        Dim zip_yol As String = Kaynak_Yolu & "blttampon\dvc.zip"
        Dim zipTO As String = Kaynak_Yolu & "blttampon2"
        ZipFile.ExtractToDirectory(zip_yol, zipTO)
        Dim Dosya_Yolu1 As String
        Dim Dosya_Yolu As String
        Dim Sure() As String
        Dim Yeni_Etut_Dosya_Yolu1 As String
        Dim Yeni_Etut_Dosya_Yolu2 As String
        Dim Yeni_Etut_Dosya_Yolu3 As String

        For Each foundFile2 As String In My.Computer.FileSystem.GetFiles(Kaynak_Yolu & "blttampon2")
            Dosya_Yolu = foundFile2
            Dosya_Yolu1 = Dosya_Yolu
            ' Extracted names are split on ~ and the third piece picks the target; for example
            ' x~y~Database2.sdf fills the second path. Each name therefore needs at least two ~,
            ' and a later match replaces an earlier one.
            Sure = Split(IO.Path.GetFileName(Dosya_Yolu1), "~")
            If Sure(2) = "Database1.sdf" Then
                Yeni_Etut_Dosya_Yolu1 = Dosya_Yolu
            End If
            If Sure(2) = "Database2.sdf" Then
                Yeni_Etut_Dosya_Yolu2 = Dosya_Yolu
            End If
            If Sure(2) = "Database3.sdf" Then
                Yeni_Etut_Dosya_Yolu3 = Dosya_Yolu
            End If
        Next

        ' All three files must be present before anything is copied, so a partial backup leaves
        ' the current databases unchanged.
        If Yeni_Etut_Dosya_Yolu1 Is Nothing Or Yeni_Etut_Dosya_Yolu2 Is Nothing Or Yeni_Etut_Dosya_Yolu3 Is Nothing Then
            Tamponlari_Temizle()
            MsgBox("          " & YedekAdi & " Adli Yedeginizde Veritabani Dosyalarindan Biri Eksik Oldugu Icin Yedeginiz Yuklenemedi. Su Anki Veritabaniniz Degistirilmedi.", MsgBoxStyle.OkOnly, "HATA OLUSTU")
            Exit Sub
        End If

        ' The existing database files are overwritten in place. The buffers are then cleared so
        ' the next restore starts with empty folders.
        My.Computer.FileSystem.CopyFile(Yeni_Etut_Dosya_Yolu1, Kaynak_Yolu & "VeriTabanlari\Database1.sdf", True)
        My.Computer.FileSystem.CopyFile(Yeni_Etut_Dosya_Yolu2, Kaynak_Yolu & "VeriTabanlari\Database2.sdf", True)
        My.Computer.FileSystem.CopyFile(Yeni_Etut_Dosya_Yolu3, Kaynak_Yolu & "VeriTabanlari\Database3.sdf", True)

        Tamponlari_Temizle()

        MsgBox("          " & YedekAdi & " Adli Yedeginiz Buluttan Basariyla Yuklendi.!")
        Dispose()
    End Sub

    ''' <summary>
    ''' Deletion fills fields on the listing page that yedekleri_getir left loaded in WebBrowser1
    ''' instead of navigating again, so that page must still be present.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Daha Onceden Alinmis Hicbir Yedeginiz Yoktur.", MsgBoxStyle.OkOnly, "Yedek Yok")
            Exit Sub
        End If

        Dim YedekPath As String = DataGridView1.CurrentRow.Cells(1).Value
        Dim YedekAdi As String = DataGridView1.CurrentRow.Cells(0).Value

        If MsgBox(YedekAdi & " Adli Yedeginiz Buluttan KALICI OLARAK Silinecektir." & vbCr & vbCr & "          Devam Edip " & YedekAdi & " Adli Yedegi Buluttan Silmek Istediginize Emin Misiniz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then
            Exit Sub
        End If
        BeklePanel.Visible = True
        WebBrowser1.Document.GetElementById("silinecek_yol").SetAttribute("value", YedekPath)
        ' The result field is emptied first so that the poll below cannot read an answer left from
        ' an earlier deletion.
        WebBrowser1.Document.GetElementById("sonuc_silme").SetAttribute("value", "")

        Dim Sonuc As String = ""
        WebBrowser1.Document.All.Item("sil_buton").InvokeMember("click")

        Dim Bekleme_Sonu As Date = Now.AddSeconds(20) ' no answer in the field within 20 seconds (a failed request leaves no field) is taken as an error
        Do While Len(Sonuc) < 2 And Now <= Bekleme_Sonu
            Sonuc = WebBrowser1.Document.GetElementById("sonuc_silme")?.GetAttribute("value")
            Application.DoEvents()
        Loop

        If Sonuc = "BASARILI" Then
            ' On success the list is rebuilt from the server, which navigates the browser again
            ' and fetches every row anew.
            yedekleri_getir()
            BeklePanel.Visible = False
            MsgBox("          Yedeginiz Basariyla Silinmistir.", , "ISLEM BASARILI")
            Exit Sub
        Else
            BeklePanel.Visible = False
            ' Sonuc shows whatever the page wrote, or nothing if the 20-second wait ran out.
            MsgBox("          Yedeginiz Silinirken Bir Hata Olustu : " & Sonuc, MsgBoxStyle.OkOnly, "HATA OLUSTU")
        End If

    End Sub
End Class
