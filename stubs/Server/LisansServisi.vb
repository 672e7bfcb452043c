' Stand-in for the licence page the main page checks before the accounting and lesson entries
' (Form5.LisansKontrol, address in the setting LisansSayfasi; path /lisans). The page holds the fields
' kodu, program, aktifmi, hata, kalan_gun and the button tikla_kontrol_ekrani. It always refuses: every
' check, whatever machine code or program it names, is answered as an expired licence (an active
' account with 0 days left). It keeps no licences and no key, setting or date passes it.
Public Class LisansServisi
    Implements IServis

    Public Sub Ayarla(ByVal S As Dictionary(Of String, String)) Implements IServis.Ayarla
    End Sub

    Public Function Cevapla(ByVal I As Istek) As Cevap Implements IServis.Cevapla
        If I.Yol <> "/lisans" Then Return Nothing
        Dim Gelen = FormAlanlari(I)
        Dim Alanlar As New Dictionary(Of String, String) From {{"kodu", ""}, {"program", ""}, {"aktifmi", ""}, {"hata", ""}, {"kalan_gun", ""}}
        If Gelen.ContainsKey("tikla_kontrol_ekrani") Then
            Alanlar("kodu") = If(Gelen.ContainsKey("kodu"), Gelen("kodu"), "")
            Alanlar("program") = If(Gelen.ContainsKey("program"), Gelen("program"), "")
            Alanlar("aktifmi") = "E"
            Alanlar("kalan_gun") = "0"
        End If
        Return Sayfa("/lisans", Alanlar, "tikla_kontrol_ekrani")
    End Function
End Class
