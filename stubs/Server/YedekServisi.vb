' Stand-in for the backup server of Form113 (back up) and Form114 (restore, delete), at the addresses
' of the settings YedekSunucusu and GeriYuklemeSunucusu:
'   /yedek_al_etut.php   the page the program drives: fields hdno, sonuc, dosyalar, dosyalar_full,
'                        tarih_saat, silinecek_yol, sonuc_silme; buttons liste_getir_buton (list the
'                        backups of machine code hdno) and sil_buton (delete backup silinecek_yol)
'   /yukle_etut.php      the upload (multipart/form-data, part "file"), kept under its file name
'                        "<machine code>~<date>ž<name>Š<version>.zip"
'   /yedekler/etut/<file> the download of a kept backup
' The backups are files in the folder given by --yedek-klasoru (default ./yedekler).
Imports System.IO
Imports System.Text

Public Class YedekServisi
    Implements IServis

    Private Klasor As String

    Public Sub Ayarla(ByVal S As Dictionary(Of String, String)) Implements IServis.Ayarla
        Klasor = Path.GetFullPath(If(S.ContainsKey("yedek-klasoru"), S("yedek-klasoru"), "yedekler"))
        Directory.CreateDirectory(Klasor)
    End Sub

    Public Function Cevapla(ByVal I As Istek) As Cevap Implements IServis.Cevapla
        Dim Yol = Uri.UnescapeDataString(I.Yol)
        If Yol = "/yedek_al_etut.php" Then Return YedekSayfasi(I)
        If Yol = "/yukle_etut.php" AndAlso I.Yontem = "POST" Then Return Yukle(I)
        If Yol.StartsWith("/yedekler/etut/") Then
            Dim Dosya = Path.Combine(Klasor, Path.GetFileName(Yol))
            If Not File.Exists(Dosya) Then Return Cevap.Yazi("not found", "text/plain", 404)
            Return New Cevap With {.Tur = "application/octet-stream", .Govde = File.ReadAllBytes(Dosya)}
        End If
        Return Nothing
    End Function

    ' The page answers each button with the fields it was sent and the result filled in.
    Private Function YedekSayfasi(ByVal I As Istek) As Cevap
        Dim Gelen = FormAlanlari(I)
        Dim Alanlar As New Dictionary(Of String, String)
        For Each Ad In {"hdno", "sonuc", "dosyalar", "dosyalar_full", "silinecek_yol", "sonuc_silme"}
            Alanlar(Ad) = ""
        Next
        For Each A In Gelen
            If Alanlar.ContainsKey(A.Key) Then Alanlar(A.Key) = A.Value
        Next
        Dim Hd = Alanlar("hdno")
        If Gelen.ContainsKey("liste_getir_buton") Then
            Dim Yedekler = Directory.GetFiles(Klasor, "*.zip").Select(Function(f) Path.GetFileName(f)).
                Where(Function(f) Hd <> "" AndAlso f.StartsWith(Hd & "~")).OrderBy(Function(f) f, StringComparer.Ordinal).ToList()
            Alanlar("sonuc") = If(Hd = "", "HATA", If(Yedekler.Count = 0, "DOSYAYOK", "BASARILI"))
            Alanlar("dosyalar") = String.Join("|", Yedekler.Select(Function(f) f.Substring(Hd.Length + 1)))
            Alanlar("dosyalar_full") = String.Join("|", Yedekler)
        ElseIf Gelen.ContainsKey("sil_buton") Then
            Dim Ad = Alanlar("silinecek_yol")
            Dim Dosya = Path.Combine(Klasor, Path.GetFileName(Ad))
            If Hd <> "" AndAlso Ad.StartsWith(Hd & "~") AndAlso File.Exists(Dosya) Then
                File.Delete(Dosya)
                Alanlar("sonuc_silme") = "BASARILI"
            Else
                Alanlar("sonuc_silme") = "Yedek bulunamadi: " & Ad
            End If
        End If
        ' The server's date and time, written as the program names its backups (Ä / ž | ° :).
        Alanlar("tarih_saat") = Now.ToString("yyyy'Ä'MM'Ä'dd'ž'HH'°'mm'°'ss")
        Return Sayfa("/yedek_al_etut.php", Alanlar, "liste_getir_buton", "sil_buton")
    End Function

    ' multipart/form-data: the part named "file" is kept under its file name.
    Private Function Yukle(ByVal I As Istek) As Cevap
        Dim Tur = If(I.Basliklar("Content-Type"), "")
        Dim Sinir = "--" & Tur.Substring(Tur.IndexOf("boundary=") + 9).Trim(""""c)
        Dim Ham = Encoding.GetEncoding(28591).GetString(I.Govde)
        For Each Parca In Ham.Split({Sinir}, StringSplitOptions.None)
            Dim Bas = Parca.IndexOf(vbCrLf & vbCrLf)
            If Bas < 0 Then Continue For
            Dim Basliklar = Encoding.UTF8.GetString(Encoding.GetEncoding(28591).GetBytes(Parca.Substring(0, Bas)))
            If Not Basliklar.Contains("name=""file""") Then Continue For
            Dim Ad = Basliklar.Substring(Basliklar.IndexOf("filename=""") + 10)
            Ad = Path.GetFileName(Ad.Substring(0, Ad.IndexOf(""""c)))
            Dim Icerik = Parca.Substring(Bas + 4, Parca.Length - Bas - 4 - 2)
            File.WriteAllBytes(Path.Combine(Klasor, Ad), Encoding.GetEncoding(28591).GetBytes(Icerik))
            Program.Log("  yedek kaydedildi: " & Ad & " (" & Icerik.Length & " bytes)")
            Return Cevap.Yazi("BASARILI", "text/plain; charset=utf-8")
        Next
        Return Cevap.Yazi("HATA: dosya yok", "text/plain; charset=utf-8", 400)
    End Function
End Class
