' Stand-in for the WebKit browser engine that Mono's System.Windows.Forms.WebBrowser loads from the
' assembly "mono-webkit" (type Mono.WebKit.WebBrowser, taken as Mono.WebBrowser.IWebBrowser) when
' MONO_BROWSER_ENGINE=webkit. A plain engine (Motor): it fetches a page over HTTP, holds its elements with
' their attributes (Belge.vb), lets the control get and set them, and on a click of a submit button sends
' the button's form and loads the answer. A load runs from the message loop (a one-shot timer) and raises
' LoadStarted, LoadCommited and LoadFinished, which the control turns into Navigating, Navigated and
' DocumentCompleted. No scripts run, nothing is drawn; members the program does not reach do nothing.
' IWebBrowser has an event whose delegate returns a value (CreateNewWindow), which Visual Basic cannot
' declare; so WebBrowser is created as a proxy (Vekil) that takes the IWebBrowser calls and hands them to
' the Motor: the events' handlers are kept by name, Document and Navigation come from the Motor.
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports System.Text
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

Namespace Mono.WebKit
    <Vekil.Yapici>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    Friend Class Vekil
        Inherits RealProxy
        Implements IRemotingTypeInfo

        <AttributeUsage(AttributeTargets.Class)>
        Friend Class Yapici
            Inherits ProxyAttribute
            Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
                Return CType(New Vekil().GetTransparentProxy(), MarshalByRefObject)
            End Function
        End Class

        Private ReadOnly Motor As Motor

        Friend Sub New()
            MyBase.New(GetType(WebBrowser))
            Motor = New Motor(Me)
        End Sub

        Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(msg, IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim Cagri = CType(msg, IMethodCallMessage)
            Dim Ad = Cagri.MethodName
            Dim Tur = CType(Cagri.MethodBase, MethodInfo).ReturnType
            Dim Sonuc As Object = Nothing
            If Ad.StartsWith("add_") Then
                Motor.Olaylar(Ad.Substring(4)) = [Delegate].Combine(Motor.Olay(Ad.Substring(4)), CType(Cagri.Args(0), [Delegate]))
            ElseIf Ad.StartsWith("remove_") Then
                Motor.Olaylar(Ad.Substring(7)) = [Delegate].Remove(Motor.Olay(Ad.Substring(7)), CType(Cagri.Args(0), [Delegate]))
            ElseIf Ad = "get_Document" Then
                Sonuc = Motor.Belge
            ElseIf Ad = "get_Navigation" Then
                Sonuc = Motor
            ElseIf Ad = "get_Initialized" Then
                Sonuc = True
            ElseIf Ad = "Load" Then
                Sonuc = True
                ' The control left undisposed at exit is not finalized: its Dispose would call Shutdown
                ' through this proxy while Mono shuts down, which Mono cannot do.
                Dim Kontrol = System.Windows.Forms.Control.FromHandle(CType(Cagri.Args(0), IntPtr))
                If Kontrol IsNot Nothing Then GC.SuppressFinalize(Kontrol)
            ElseIf Tur.IsValueType AndAlso Tur IsNot GetType(Void) Then
                Sonuc = Activator.CreateInstance(Tur)
            End If
            Return New ReturnMessage(Sonuc, Nothing, 0, Cagri.LogicalCallContext, Cagri)
        End Function

        Public Property TypeName As String = GetType(WebBrowser).FullName Implements IRemotingTypeInfo.TypeName
        Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType Is GetType(IWebBrowser) OrElse fromType.IsAssignableFrom(GetType(WebBrowser))
        End Function
    End Class

    Public Class Motor
        Implements INavigation

        Private ReadOnly Sahip As Vekil
        Friend Belge As Belge
        Friend ReadOnly Olaylar As New Dictionary(Of String, [Delegate])

        Friend Sub New(ByVal Sahip As Vekil)
            Me.Sahip = Sahip
        End Sub

        Friend Function Olay(ByVal Ad As String) As [Delegate]
            Dim d As [Delegate] = Nothing
            Olaylar.TryGetValue(Ad, d)
            Return d
        End Function

        Private Sub Bildir(ByVal Ad As String, ByVal e As EventArgs)
            Dim d = Olay(Ad)
            If d IsNot Nothing Then d.DynamicInvoke(Sahip.GetTransparentProxy(), e)
        End Sub

        Private SonAdres, SonSayfa As String

        ' Loads a page: GET, or POST with a form body, from the message loop. The answer replaces the document.
        Friend Sub Yukle(ByVal Adres As String, Optional ByVal Govde As String = Nothing)
            Dim Zamanlayici As New System.Windows.Forms.Timer With {.Interval = 1}
            AddHandler Zamanlayici.Tick,
                Sub()
                    Zamanlayici.Stop()
                    Zamanlayici.Dispose()
                    Goster(Adres, Function() Getir(Adres, Govde))
                End Sub
            Zamanlayici.Start()
        End Sub

        Private Sub Goster(ByVal Adres As String, ByVal Sayfa As Func(Of String))
            Dim Basla As New LoadStartedEventArgs(Adres, "")
            Bildir("LoadStarted", Basla)
            If Basla.Cancel Then Exit Sub
            SonAdres = Adres
            SonSayfa = Sayfa()
            Belge = New Belge(Me, Adres, SonSayfa)
            Bildir("LoadCommited", New LoadCommitedEventArgs(Adres))
            Bildir("LoadFinished", New LoadFinishedEventArgs(Adres))
        End Sub

        ' The page's text; on a failed request, the error as the page's text (as a browser shows it).
        Private Shared Function Getir(ByVal Adres As String, ByVal Govde As String) As String
            Dim Istek = CType(WebRequest.Create(Adres), HttpWebRequest)
            Try
                If Govde IsNot Nothing Then
                    Dim Baytlar = Encoding.UTF8.GetBytes(Govde)
                    Istek.Method = "POST"
                    Istek.ContentType = "application/x-www-form-urlencoded"
                    Istek.ContentLength = Baytlar.Length
                    Using s = Istek.GetRequestStream()
                        s.Write(Baytlar, 0, Baytlar.Length)
                    End Using
                End If
                Using Cevap = Istek.GetResponse(), r As New StreamReader(Cevap.GetResponseStream(), Encoding.UTF8)
                    Return r.ReadToEnd()
                End Using
            Catch ex As WebException
                If ex.Response Is Nothing Then Return ex.Message
                Using r As New StreamReader(ex.Response.GetResponseStream(), Encoding.UTF8)
                    Return r.ReadToEnd()
                End Using
            End Try
        End Function

        ' INavigation: only Go(url) (the control's Navigate) does something.
        Public Sub Go(ByVal url As String) Implements INavigation.Go
            Yukle(url)
        End Sub
        Public Sub GoFlags(ByVal url As String, ByVal flags As LoadFlags) Implements INavigation.Go
            Yukle(url)
        End Sub
        Public Sub GoIndex(ByVal index As Integer) Implements INavigation.Go
        End Sub
        Public Sub GoIndexRelative(ByVal index As Integer, ByVal relative As Boolean) Implements INavigation.Go
        End Sub
        Public ReadOnly Property CanGoBack As Boolean Implements INavigation.CanGoBack
        Public ReadOnly Property CanGoForward As Boolean Implements INavigation.CanGoForward
        Public ReadOnly Property HistoryCount As Integer Implements INavigation.HistoryCount
        Public Function Back() As Boolean Implements INavigation.Back
            Return False
        End Function
        Public Function Forward() As Boolean Implements INavigation.Forward
            Return False
        End Function
        Public Sub Home() Implements INavigation.Home
        End Sub
        ' The control's Refresh, which Mono also calls when the control is shown, hidden, enabled or
        ' disabled (a dialog opening over its form): the last page again at once, from what was received
        ' (the control has dropped its document and takes the new one when it is loaded).
        Public Sub Reload() Implements INavigation.Reload
            If SonSayfa IsNot Nothing Then Goster(SonAdres, Function() SonSayfa)
        End Sub
        Public Sub ReloadOption(ByVal opt As ReloadOption) Implements INavigation.Reload
            Reload()
        End Sub
        Public Sub [Stop]() Implements INavigation.Stop
        End Sub
    End Class
End Namespace
