Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.vatansms.panel
    
    ''' <summary>
    ''' Calls a SOAP RPC web service over HTTP by deriving from SoapHttpClientProtocol, with one
    ''' blocking function and a pair of background overloads for each remote operation. Each
    ''' blocking function passes its string arguments to Invoke in a fixed order and returns the
    ''' single "return" value as a String. Each background overload caches a completion callback,
    ''' starts InvokeAsync, and later raises that operation's Completed event, but only when a
    ''' handler is attached. The endpoint comes from application settings, and the constructor, Url
    ''' and UseDefaultCredentials members share one flag that decides whether default credentials
    ''' switch off when the address moves from a local high-port host to a remote one. The first
    ''' argument of every operation is sent as an xsd integer, so it must hold digits.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="OztekSmsWebServiceBinding", [Namespace]:="urn:OztekSmsWebService")>  _
    Public Class OztekSmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One cached completion callback per operation. Each is Nothing until the first background
        ''' call of that operation creates it, and that same delegate is then reused for every later
        ''' call.
        ''' </summary>
        Private TekSmsiBirdenCokNumarayaGonderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private HerBirNumarayaFarkliSmsGonderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SmsiptaletOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OrjinatorGonderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RaporSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UyeBilgisiSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OrjinatorSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GunlukRaporSorgulaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ikitariharasisorgulaXMLverOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Set to False only when the constructor itself turned on default credentials for a local
        ''' address. Any assignment through the UseDefaultCredentials property sets it to True,
        ''' which stops the Url setter from changing credentials afterwards.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The address is read from application settings. IsLocalFileSystemWebService parses it
            ' with System.Uri, so a non-empty value that isn't an absolute URI throws here and the
            ' object is never built.
            Me.Url = Global.WindowsApplication1.My.MySettings.Default.WindowsApplication1_com_vatansms_panel_OztekSmsWebService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' The flag is marked True even though the caller set nothing. After this, changing
                ' Url never touches UseDefaultCredentials for a remotely configured client.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Because this member is Shadows, assigning Url through a variable typed as the base class
        ''' bypasses the setter below, and the credential rule is skipped.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three must hold: the current address is local, credentials were turned on by
                ' the constructor and not by a caller, and the new address is not local. The check
                ' reads MyBase.Url before the assignment on the last line of the setter, so it
                ' compares the old address with the new one. Moving this check after that
                ' assignment would break the comparison.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This goes through MyBase, not through the shadowing property, so the flag
                    ' stays False. Setting Url back to a local address later does not turn the
                    ' credentials on again.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even False or the current value, counts as explicit. That freezes
        ''' credentials against later Url changes. Like Url, this is bypassed when it is set through
        ''' a base-class reference.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event TekSmsiBirdenCokNumarayaGonderCompleted As TekSmsiBirdenCokNumarayaGonderCompletedEventHandler
        
        '''<remarks/>
        Public Event HerBirNumarayaFarkliSmsGonderCompleted As HerBirNumarayaFarkliSmsGonderCompletedEventHandler
        
        '''<remarks/>
        Public Event SmsiptaletCompleted As SmsiptaletCompletedEventHandler
        
        '''<remarks/>
        Public Event OrjinatorGonderCompleted As OrjinatorGonderCompletedEventHandler
        
        '''<remarks/>
        Public Event RaporSorgulaCompleted As RaporSorgulaCompletedEventHandler
        
        '''<remarks/>
        Public Event UyeBilgisiSorgulaCompleted As UyeBilgisiSorgulaCompletedEventHandler
        
        '''<remarks/>
        Public Event OrjinatorSorgulaCompleted As OrjinatorSorgulaCompletedEventHandler
        
        '''<remarks/>
        Public Event GunlukRaporSorgulaCompleted As GunlukRaporSorgulaCompletedEventHandler
        
        '''<remarks/>
        Public Event ikitariharasisorgulaXMLverCompleted As ikitariharasisorgulaXMLverCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:testnamespace#TekSmsiBirdenCokNumarayaGonder", RequestNamespace:="urn:TekSmsiBirdenCokNumarayaGonder", ResponseNamespace:="urn:TekSmsiBirdenCokNumarayaGonder")>  _
        Public Function TekSmsiBirdenCokNumarayaGonder(<System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal orjinator As String, ByVal numaralar As String, ByVal mesaj As String, ByVal zaman As String, ByVal zamanasimi As String, ByVal tip As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' The array order must match the parameter order, because Invoke serializes the values
            ' positionally into the RPC request named by the method attribute. results(0) holds
            ' the "return" element. A SOAP fault or network failure surfaces as an exception on
            ' the calling thread, which stays blocked until the reply arrives.
            Dim results() As Object = Me.Invoke("TekSmsiBirdenCokNumarayaGonder", New Object() {kullanicino, kullaniciadi, sifre, orjinator, numaralar, mesaj, zaman, zamanasimi, tip})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TekSmsiBirdenCokNumarayaGonderAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal orjinator As String, ByVal numaralar As String, ByVal mesaj As String, ByVal zaman As String, ByVal zamanasimi As String, ByVal tip As String)
            ' Passes Nothing as userState, so the Completed event's UserState is Nothing. Calls
            ' started this way can't be told apart by state, and CancelAsync can't single one out.
            Me.TekSmsiBirdenCokNumarayaGonderAsync(kullanicino, kullaniciadi, sifre, orjinator, numaralar, mesaj, zaman, zamanasimi, tip, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TekSmsiBirdenCokNumarayaGonderAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal orjinator As String, ByVal numaralar As String, ByVal mesaj As String, ByVal zaman As String, ByVal zamanasimi As String, ByVal tip As String, ByVal userState As Object)
            ' The callback is created only once. Concurrent background calls of this operation
            ' share it and are distinguished only by their userState.
            If (Me.TekSmsiBirdenCokNumarayaGonderOperationCompleted Is Nothing) Then
                Me.TekSmsiBirdenCokNumarayaGonderOperationCompleted = AddressOf Me.OnTekSmsiBirdenCokNumarayaGonderOperationCompleted
            End If
            ' Returns at once. The base class completes the request later and calls the cached
            ' callback through the asynchronous operation captured at this point, so a call
            ' started on a Windows Forms UI thread completes on that thread.
            Me.InvokeAsync("TekSmsiBirdenCokNumarayaGonder", New Object() {kullanicino, kullaniciadi, sifre, orjinator, numaralar, mesaj, zaman, zamanasimi, tip}, Me.TekSmsiBirdenCokNumarayaGonderOperationCompleted, userState)
        End Sub
        
        Private Sub OnTekSmsiBirdenCokNumarayaGonderOperationCompleted(ByVal arg As Object)
            ' TekSmsiBirdenCokNumarayaGonderCompletedEvent is the event's delegate and is Nothing
            ' while no handler is attached. In that case the result, including any error, is
            ' silently dropped.
            If (Not (Me.TekSmsiBirdenCokNumarayaGonderCompletedEvent) Is Nothing) Then
                ' The callback argument is always the InvokeCompletedEventArgs built by the base
                ' class. Its Results, Error, Cancelled and UserState are copied into the
                ' operation-specific args in that order.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TekSmsiBirdenCokNumarayaGonderCompleted(Me, New TekSmsiBirdenCokNumarayaGonderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:testnamespace#HerBirNumarayaFarkliSmsGonder", RequestNamespace:="urn:HerBirNumarayaFarkliSmsGonder", ResponseNamespace:="urn:HerBirNumarayaFarkliSmsGonder")>  _
        Public Function HerBirNumarayaFarkliSmsGonder(<System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal orjinator As String, ByVal numaramesaj As String, ByVal zaman As String, ByVal zamanasimi As String, ByVal tip As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sends eight values, one fewer than TekSmsiBirdenCokNumarayaGonder. Numbers and
            ' message text travel together in the single numaramesaj string instead of separate
            ' numaralar and mesaj. zaman, zamanasimi and tip are passed as given, with no checking
            ' here.
            Dim results() As Object = Me.Invoke("HerBirNumarayaFarkliSmsGonder", New Object() {kullanicino, kullaniciadi, sifre, orjinator, numaramesaj, zaman, zamanasimi, tip})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HerBirNumarayaFarkliSmsGonderAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal orjinator As String, ByVal numaramesaj As String, ByVal zaman As String, ByVal zamanasimi As String, ByVal tip As String)
            Me.HerBirNumarayaFarkliSmsGonderAsync(kullanicino, kullaniciadi, sifre, orjinator, numaramesaj, zaman, zamanasimi, tip, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HerBirNumarayaFarkliSmsGonderAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal orjinator As String, ByVal numaramesaj As String, ByVal zaman As String, ByVal zamanasimi As String, ByVal tip As String, ByVal userState As Object)
            If (Me.HerBirNumarayaFarkliSmsGonderOperationCompleted Is Nothing) Then
                Me.HerBirNumarayaFarkliSmsGonderOperationCompleted = AddressOf Me.OnHerBirNumarayaFarkliSmsGonderOperationCompleted
            End If
            ' Uses the same pattern as the single-message send. The callback is created on first
            ' use, and userState is handed through unchanged to the Completed event.
            Me.InvokeAsync("HerBirNumarayaFarkliSmsGonder", New Object() {kullanicino, kullaniciadi, sifre, orjinator, numaramesaj, zaman, zamanasimi, tip}, Me.HerBirNumarayaFarkliSmsGonderOperationCompleted, userState)
        End Sub
        
        Private Sub OnHerBirNumarayaFarkliSmsGonderOperationCompleted(ByVal arg As Object)
            ' No handler attached means the outcome of the send is discarded, so callers that
            ' start the background version must subscribe beforehand.
            If (Not (Me.HerBirNumarayaFarkliSmsGonderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HerBirNumarayaFarkliSmsGonderCompleted(Me, New HerBirNumarayaFarkliSmsGonderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:testnamespace#Smsiptalet", RequestNamespace:="urn:Smsiptalet", ResponseNamespace:="urn:Smsiptalet")>  _
        Public Function Smsiptalet(<System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal ozelid As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sends four values: the three login values that every operation starts with, plus
            ' ozelid. The same ozelid parameter is also used by RaporSorgula.
            Dim results() As Object = Me.Invoke("Smsiptalet", New Object() {kullanicino, kullaniciadi, sifre, ozelid})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SmsiptaletAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal ozelid As String)
            Me.SmsiptaletAsync(kullanicino, kullaniciadi, sifre, ozelid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SmsiptaletAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal ozelid As String, ByVal userState As Object)
            If (Me.SmsiptaletOperationCompleted Is Nothing) Then
                Me.SmsiptaletOperationCompleted = AddressOf Me.OnSmsiptaletOperationCompleted
            End If
            ' Both overloads end here. The one without userState passes Nothing, so only calls
            ' started with a distinct state object can be matched to their results.
            Me.InvokeAsync("Smsiptalet", New Object() {kullanicino, kullaniciadi, sifre, ozelid}, Me.SmsiptaletOperationCompleted, userState)
        End Sub
        
        Private Sub OnSmsiptaletOperationCompleted(ByVal arg As Object)
            ' As with the other operations, the event is raised only when a handler exists.
            If (Not (Me.SmsiptaletCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SmsiptaletCompleted(Me, New SmsiptaletCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:testnamespace#OrjinatorGonder", RequestNamespace:="urn:OrjinatorGonder", ResponseNamespace:="urn:OrjinatorGonder")>  _
        Public Function OrjinatorGonder(<System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal orjinator As String, ByVal aciklama As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sends five values: the login triple, orjinator and aciklama. orjinator is the same
            ' string parameter that the send operations and OrjinatorSorgula take.
            Dim results() As Object = Me.Invoke("OrjinatorGonder", New Object() {kullanicino, kullaniciadi, sifre, orjinator, aciklama})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OrjinatorGonderAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal orjinator As String, ByVal aciklama As String)
            Me.OrjinatorGonderAsync(kullanicino, kullaniciadi, sifre, orjinator, aciklama, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OrjinatorGonderAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal orjinator As String, ByVal aciklama As String, ByVal userState As Object)
            If (Me.OrjinatorGonderOperationCompleted Is Nothing) Then
                Me.OrjinatorGonderOperationCompleted = AddressOf Me.OnOrjinatorGonderOperationCompleted
            End If
            ' The result reaches callers only through OrjinatorGonderCompleted. This method
            ' returns nothing itself.
            Me.InvokeAsync("OrjinatorGonder", New Object() {kullanicino, kullaniciadi, sifre, orjinator, aciklama}, Me.OrjinatorGonderOperationCompleted, userState)
        End Sub
        
        Private Sub OnOrjinatorGonderOperationCompleted(ByVal arg As Object)
            If (Not (Me.OrjinatorGonderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OrjinatorGonderCompleted(Me, New OrjinatorGonderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:testnamespace#RaporSorgula", RequestNamespace:="urn:RaporSorgula", ResponseNamespace:="urn:RaporSorgula")>  _
        Public Function RaporSorgula(<System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal ozelid As String, ByVal numara As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sends five values: the login triple, ozelid and numara. Both are plain strings, and
            ' nothing here checks that either is non-empty.
            Dim results() As Object = Me.Invoke("RaporSorgula", New Object() {kullanicino, kullaniciadi, sifre, ozelid, numara})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RaporSorgulaAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal ozelid As String, ByVal numara As String)
            Me.RaporSorgulaAsync(kullanicino, kullaniciadi, sifre, ozelid, numara, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RaporSorgulaAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal ozelid As String, ByVal numara As String, ByVal userState As Object)
            If (Me.RaporSorgulaOperationCompleted Is Nothing) Then
                Me.RaporSorgulaOperationCompleted = AddressOf Me.OnRaporSorgulaOperationCompleted
            End If
            ' Uses the same pattern as the other operations. The cached callback is reused, and
            ' userState is passed through unchanged.
            Me.InvokeAsync("RaporSorgula", New Object() {kullanicino, kullaniciadi, sifre, ozelid, numara}, Me.RaporSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OnRaporSorgulaOperationCompleted(ByVal arg As Object)
            If (Not (Me.RaporSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RaporSorgulaCompleted(Me, New RaporSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:testnamespace#UyeBilgisiSorgula", RequestNamespace:="urn:UyeBilgisiSorgula", ResponseNamespace:="urn:UyeBilgisiSorgula")>  _
        Public Function UyeBilgisiSorgula(<System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sends only the three login values, which every other operation also sends first and
            ' in this order. That makes this the smallest call to test whether the settings
            ' address and the login values are accepted.
            Dim results() As Object = Me.Invoke("UyeBilgisiSorgula", New Object() {kullanicino, kullaniciadi, sifre})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UyeBilgisiSorgulaAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String)
            Me.UyeBilgisiSorgulaAsync(kullanicino, kullaniciadi, sifre, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UyeBilgisiSorgulaAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal userState As Object)
            If (Me.UyeBilgisiSorgulaOperationCompleted Is Nothing) Then
                Me.UyeBilgisiSorgulaOperationCompleted = AddressOf Me.OnUyeBilgisiSorgulaOperationCompleted
            End If
            ' With no userState, the Completed event carries Nothing as UserState.
            Me.InvokeAsync("UyeBilgisiSorgula", New Object() {kullanicino, kullaniciadi, sifre}, Me.UyeBilgisiSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OnUyeBilgisiSorgulaOperationCompleted(ByVal arg As Object)
            If (Not (Me.UyeBilgisiSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UyeBilgisiSorgulaCompleted(Me, New UyeBilgisiSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:testnamespace#OrjinatorSorgula", RequestNamespace:="urn:OrjinatorSorgula", ResponseNamespace:="urn:OrjinatorSorgula")>  _
        Public Function OrjinatorSorgula(<System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal orjinator As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sends four values: the login triple and orjinator.
            Dim results() As Object = Me.Invoke("OrjinatorSorgula", New Object() {kullanicino, kullaniciadi, sifre, orjinator})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OrjinatorSorgulaAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal orjinator As String)
            Me.OrjinatorSorgulaAsync(kullanicino, kullaniciadi, sifre, orjinator, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OrjinatorSorgulaAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal orjinator As String, ByVal userState As Object)
            If (Me.OrjinatorSorgulaOperationCompleted Is Nothing) Then
                Me.OrjinatorSorgulaOperationCompleted = AddressOf Me.OnOrjinatorSorgulaOperationCompleted
            End If
            ' The outcome arrives on OrjinatorSorgulaCompleted, raised from the cached callback.
            Me.InvokeAsync("OrjinatorSorgula", New Object() {kullanicino, kullaniciadi, sifre, orjinator}, Me.OrjinatorSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OnOrjinatorSorgulaOperationCompleted(ByVal arg As Object)
            If (Not (Me.OrjinatorSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OrjinatorSorgulaCompleted(Me, New OrjinatorSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:testnamespace#GunlukRaporSorgula", RequestNamespace:="urn:GunlukRaporSorgula", ResponseNamespace:="urn:GunlukRaporSorgula")>  _
        Public Function GunlukRaporSorgula(<System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal tarih As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' tarih is passed through untouched, with no parsing or formatting here. The caller
            ' must supply it in whatever text form the service expects.
            Dim results() As Object = Me.Invoke("GunlukRaporSorgula", New Object() {kullanicino, kullaniciadi, sifre, tarih})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GunlukRaporSorgulaAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal tarih As String)
            Me.GunlukRaporSorgulaAsync(kullanicino, kullaniciadi, sifre, tarih, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GunlukRaporSorgulaAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal tarih As String, ByVal userState As Object)
            If (Me.GunlukRaporSorgulaOperationCompleted Is Nothing) Then
                Me.GunlukRaporSorgulaOperationCompleted = AddressOf Me.OnGunlukRaporSorgulaOperationCompleted
            End If
            ' Uses the same pattern as the other operations: a lazily created callback, then
            ' InvokeAsync with the caller's userState.
            Me.InvokeAsync("GunlukRaporSorgula", New Object() {kullanicino, kullaniciadi, sifre, tarih}, Me.GunlukRaporSorgulaOperationCompleted, userState)
        End Sub
        
        Private Sub OnGunlukRaporSorgulaOperationCompleted(ByVal arg As Object)
            If (Not (Me.GunlukRaporSorgulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GunlukRaporSorgulaCompleted(Me, New GunlukRaporSorgulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:testnamespace#ikitariharasisorgulaXMLver", RequestNamespace:="urn:ikitariharasisorgulaXMLver", ResponseNamespace:="urn:ikitariharasisorgulaXMLver")>  _
        Public Function ikitariharasisorgulaXMLver(<System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal baslangictarih As String, ByVal bitistarih As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sends both dates as strings, and this code doesn't check that baslangictarih comes
            ' before bitistarih. The reply is returned as one String, like every other operation.
            Dim results() As Object = Me.Invoke("ikitariharasisorgulaXMLver", New Object() {kullanicino, kullaniciadi, sifre, baslangictarih, bitistarih})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ikitariharasisorgulaXMLverAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal baslangictarih As String, ByVal bitistarih As String)
            Me.ikitariharasisorgulaXMLverAsync(kullanicino, kullaniciadi, sifre, baslangictarih, bitistarih, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ikitariharasisorgulaXMLverAsync(ByVal kullanicino As String, ByVal kullaniciadi As String, ByVal sifre As String, ByVal baslangictarih As String, ByVal bitistarih As String, ByVal userState As Object)
            If (Me.ikitariharasisorgulaXMLverOperationCompleted Is Nothing) Then
                Me.ikitariharasisorgulaXMLverOperationCompleted = AddressOf Me.OnikitariharasisorgulaXMLverOperationCompleted
            End If
            ' Both Async overloads of this operation end here, and the result arrives on
            ' ikitariharasisorgulaXMLverCompleted.
            Me.InvokeAsync("ikitariharasisorgulaXMLver", New Object() {kullanicino, kullaniciadi, sifre, baslangictarih, bitistarih}, Me.ikitariharasisorgulaXMLverOperationCompleted, userState)
        End Sub
        
        Private Sub OnikitariharasisorgulaXMLverOperationCompleted(ByVal arg As Object)
            ' Without a handler, the date-range result is dropped.
            If (Not (Me.ikitariharasisorgulaXMLverCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ikitariharasisorgulaXMLverCompleted(Me, New ikitariharasisorgulaXMLverCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base class. userState must be the same object that was passed to a
            ' background call, so calls started through the overloads without userState pass
            ' Nothing and can't be targeted individually.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides only whether the constructor and the Url setter should manage default
        ''' credentials. Nothing else in this class calls it.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' A Nothing address counts as not local and returns before System.Uri is reached,
                ' so it never throws.
                Return false
            End If
            ' Throws for a relative or malformed address, which propagates to the constructor or
            ' to the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
