' Stand-in server for the outside hosts the program talks to (SMS provider, SOAP report service,
' backup server, licence page). A small HttpListener on 127.0.0.1; each request is logged to a file
' and handed to the services (classes implementing IServis, one file per service) until one answers.
' Start: mono Server.exe <port> [logfile] [--options read by the services]
Imports System.IO
Imports System.Net
Imports System.Text

Public Interface IServis
    ' Reads its options from the command line once at start.
    Sub Ayarla(ByVal Secenekler As Dictionary(Of String, String))
    ' Returns Nothing when the request is not for this service.
    Function Cevapla(ByVal Istek As Istek) As Cevap
End Interface

Public Class Istek
    Public Yontem As String
    Public Yol As String
    Public Sorgu As Specialized.NameValueCollection
    Public Basliklar As Specialized.NameValueCollection
    Public Govde As Byte()
    Public ReadOnly Property Metin As String
        Get
            Return Encoding.UTF8.GetString(Govde)
        End Get
    End Property
End Class

Public Class Cevap
    Public Durum As Integer = 200
    Public Tur As String = "text/plain; charset=utf-8"
    Public Govde As Byte() = New Byte() {}
    Public Shared Function Yazi(ByVal Metin As String, ByVal Tur As String, Optional ByVal Durum As Integer = 200) As Cevap
        Return New Cevap With {.Durum = Durum, .Tur = Tur, .Govde = Encoding.UTF8.GetBytes(Metin)}
    End Function
End Class

Public Module Program
    Private Gunluk As StreamWriter

    Sub Log(ByVal Satir As String)
        Gunluk.WriteLine(Satir)
        Gunluk.Flush()
    End Sub

    Function Main(ByVal args As String()) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("kullanim: Server.exe <port> [logfile] [--secenek deger ...]")
            Return 2
        End If
        Dim Port = CInt(args(0))
        Dim Secenekler As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim LogDosyasi = "server.log"
        Dim i = 1
        While i < args.Length
            If args(i).StartsWith("--") Then
                Secenekler(args(i).Substring(2)) = If(i + 1 < args.Length, args(i + 1), "")
                i += 2
            Else
                LogDosyasi = args(i)
                i += 1
            End If
        End While
        Gunluk = New StreamWriter(LogDosyasi, True, New UTF8Encoding(False))

        Dim Servisler As New List(Of IServis)
        For Each T In GetType(Program).Assembly.GetTypes()
            If T.IsClass AndAlso Not T.IsAbstract AndAlso GetType(IServis).IsAssignableFrom(T) Then
                Dim S = CType(Activator.CreateInstance(T), IServis)
                S.Ayarla(Secenekler)
                Servisler.Add(S)
            End If
        Next

        Dim Dinleyici As New HttpListener()
        Dinleyici.Prefixes.Add("http://127.0.0.1:" & Port & "/")
        Dinleyici.Start()
        Log(Now.ToString("s") & " START port " & Port)
        Console.WriteLine("listening on 127.0.0.1:" & Port)
        Do
            Dim Baglam = Dinleyici.GetContext()
            Try
                Isle(Baglam, Servisler)
            Catch ex As Exception
                Log("  ERROR " & ex.ToString())
                Try
                    Baglam.Response.StatusCode = 500
                    Baglam.Response.Close()
                Catch
                End Try
            End Try
        Loop
    End Function

    Private Sub Isle(ByVal Baglam As HttpListenerContext, ByVal Servisler As List(Of IServis))
        Dim I As New Istek With {.Yontem = Baglam.Request.HttpMethod, .Yol = Baglam.Request.Url.AbsolutePath,
                                 .Sorgu = Baglam.Request.QueryString, .Basliklar = Baglam.Request.Headers}
        Using Ms As New MemoryStream()
            Baglam.Request.InputStream.CopyTo(Ms)
            I.Govde = Ms.ToArray()
        End Using
        Dim Tur = If(Baglam.Request.ContentType, "")
        Log(Now.ToString("s") & " " & I.Yontem & " " & Baglam.Request.RawUrl & " [" & Tur & "]" &
            If(Baglam.Request.Headers("SOAPAction") IsNot Nothing, " SOAPAction: " & Baglam.Request.Headers("SOAPAction"), ""))
        If I.Govde.Length > 0 Then
            If Tur.Contains("json") OrElse Tur.Contains("xml") OrElse Tur.Contains("text") OrElse (Tur.Contains("form") AndAlso Not Tur.StartsWith("multipart")) Then
                Log("  > " & I.Metin)
            Else
                Log("  > (" & I.Govde.Length & " bytes)")
            End If
        End If
        Dim C As Cevap = Nothing
        For Each S In Servisler
            C = S.Cevapla(I)
            If C IsNot Nothing Then Exit For
        Next
        If C Is Nothing Then C = Cevap.Yazi("not found", "text/plain", 404)
        Log("  < " & C.Durum & " " & If(C.Tur.Contains("octet"), "(" & C.Govde.Length & " bytes)", Encoding.UTF8.GetString(C.Govde)))
        Baglam.Response.StatusCode = C.Durum
        Baglam.Response.ContentType = C.Tur
        Baglam.Response.ContentLength64 = C.Govde.Length
        Baglam.Response.OutputStream.Write(C.Govde, 0, C.Govde.Length)
        Baglam.Response.Close()
    End Sub
End Module
