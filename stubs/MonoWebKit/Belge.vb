' Stand-in for the WebKit engine's document model (see WebBrowser.vb): a loaded page as a flat list of
' its elements (every start tag, with its attributes and the form it sits in). The control reaches an
' element by id (GetElementById, or Document.All searched by id), gets and sets its attributes, and
' "clicks" it through InvokeMember, which the control hands to the owner document as the script
' "eval ('click()');". A click on a submit button sends its form (its named fields, GET or POST as the
' form says, to its action) and loads the answer.
Imports System.Text.RegularExpressions
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

Namespace Mono.WebKit

    ' What documents and elements share as nodes; nothing here is reached by the program.
    Public Class Dugum
        Implements INode
        Protected Sahip As Belge

        Public Overridable ReadOnly Property Owner As IDocument Implements INode.Owner
            Get
                Return Sahip
            End Get
        End Property
        ''' <summary>
        ''' Value and the other auto properties of nodes keep their defaults in this stub, not
        ''' values taken from the page.
        ''' </summary>
        Public Overridable Property Value As String Implements INode.Value
        Public ReadOnly Property Attributes As IAttributeCollection Implements INode.Attributes
        Public ReadOnly Property ChildNodes As INodeList Implements INode.ChildNodes
        Public ReadOnly Property FirstChild As INode Implements INode.FirstChild
        Public ReadOnly Property LastChild As INode Implements INode.LastChild
        Public ReadOnly Property LocalName As String Implements INode.LocalName
        Public ReadOnly Property [Next] As INode Implements INode.Next
        Public ReadOnly Property Parent As INode Implements INode.Parent
        Public ReadOnly Property Previous As INode Implements INode.Previous
        Public ReadOnly Property Type As NodeType Implements INode.Type
        Public ReadOnly Property AccessibleObject As IntPtr Implements INode.AccessibleObject
        ''' <summary>
        ''' InsertBefore, ReplaceChild, RemoveChild and AppendChild change nothing and give null in
        ''' this stub. In a DOM they move nodes and return a node. FireEvent and the event handler
        ''' methods are empty, so no event is ever raised.
        ''' </summary>
        Public Function InsertBefore(ByVal newChild As INode, ByVal refChild As INode) As INode Implements INode.InsertBefore
            Return Nothing
        End Function
        Public Function ReplaceChild(ByVal newChild As INode, ByVal oldChild As INode) As INode Implements INode.ReplaceChild
            Return Nothing
        End Function
        Public Function RemoveChild(ByVal child As INode) As INode Implements INode.RemoveChild
            Return Nothing
        End Function
        Public Function AppendNode(ByVal child As INode) As INode Implements INode.AppendChild
            Return Nothing
        End Function
        Public Sub FireEvent(ByVal eventName As String) Implements INode.FireEvent
        End Sub
        Public Function NodeHash() As Integer Implements INode.GetHashCode
            Return MyBase.GetHashCode()
        End Function
        Public Function NodeEquals(ByVal obj As Object) As Boolean Implements INode.Equals
            Return MyBase.Equals(obj)
        End Function
        Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.AttachEventHandler
        End Sub
        Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.DetachEventHandler
        End Sub
        Public Sub AttachDelegate(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.AttachEventHandler
        End Sub
        Public Sub DetachDelegate(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.DetachEventHandler
        End Sub
        Public Event Click As NodeEventHandler Implements INode.Click
        Public Event DoubleClick As NodeEventHandler Implements INode.DoubleClick
        Public Event KeyDown As NodeEventHandler Implements INode.KeyDown
        Public Event KeyPress As NodeEventHandler Implements INode.KeyPress
        Public Event KeyUp As NodeEventHandler Implements INode.KeyUp
        Public Event MouseDown As NodeEventHandler Implements INode.MouseDown
        Public Event MouseEnter As NodeEventHandler Implements INode.MouseEnter
        Public Event MouseLeave As NodeEventHandler Implements INode.MouseLeave
        Public Event MouseMove As NodeEventHandler Implements INode.MouseMove
        Public Event MouseOver As NodeEventHandler Implements INode.MouseOver
        Public Event MouseUp As NodeEventHandler Implements INode.MouseUp
        Public Event OnFocus As NodeEventHandler Implements INode.OnFocus
        Public Event OnBlur As NodeEventHandler Implements INode.OnBlur
    End Class

    Public Class Belge
        Inherits Dugum
        Implements IDocument

        Private ReadOnly Motor As Motor
        Private ReadOnly Adres As String
        Friend ReadOnly Ogeler As New List(Of Oge)
        Private ReadOnly Kok As Oge
        ' The element whose Owner the control asked for last: the one InvokeMember is about.
        Friend Hedef As Oge

        Private Shared ReadOnly Etiket As New Regex("<(/?)([a-zA-Z][a-zA-Z0-9]*)([^>]*)>")
        Private Shared ReadOnly Nitelik As New Regex("([^\s=/]+)(?:\s*=\s*(?:""([^""]*)""|'([^']*)'|([^\s""'>]+)))?")

        Friend Sub New(ByVal Motor As Motor, ByVal Adres As String, ByVal Html As String)
            Me.Motor = Motor
            Me.Adres = Adres
            Sahip = Me
            Kok = New Oge(Me, "html", Nothing)
            Dim Form As Oge = Nothing
            ' Every start tag the pattern finds becomes an element, even inside scripts or
            ' comments, where a browser would not parse tags. Text between tags is dropped.
            For Each m As Match In Etiket.Matches(Html)
                Dim Ad = m.Groups(2).Value.ToLowerInvariant()
                If m.Groups(1).Value = "/" Then
                    If Ad = "form" Then Form = Nothing
                    Continue For
                End If
                If Ad = "html" Then Continue For
                Dim o As New Oge(Me, Ad, Form)
                For Each n As Match In Nitelik.Matches(m.Groups(3).Value)
                    o.Nitelikler(n.Groups(1).Value) = Net.WebUtility.HtmlDecode(n.Groups(2).Value & n.Groups(3).Value & n.Groups(4).Value)
                Next
                Ogeler.Add(o)
                If Ad = "form" Then Form = o
            Next
        End Sub

        ' A click on a submit button: the form's named fields (the clicked button among the buttons)
        ' go to its action, by POST or GET as its method says; the answer is loaded.
        Friend Sub Gonder(ByVal Dugme As Oge)
            Dim Form = Dugme.Form
            If Form Is Nothing Then Exit Sub
            Dim Alanlar As New List(Of String)
            For Each o In Ogeler
                If o.Form IsNot Form OrElse o.GetAttribute("name") = "" Then Continue For
                If o.Dugme() AndAlso o IsNot Dugme Then Continue For
                ' Unlike a browser, this stub sends no textarea or select fields. It sends
                ' unchecked checkboxes and radio buttons, disabled fields, and buttons of type
                ' button or reset, none of which a browser submits.
                If o.TagName <> "input" AndAlso o.TagName <> "button" Then Continue For
                Alanlar.Add(Uri.EscapeDataString(o.GetAttribute("name")) & "=" & Uri.EscapeDataString(o.GetAttribute("value")))
            Next
            Dim Eylem = New Uri(New Uri(Adres), Form.GetAttribute("action")).ToString()
            If Form.GetAttribute("method").ToLowerInvariant() = "post" Then
                Motor.Yukle(Eylem, String.Join("&", Alanlar))
            Else
                Motor.Yukle(Eylem.Split("?"c)(0) & "?" & String.Join("&", Alanlar))
            End If
        End Sub

        Public Function GetElementById(ByVal id As String) As IElement Implements IDocument.GetElementById
            Return Ogeler.FirstOrDefault(Function(o) o.GetAttribute("id") = id)
        End Function
        Public ReadOnly Property DocumentElement As IElement Implements IDocument.DocumentElement
            Get
                Return Kok
            End Get
        End Property
        ' The control's InvokeMember(name) arrives as "eval ('name()');" for the element asked last.
        Public Function InvokeScript(ByVal script As String) As String Implements IDocument.InvokeScript
            ' Only a click on a submit button does anything; any other script is ignored and gives
            ' an empty string here, where an engine would run it.
            If Hedef IsNot Nothing AndAlso script.StartsWith("eval ('click(") AndAlso Hedef.Dugme() Then Gonder(Hedef)
            Return ""
        End Function
        Public ReadOnly Property Url As String Implements IDocument.Url
            Get
                Return Adres
            End Get
        End Property
        Public Function GetElementsByTagName(ByVal id As String) As IElementCollection Implements IDocument.GetElementsByTagName
            Return New OgeListesi(Ogeler.Where(Function(o) id = "*" OrElse o.TagName = id.ToLowerInvariant()))
        End Function
        ''' <summary>
        ''' Title is a plain stored value here, not read from the page's title element.
        ''' </summary>
        Public Property Title As String Implements IDocument.Title
        Public ReadOnly Property Active As IElement Implements IDocument.Active
        Public Property ActiveLinkColor As String Implements IDocument.ActiveLinkColor
        Public ReadOnly Property Anchors As IElementCollection Implements IDocument.Anchors
        Public ReadOnly Property Applets As IElementCollection Implements IDocument.Applets
        Public Property Background As String Implements IDocument.Background
        Public Property BackColor As String Implements IDocument.BackColor
        Public ReadOnly Property Body As IElement Implements IDocument.Body
        Public Property Charset As String Implements IDocument.Charset
        Public Property Cookie As String Implements IDocument.Cookie
        Public ReadOnly Property DocType As IDocumentType Implements IDocument.DocType
        Public ReadOnly Property Domain As String Implements IDocument.Domain
        Public Property ForeColor As String Implements IDocument.ForeColor
        Public ReadOnly Property Forms As IElementCollection Implements IDocument.Forms
        Public ReadOnly Property Images As IElementCollection Implements IDocument.Images
        Public ReadOnly Property Implementation As IDOMImplementation Implements IDocument.Implementation
        Public Property LinkColor As String Implements IDocument.LinkColor
        Public ReadOnly Property Links As IElementCollection Implements IDocument.Links
        Public ReadOnly Property Stylesheets As IStylesheetList Implements IDocument.Stylesheets
        Public Property VisitedLinkColor As String Implements IDocument.VisitedLinkColor
        Public ReadOnly Property Window As IWindow Implements IDocument.Window
        ''' <summary>
        ''' CreateAttribute, CreateElement and GetElement give null and Write does nothing in this
        ''' stub, unlike a DOM, which creates the node, finds the element or writes the text.
        ''' </summary>
        Public Function CreateAttribute(ByVal name As String) As IAttribute Implements IDocument.CreateAttribute
            Return Nothing
        End Function
        Public Function CreateElement(ByVal tagName As String) As IElement Implements IDocument.CreateElement
            Return Nothing
        End Function
        Public Function GetElement(ByVal x As Integer, ByVal y As Integer) As IElement Implements IDocument.GetElement
            Return Nothing
        End Function
        Public Sub Write(ByVal text As String) Implements IDocument.Write
        End Sub
        Public Function DocumentHash() As Integer Implements IDocument.GetHashCode
            Return MyBase.GetHashCode()
        End Function
        Public Event LoadStopped As EventHandler Implements IDocument.LoadStopped
    End Class

    Public Class Oge
        Inherits Dugum
        Implements IElement

        Friend ReadOnly Nitelikler As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Friend ReadOnly Form As Oge
        Private ReadOnly Etiket As String

        Friend Sub New(ByVal Sahip As Belge, ByVal Etiket As String, ByVal Form As Oge)
            Me.Sahip = Sahip
            Me.Etiket = Etiket
            Me.Form = Form
        End Sub

        ' A submit button: <input type=submit|image>, or <button> of type submit (its default).
        Friend Function Dugme() As Boolean
            Dim Tur = GetAttribute("type").ToLowerInvariant()
            Return (Etiket = "input" AndAlso (Tur = "submit" OrElse Tur = "image")) OrElse (Etiket = "button" AndAlso (Tur = "" OrElse Tur = "submit"))
        End Function

        ' The control calls a member on an element through its owner document (see Belge.InvokeScript).
        Public Overrides ReadOnly Property Owner As IDocument
            Get
                ' Reading Owner also marks this element as the click target, a side effect a DOM's
                ' owner lookup does not have.
                Sahip.Hedef = Me
                Return Sahip
            End Get
        End Property
        Public Function GetAttribute(ByVal name As String) As String Implements IElement.GetAttribute
            Dim Deger As String = Nothing
            Return If(Nitelikler.TryGetValue(name, Deger), Deger, "")
        End Function
        Public Sub SetAttribute(ByVal name As String, ByVal value As String) Implements IElement.SetAttribute
            Nitelikler(name) = If(value, "")
        End Sub
        Public Function HasAttribute(ByVal name As String) As Boolean Implements IElement.HasAttribute
            Return Nitelikler.ContainsKey(name)
        End Function
        Public ReadOnly Property TagName As String Implements IElement.TagName
            Get
                Return Etiket
            End Get
        End Property
        ' All elements of the page under the root; none under the others (the list is flat).
        Public ReadOnly Property All As IElementCollection Implements IElement.All
            Get
                ' Under any element but the root, All is empty here, whereas in a DOM it holds the
                ' element's descendants.
                Return New OgeListesi(If(Etiket = "html", Sahip.Ogeler, New List(Of Oge)))
            End Get
        End Property
        Public Function GetElementsByTagName(ByVal id As String) As IElementCollection Implements IElement.GetElementsByTagName
            Return If(Etiket = "html", Sahip.GetElementsByTagName(id), New OgeListesi(New List(Of Oge)))
        End Function

        Public ReadOnly Property Children As IElementCollection Implements IElement.Children
        Public ReadOnly Property ClientWidth As Integer Implements IElement.ClientWidth
        Public ReadOnly Property ClientHeight As Integer Implements IElement.ClientHeight
        Public ReadOnly Property ScrollHeight As Integer Implements IElement.ScrollHeight
        Public ReadOnly Property ScrollWidth As Integer Implements IElement.ScrollWidth
        Public Property ScrollLeft As Integer Implements IElement.ScrollLeft
        Public Property ScrollTop As Integer Implements IElement.ScrollTop
        Public ReadOnly Property OffsetHeight As Integer Implements IElement.OffsetHeight
        Public ReadOnly Property OffsetWidth As Integer Implements IElement.OffsetWidth
        Public ReadOnly Property OffsetLeft As Integer Implements IElement.OffsetLeft
        Public ReadOnly Property OffsetTop As Integer Implements IElement.OffsetTop
        Public ReadOnly Property OffsetParent As IElement Implements IElement.OffsetParent
        ''' <summary>
        ''' InnerText, InnerHTML and the outer forms are plain stored strings here, empty until set,
        ''' not the element's content.
        ''' </summary>
        Public Property InnerText As String Implements IElement.InnerText
        Public Property InnerHTML As String Implements IElement.InnerHTML
        Public Property OuterText As String Implements IElement.OuterText
        Public Property OuterHTML As String Implements IElement.OuterHTML
        Public Property Style As String Implements IElement.Style
        Public Property TabIndex As Integer Implements IElement.TabIndex
        Public Property Disabled As Boolean Implements IElement.Disabled
        Public ReadOnly Property ContentStream As IO.Stream Implements IElement.ContentStream
        Public Function AppendElement(ByVal child As IElement) As IElement Implements IElement.AppendChild
            Return Nothing
        End Function
        Public Sub Blur() Implements IElement.Blur
        End Sub
        Public Sub Focus() Implements IElement.Focus
        End Sub
        Public Sub ScrollIntoView(ByVal alignWithTop As Boolean) Implements IElement.ScrollIntoView
        End Sub
        Public Function ElementHash() As Integer Implements IElement.GetHashCode
            Return MyBase.GetHashCode()
        End Function
    End Class

    Public Class OgeListesi
        Inherits CollectionBase
        Implements IElementCollection

        Friend Sub New(ByVal Ogeler As IEnumerable(Of Oge))
            For Each o In Ogeler
                List.Add(o)
            Next
        End Sub
        Public Property Item(ByVal index As Integer) As IElement Implements IElementCollection.Item
            Get
                Return CType(List(index), IElement)
            End Get
            Set(ByVal value As IElement)
            End Set
        End Property
        Private Property NodeItem(ByVal index As Integer) As INode Implements INodeList.Item
            Get
                Return CType(List(index), INode)
            End Get
            Set(ByVal value As INode)
            End Set
        End Property
        Public Function ListHash() As Integer Implements IElementCollection.GetHashCode, INodeList.GetHashCode
            Return MyBase.GetHashCode()
        End Function
    End Class
End Namespace
