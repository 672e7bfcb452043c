' For the stand-in server's web pages (the backup server's page, the licence page): a page holding one
' form of named fields and submit buttons, as the program's hidden WebBrowser fills and clicks it, and
' the fields a submitted form sends (URL-encoded, in the body or the query).
Imports System.Net
Imports System.Text

Public Module SayfaFormu
    Public Function Sayfa(ByVal Eylem As String, ByVal Alanlar As IEnumerable(Of KeyValuePair(Of String, String)), ByVal ParamArray Dugmeler() As String) As Cevap
        Dim s As New StringBuilder("<!DOCTYPE html><html><head><meta charset=""utf-8""></head><body><form method=""post"" action=""" & Eylem & """>" & vbLf)
        For Each A In Alanlar
            s.Append("<input type=""text"" id=""" & A.Key & """ name=""" & A.Key & """ value=""" & WebUtility.HtmlEncode(A.Value) & """>" & vbLf)
        Next
        For Each D In Dugmeler
            s.Append("<input type=""submit"" id=""" & D & """ name=""" & D & """ value=""" & D & """>" & vbLf)
        Next
        s.Append("</form></body></html>")
        Return Cevap.Yazi(s.ToString(), "text/html; charset=utf-8")
    End Function

    Public Function FormAlanlari(ByVal I As Istek) As Dictionary(Of String, String)
        Dim Sonuc As New Dictionary(Of String, String)
        Dim Metin = If(I.Yontem = "POST", I.Metin, String.Join("&", I.Sorgu.AllKeys.Select(Function(k) k & "=" & Uri.EscapeDataString(I.Sorgu(k)))))
        For Each Parca In Metin.Split("&"c)
            Dim Esit = Parca.IndexOf("="c)
            If Esit > 0 Then Sonuc(WebUtility.UrlDecode(Parca.Substring(0, Esit))) = WebUtility.UrlDecode(Parca.Substring(Esit + 1))
        Next
        Return Sonuc
    End Function
End Module
