' Stand-in for the COM class MSXML2.ServerXMLHTTP (Windows' MSXML), which the program creates with
' CreateObject("MSXML2.ServerXMLHTTP"). Only the members the program calls: Open, setRequestHeader,
' send, ResponseText. It does the request for real through System.Net (synchronously, UTF-8 body)
' and, as MSXML does, keeps the reply body whatever the HTTP status.
Imports System.Collections.Generic
Imports System.IO
Imports System.Net
Imports System.Runtime.InteropServices
Imports System.Text

<ProgId("MSXML2.ServerXMLHTTP")>
Public Class ServerXMLHTTP
    Private Yontem As String
    Private Adres As String
    Private ReadOnly Basliklar As New List(Of KeyValuePair(Of String, String))
    Private Yanit As String = ""

    Public Sub Open(ByVal bstrMethod As String, ByVal bstrUrl As String, Optional ByVal varAsync As Object = False, Optional ByVal bstrUser As Object = Nothing, Optional ByVal bstrPassword As Object = Nothing)
        Yontem = bstrMethod
        Adres = bstrUrl
        Basliklar.Clear()
        Yanit = ""
    End Sub

    Public Sub setRequestHeader(ByVal bstrHeader As String, ByVal bstrValue As String)
        Basliklar.Add(New KeyValuePair(Of String, String)(bstrHeader, bstrValue))
    End Sub

    Public Sub send(Optional ByVal varBody As Object = Nothing)
        Dim Istek = CType(WebRequest.Create(Adres), HttpWebRequest)
        Istek.Method = Yontem
        Istek.Proxy = Nothing
        For Each B In Basliklar
            If String.Equals(B.Key, "Content-Type", StringComparison.OrdinalIgnoreCase) Then
                Istek.ContentType = B.Value
            Else
                Istek.Headers(B.Key) = B.Value
            End If
        Next
        If varBody IsNot Nothing Then
            Dim Veri = Encoding.UTF8.GetBytes(CStr(varBody))
            Istek.ContentLength = Veri.Length
            Using Akis = Istek.GetRequestStream()
                Akis.Write(Veri, 0, Veri.Length)
            End Using
        End If
        Dim Cevap As HttpWebResponse
        Try
            Cevap = CType(Istek.GetResponse(), HttpWebResponse)
        Catch ex As WebException When ex.Response IsNot Nothing
            Cevap = CType(ex.Response, HttpWebResponse)
        End Try
        Using Okuyucu As New StreamReader(Cevap.GetResponseStream(), Encoding.UTF8)
            Yanit = Okuyucu.ReadToEnd()
        End Using
        Cevap.Close()
    End Sub

    Public ReadOnly Property ResponseText As String
        Get
            Return Yanit
        End Get
    End Property
End Class
