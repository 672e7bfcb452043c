' Stand-in for the SMS provider's JSON API (api2.ekomesaj.com/json/syncreply/: GetCredit,
' SendInstantSms, GetSenders, GetSmsHistoryDetails) and for the SOAP report service
' (panel.vatansms.com/webservis/service.php: RaporSorgula). One account, given on the command line
' (--sms-kullanici, --sms-sifre, --sms-kredi, --sms-gonderen A,B); answers come from that account
' and from the messages sent to it: credit goes down by what was sent, reports list what was sent.
Imports System.Text
Imports System.Xml

Public Class SmsServisi
    Implements IServis

    Private Class Alici
        Public Numara As String
        Public Hedef As String
        Public Metin As String
        Public Durum As Integer
    End Class

    Private Class Gonderim
        Public Id As Long
        Public Zaman As Date
        Public Gonderen As String
        Public Alicilar As New List(Of Alici)
    End Class

    Private Kullanici, Sifre, SoapYolu As String
    Private Kredi As Integer
    Private Gonderenler As New List(Of String)
    Private ReadOnly Gonderimler As New Dictionary(Of Long, Gonderim)
    Private SonId As Long = CLng((Date.UtcNow - New Date(2024, 1, 1)).TotalSeconds)

    Public Sub Ayarla(ByVal S As Dictionary(Of String, String)) Implements IServis.Ayarla
        Kullanici = Oku(S, "sms-kullanici", "deneme")
        Sifre = Oku(S, "sms-sifre", "deneme123")
        Kredi = CInt(Oku(S, "sms-kredi", "1000"))
        Gonderenler = Oku(S, "sms-gonderen", "KURSUMUZ").Split(","c).Select(Function(G) G.Trim()).Where(Function(G) G <> "").ToList()
        SoapYolu = Oku(S, "sms-soap-yolu", "/webservis/service.php")
    End Sub

    Private Shared Function Oku(ByVal S As Dictionary(Of String, String), ByVal Ad As String, ByVal Varsayilan As String) As String
        Dim D As String = Nothing
        Return If(S.TryGetValue(Ad, D), D, Varsayilan)
    End Function

    Public Function Cevapla(ByVal I As Istek) As Cevap Implements IServis.Cevapla
        If I.Yol.StartsWith("/json/syncreply/", StringComparison.OrdinalIgnoreCase) Then
            Dim Islem = I.Yol.Substring("/json/syncreply/".Length)
            Dim Govde As Dictionary(Of String, Object) = Nothing
            Try
                Govde = TryCast(Json.Oku(I.Metin), Dictionary(Of String, Object))
            Catch ex As Exception
            End Try
            Select Case Islem.ToLowerInvariant()
                Case "getcredit" : Return JsonCevap(GetCredit(Govde))
                Case "sendinstantsms" : Return JsonCevap(SendInstantSms(Govde))
                Case "getsenders" : Return JsonCevap(GetSenders(Govde))
                Case "getsmshistorydetails" : Return JsonCevap(GetSmsHistoryDetails(Govde))
            End Select
            Return Nothing
        End If
        If String.Equals(I.Yol, SoapYolu, StringComparison.OrdinalIgnoreCase) AndAlso I.Metin.Contains("RaporSorgula") Then
            Return RaporSorgula(I.Metin)
        End If
        Return Nothing
    End Function

    Private Shared Function JsonCevap(ByVal Metin As String) As Cevap
        Return Cevap.Yazi(Metin, "application/json; charset=utf-8")
    End Function

    Private Shared Function Durum(ByVal Kod As Integer, ByVal Aciklama As String) As String
        Return """Status"":{""Code"":" & Kod & ",""Description"":" & Json.Yazi(Aciklama) & "}"
    End Function

    ' 0 = gecerli, yoksa hata kodu (400 okunamayan istek, 401 hatali uyelik).
    Private Function Kimlik(ByVal Govde As Dictionary(Of String, Object)) As Integer
        If Govde Is Nothing Then Return 400
        If CStr(Json.Bul(Govde, "Credential", "Username")) = Kullanici AndAlso CStr(Json.Bul(Govde, "Credential", "Password")) = Sifre Then Return 0
        Return 401
    End Function

    Private Shared Function KimlikHatasi(ByVal Kod As Integer) As String
        Return If(Kod = 401, "Kullanici adi veya sifre hatali", "Istek okunamadi")
    End Function

    Private Function GetCredit(ByVal Govde As Dictionary(Of String, Object)) As String
        Dim K = Kimlik(Govde)
        If K <> 0 Then Return "{""Credit"":0," & Durum(K, KimlikHatasi(K)) & "}"
        Return "{""Credit"":" & Kredi & "," & Durum(200, "OK") & "}"
    End Function

    Private Function GetSenders(ByVal Govde As Dictionary(Of String, Object)) As String
        Dim K = Kimlik(Govde)
        If K <> 0 Then Return "{" & Durum(K, KimlikHatasi(K)) & ",""Senders"":[]}"
        Return "{" & Durum(200, "OK") & ",""Senders"":[" & String.Join(",", Gonderenler.Select(Function(G) "{""SenderName"":" & Json.Yazi(G) & "}")) & "]}"
    End Function

    ' Sms uzunluguna gore kredi: 160 karaktere kadar 1, uzun mesajlar 153'luk parcalar.
    Private Shared Function KrediHesapla(ByVal Metin As String) As Integer
        If Metin.Length <= 160 Then Return 1
        Return CInt(Math.Ceiling(Metin.Length / 153.0))
    End Function

    ' 05321234567, 5321234567, 905321234567 -> 905321234567; baska bicimler oldugu gibi kalir.
    Private Shared Function Hedefle(ByVal Numara As String) As String
        Dim R = New String(Numara.Where(Function(C) Char.IsDigit(C)).ToArray())
        If R.Length = 11 AndAlso R.StartsWith("0") Then Return "9" & R
        If R.Length = 10 AndAlso R.StartsWith("5") Then Return "90" & R
        Return R
    End Function

    Private Function SendInstantSms(ByVal Govde As Dictionary(Of String, Object)) As String
        Dim K = Kimlik(Govde)
        If K <> 0 Then Return "{""MessageId"":0," & Durum(K, KimlikHatasi(K)) & "}"
        Dim Sms = TryCast(Json.Bul(Govde, "Sms"), Dictionary(Of String, Object))
        Dim Gonderen = CStr(Json.Bul(Sms, "SenderName"))
        If Gonderen Is Nothing OrElse Not Gonderenler.Contains(Gonderen) Then
            Return "{""MessageId"":0," & Durum(400, "Gonderen adi tanimli degil") & "}"
        End If
        Dim Sablon = If(CStr(Json.Bul(Sms, "SmsContent")), "")
        Dim Liste = TryCast(Json.Bul(Sms, "ToMsisdns"), List(Of Object))
        If Liste Is Nothing OrElse Liste.Count = 0 Then Return "{""MessageId"":0," & Durum(422, "Alici yok") & "}"
        Dim G As New Gonderim With {.Zaman = Now, .Gonderen = Gonderen}
        Dim Gereken = 0
        For Each O In Liste
            Dim D = TryCast(O, Dictionary(Of String, Object))
            If D Is Nothing Then Return "{""MessageId"":0," & Durum(422, "Alici okunamadi") & "}"
            Dim Metin = Sablon
            ' CustomFieldN "[Ad]:deger" sablondaki [Ad] yerine gecer.
            For Each Alan In D
                Dim V = TryCast(Alan.Value, String)
                If Alan.Key.StartsWith("CustomField") AndAlso V IsNot Nothing AndAlso V.StartsWith("[") AndAlso V.Contains("]:") Then
                    Dim Ad = V.Substring(0, V.IndexOf("]:") + 1)
                    Metin = Metin.Replace(Ad, V.Substring(Ad.Length + 1))
                End If
            Next
            Dim Numara = CStr(Json.Bul(D, "Msisdn"))
            Dim Hedef = Hedefle(If(Numara, ""))
            Dim A As New Alici With {.Numara = Numara, .Hedef = Hedef, .Metin = Metin,
                                     .Durum = If(Hedef.Length = 12 AndAlso Hedef.StartsWith("905"), 2, 5)}
            G.Alicilar.Add(A)
            Gereken += KrediHesapla(Metin)
        Next
        If Gereken > Kredi Then Return "{""MessageId"":0," & Durum(402, "Yetersiz kredi: " & Kredi & " < " & Gereken) & "}"
        Kredi -= Gereken
        SonId += 1
        G.Id = SonId
        Gonderimler(G.Id) = G
        Program.Log("  sms " & G.Id & ": " & G.Alicilar.Count & " alici, " & Gereken & " kredi, kalan " & Kredi)
        Return "{""MessageId"":" & G.Id & "," & Durum(200, "OK") & "}"
    End Function

    Private Function GetSmsHistoryDetails(ByVal Govde As Dictionary(Of String, Object)) As String
        Dim K = Kimlik(Govde)
        If K <> 0 Then Return "{""Items"":[]," & Durum(K, KimlikHatasi(K)) & "}"
        Dim Id As Long, Sayfa, Boyut As Integer
        Dim G As Gonderim = Nothing
        If Not Long.TryParse(CStr(Json.Bul(Govde, "SmsHistoryID")), Id) OrElse Not Gonderimler.TryGetValue(Id, G) Then
            Return "{""Items"":[]," & Durum(404, "Gonderim bulunamadi") & "}"
        End If
        If Not Integer.TryParse(CStr(Json.Bul(Govde, "StartPage")), Sayfa) Then Sayfa = 0
        If Not Integer.TryParse(CStr(Json.Bul(Govde, "PageSize")), Boyut) OrElse Boyut <= 0 Then Boyut = 20
        Dim Ogeler = G.Alicilar.Skip(Sayfa * Boyut).Take(Boyut).Select(Function(A) "{""Target"":" & A.Hedef & ",""Status"":" & A.Durum & "}")
        Return "{""Items"":[" & String.Join(",", Ogeler) & "],""TotalCount"":" & G.Alicilar.Count & "," & Durum(200, "OK") & "}"
    End Function

    Private Function RaporSorgula(ByVal Zarf As String) As Cevap
        Dim X As New XmlDocument()
        X.LoadXml(Zarf)
        Dim Al = Function(Ad As String) As String
                     Dim N = X.SelectSingleNode("//*[local-name()='" & Ad & "']")
                     Return If(N Is Nothing, "", N.InnerText.Trim())
                 End Function
        Dim Rapor As String
        Dim G As Gonderim = Nothing
        Dim Id As Long
        If Al("kullaniciadi") <> Kullanici OrElse Al("sifre") <> Sifre Then
            Rapor = "HATA: Kullanici adi veya sifre hatali"
        ElseIf Not Long.TryParse(Al("ozelid"), Id) OrElse Not Gonderimler.TryGetValue(Id, G) Then
            Rapor = "HATA: " & Al("ozelid") & " numarali gonderim bulunamadi"
        Else
            Dim Sb As New StringBuilder()
            Sb.Append("Sms ID: " & G.Id & "<br>Tarih: " & G.Zaman.ToString("dd.MM.yyyy HH:mm") & "<br>Gonderen: " & G.Gonderen & "<br>Kisi Sayisi: " & G.Alicilar.Count)
            For Each A In G.Alicilar
                If Al("numara") = "" OrElse Hedefle(Al("numara")) = A.Hedef Then
                    Sb.Append("<br>" & A.Hedef & " : " & If(A.Durum = 2, "Iletildi", "Iletilemedi"))
                End If
            Next
            Rapor = Sb.ToString()
        End If
        Dim Yanit = "<?xml version=""1.0"" encoding=""UTF-8""?><SOAP-ENV:Envelope xmlns:SOAP-ENV=""http://schemas.xmlsoap.org/soap/envelope/"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"">" &
                    "<SOAP-ENV:Body><ns1:RaporSorgulaResponse xmlns:ns1=""urn:RaporSorgula""><return xsi:type=""xsd:string"">" &
                    System.Security.SecurityElement.Escape(Rapor) & "</return></ns1:RaporSorgulaResponse></SOAP-ENV:Body></SOAP-ENV:Envelope>"
        Return Cevap.Yazi(Yanit, "text/xml; charset=utf-8")
    End Function
End Class
