' The start: the login (Form28) lets a user in to the main page (Form5), and logout returns to it.
Public Class BaslangicTests

    ''' <summary>
    ''' Shows the login form, fills in user Yonetici and the given password, and clicks the button
    ''' inside Ortam.Calistir. The form is returned so the caller can check whether login hid it or
    ''' left it visible.
    ''' </summary>
    Private Function GirisYap(ByVal Sifre As String) As WindowsApplication1.Form28
        Dim Giris = Ortam.Forms.Form28
        Giris.Show()
        Giris.TextBox1.Text = "Yonetici"
        Giris.TextBox2.Text = Sifre
        Ortam.Calistir(Sub() Giris.Button1.PerformClick())
        Return Giris
    End Function

    <Fact>
    Public Sub YoneticiGirerAnaSayfaKurumBilgisiyleAcilirCikistaGirisDoner()
        Ortam.Yeni()
        ' The password is read from database 2, so the test passes with whatever the fresh
        ' database holds for Yonetici.
        Dim Giris = GirisYap(CStr(Ortam.Deger(2, "SELECT Sifresi FROM Kullanicilar WHERE KullaniciAdi = 'Yonetici'")))
        Dim AnaSayfa = Ortam.Forms.Form5
        Assert.True(AnaSayfa.Visible)
        Assert.False(Giris.Visible)
        Assert.Equal("Yonetici", AnaSayfa.Kullanici)
        Assert.Contains(CStr(Ortam.Deger(2, "SELECT Bilgi FROM Bilgiler WHERE BilgiKodu = 1")), AnaSayfa.Text)
        Assert.Equal("", Giris.TextBox2.Text)

        Ortam.Calistir(Sub() Ortam.Tikla(AnaSayfa.Label8))
        Assert.True(AnaSayfa.IsDisposed)
        Assert.True(Giris.Visible)
    End Sub

    <Fact>
    Public Sub YanlisSifreReddedilirAnaSayfaAcilmaz()
        Ortam.Yeni()
        Dim Giris = GirisYap("yanlis")
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Hatali Giris"))
        ' m_Form5 staying Nothing shows the main page was never created, not merely hidden.
        Assert.Null(Ortam.Forms.m_Form5)
        Assert.True(Giris.Visible)
    End Sub
End Class
