' Stand-in for Mono's WebKit engine (assembly mono-webkit), which Mono's WebBrowser control creates
' when MONO_BROWSER_ENGINE=webkit. It replaces the renderer that the program was written for: it
' loads pages (local files and http(s) through WebClient), parses them with HtmlAgilityPack and hands
' out their DOM, with a history for Back and Forward. It draws nothing. Members that nothing calls
' take their shortest form.
Imports System.Net
Imports System.IO
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports HtmlAgilityPack
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

Namespace Mono.WebKit
    ''' <summary>What Mono's Manager creates by name and casts to IWebBrowser. Visual Basic can't declare
    ''' IWebBrowser's CreateNewWindow event (its delegate returns a value), so this class comes out as a
    ''' proxy that passes each IWebBrowser call on to the Engine member of the same name and parameters,
    ''' and answers Nothing for the members that the engine leaves out.</summary>
    <EngineProxy.Attach>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    Friend Class EngineProxy
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private ReadOnly engine As New Engine()

        Public Sub New(serverType As Type)
            MyBase.New(serverType)
        End Sub

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then Return EnterpriseServicesHelper.CreateConstructionReturnMessage(msg, GetTransparentProxy())
            Dim theCall = DirectCast(msg, IMethodCallMessage)
            Dim target = GetType(Engine).GetMethod(theCall.MethodName, theCall.MethodBase.GetParameters().Select(Function(p) p.ParameterType).ToArray())
            Return New ReturnMessage(target?.Invoke(engine, theCall.Args), Nothing, 0, theCall.LogicalCallContext, theCall)
        End Function

        Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType Is GetType(IWebBrowser)
        End Function

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Friend Class AttachAttribute
            Inherits ProxyAttribute

            Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
                Return New EngineProxy(serverType).GetTransparentProxy()
            End Function
        End Class
    End Class

    ''' <summary>The engine behind the proxy: loads pages, keeps the history, hands out the DOM.</summary>
    Public Class Engine
        Implements INavigation

        Private ReadOnly history As New List(Of Uri)
        Private current As Integer = -1

        Public Event LoadStarted As LoadStartedEventHandler
        Public Event LoadCommited As LoadCommitedEventHandler
        Public Event LoadFinished As LoadFinishedEventHandler

        Public ReadOnly Property Document As IDocument

        Public ReadOnly Property Navigation As INavigation
            Get
                Return Me
            End Get
        End Property

        ''' <summary>
        ''' In this stub the window handle and size are ignored and nothing is created in them,
        ''' unlike Mono's WebKit engine, which builds its web view inside that handle.
        ''' </summary>
        Public Function Load(handle As IntPtr, width As Integer, height As Integer) As Boolean
            Return True
        End Function

        ''' <summary>Loads the page at address and raises the load events with its absolute URL. A page
        ''' that can't be loaded still finishes, as an error page that says why.</summary>
        Private Sub Show(address As Uri)
            Dim url As String = address.AbsoluteUri
            RaiseEvent LoadStarted(Me, New LoadStartedEventArgs(url, ""))
            Dim html As String
            Try
                Using client As New WebClient()
                    html = client.DownloadString(address)
                End Using
            Catch ex As System.Exception
                html = "<html><head><title>Page not loaded</title></head><body><h1>This page can't be displayed</h1><p>" &
                    WebUtility.HtmlEncode(url & ": " & ex.Message) & "</p></body></html>"
            End Try
            _Document = New Document(url, html)
            ' In this stub, commit and finish are raised straight after the download, before Go,
            ' Back, Forward or Reload returns, unlike a real WebKit engine, which raises them
            ' later as the page arrives.
            RaiseEvent LoadCommited(Me, New LoadCommitedEventArgs(url))
            RaiseEvent LoadFinished(Me, New LoadFinishedEventArgs(url))
        End Sub

        Public Sub Go(url As String) Implements INavigation.Go
            ' An address typed without a scheme is taken as a web address.
            Dim address As Uri = Nothing
            If Not Uri.TryCreate(url, UriKind.Absolute, address) AndAlso Not Uri.TryCreate("http://" & url, UriKind.Absolute, address) Then
                address = New Uri("about:blank")
            End If
            history.RemoveRange(current + 1, history.Count - current - 1)
            history.Add(address)
            current = history.Count - 1
            Show(address)
        End Sub

        Public Sub Go(url As String, flags As LoadFlags) Implements INavigation.Go
            Go(url)
        End Sub

        Public Function Back() As Boolean Implements INavigation.Back
            If Not CanGoBack Then Return False
            current -= 1
            Show(history(current))
            Return True
        End Function

        Public Function Forward() As Boolean Implements INavigation.Forward
            If Not CanGoForward Then Return False
            current += 1
            Show(history(current))
            Return True
        End Function

        Public Sub Reload() Implements INavigation.Reload
            Reload(ReloadOption.None)
        End Sub

        Public Sub Reload(opt As ReloadOption) Implements INavigation.Reload
            If current >= 0 Then Show(history(current))
        End Sub

        Public ReadOnly Property CanGoBack As Boolean Implements INavigation.CanGoBack
            Get
                Return current > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward As Boolean Implements INavigation.CanGoForward
            Get
                Return current < history.Count - 1
            End Get
        End Property

        Public ReadOnly Property HistoryCount As Integer Implements INavigation.HistoryCount
            Get
                Return history.Count
            End Get
        End Property

        ''' <summary>Loads synchronously, so there is nothing to stop.</summary>
        Public Sub [Stop]() Implements INavigation.Stop : End Sub
        ''' <summary>
        ''' In this stub Home loads nothing and leaves the history as it is, unlike the real engine,
        ''' which navigates to its home page.
        ''' </summary>
        Public Sub Home() Implements INavigation.Home : End Sub
        ''' <summary>
        ''' In this stub a history index is ignored and current does not move, unlike the real
        ''' engine, where Go with an index moves through its history.
        ''' </summary>
        Public Sub Go(index As Integer) Implements INavigation.Go : End Sub
        Public Sub Go(index As Integer, relative As Boolean) Implements INavigation.Go : End Sub
    End Class

    ''' <summary>A loaded page.</summary>
    Public Class Document
        Inherits Node
        Implements IDocument

        Private ReadOnly html As New HtmlDocument()

        Public Sub New(url As String, text As String)
            Me.Url = url
            html.LoadHtml(text)
        End Sub

        Public ReadOnly Property Url As String Implements IDocument.Url

        Public ReadOnly Property DocumentElement As IElement Implements IDocument.DocumentElement
            Get
                Return New Element(Me, If(html.DocumentNode.SelectSingleNode("//html"), html.DocumentNode))
            End Get
        End Property

        Public ReadOnly Property Body As IElement Implements IDocument.Body
            Get
                Return New Element(Me, If(html.DocumentNode.SelectSingleNode("//body"), html.DocumentNode))
            End Get
        End Property

        Public Overrides Function GetHashCode() As Integer Implements IDocument.GetHashCode
            Return MyBase.GetHashCode()
        End Function

        Public Function CreateAttribute(name As String) As IAttribute Implements IDocument.CreateAttribute : End Function
        Public Function CreateElement(tagName As String) As IElement Implements IDocument.CreateElement : End Function
        ''' <summary>
        ''' In this stub every id gives Nothing, while a DOM's getElementById returns the element
        ''' that carries that id.
        ''' </summary>
        Public Function GetElementById(id As String) As IElement Implements IDocument.GetElementById : End Function
        Public Function GetElement(x As Integer, y As Integer) As IElement Implements IDocument.GetElement : End Function
        Public Function GetElementsByTagName(id As String) As IElementCollection Implements IDocument.GetElementsByTagName : End Function
        ''' <summary>
        ''' In this stub the text is dropped, while a DOM's document.write adds it to the page.
        ''' </summary>
        Public Sub Write(text As String) Implements IDocument.Write : End Sub
        ''' <summary>
        ''' In this stub no script is run and the result is always Nothing, unlike the real engine,
        ''' which runs the JavaScript in the page.
        ''' </summary>
        Public Function InvokeScript(script As String) As String Implements IDocument.InvokeScript : End Function
        Public ReadOnly Property Active As IElement Implements IDocument.Active
        Public Property ActiveLinkColor As String Implements IDocument.ActiveLinkColor
        Public ReadOnly Property Anchors As IElementCollection Implements IDocument.Anchors
        Public ReadOnly Property Applets As IElementCollection Implements IDocument.Applets
        Public Property Background As String Implements IDocument.Background
        Public Property BackColor As String Implements IDocument.BackColor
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
        Public Property Title As String Implements IDocument.Title
        Public Property VisitedLinkColor As String Implements IDocument.VisitedLinkColor
        Public ReadOnly Property Window As IWindow Implements IDocument.Window
        Public Event LoadStopped As EventHandler Implements IDocument.LoadStopped
    End Class

    ''' <summary>An element of a loaded page.</summary>
    Public Class Element
        Inherits Node
        Implements IElement

        Private ReadOnly page As Document
        Private ReadOnly node As HtmlNode

        Public Sub New(page As Document, node As HtmlNode)
            Me.page = page
            Me.node = node
        End Sub

        Public ReadOnly Property TagName As String Implements IElement.TagName
            Get
                Return node.Name.ToUpperInvariant()
            End Get
        End Property

        ''' <summary>The attribute's value, empty where it is missing; src and href come resolved
        ''' against the page's URL, as absolute URLs.</summary>
        Public Function GetAttribute(name As String) As String Implements IElement.GetAttribute
            Dim value As String = HtmlEntity.DeEntitize(node.GetAttributeValue(name, ""))
            Dim address As Uri = Nothing
            Select Case name.ToLowerInvariant()
                Case "src", "href"
                    If value <> "" AndAlso Uri.TryCreate(New Uri(page.Url), value, address) Then Return address.AbsoluteUri
            End Select
            Return value
        End Function

        ''' <summary>
        ''' In this stub the setter ignores value, as OuterHTML's does, while setting innerHTML in a
        ''' DOM replaces the element's content.
        ''' </summary>
        Public Property InnerHTML As String Implements IElement.InnerHTML
            Get
                Return node.InnerHtml
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property OuterHTML As String Implements IElement.OuterHTML
            Get
                Return node.OuterHtml
            End Get
            Set(value As String)
            End Set
        End Property

        ''' <summary>Every element below this one, in document order.</summary>
        Public ReadOnly Property All As IElementCollection Implements IElement.All
            Get
                Return New ElementCollection(From n In node.Descendants() Where n.NodeType = HtmlNodeType.Element Select New Element(page, n))
            End Get
        End Property

        Public Overrides Function GetHashCode() As Integer Implements IElement.GetHashCode
            Return MyBase.GetHashCode()
        End Function

        Public Overloads Function AppendChild(child As IElement) As IElement Implements IElement.AppendChild : End Function
        Public Sub Blur() Implements IElement.Blur : End Sub
        Public Sub Focus() Implements IElement.Focus : End Sub
        Public Function HasAttribute(name As String) As Boolean Implements IElement.HasAttribute : End Function
        Public Function GetElementsByTagName(id As String) As IElementCollection Implements IElement.GetElementsByTagName : End Function
        Public Sub ScrollIntoView(alignWithTop As Boolean) Implements IElement.ScrollIntoView : End Sub
        ''' <summary>
        ''' In this stub the attribute is not set, so GetAttribute keeps returning the page's value,
        ''' unlike a DOM's setAttribute.
        ''' </summary>
        Public Sub SetAttribute(name As String, value As String) Implements IElement.SetAttribute : End Sub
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
        Public Property InnerText As String Implements IElement.InnerText
        Public Property OuterText As String Implements IElement.OuterText
        Public Property Style As String Implements IElement.Style
        Public Property TabIndex As Integer Implements IElement.TabIndex
        Public Property Disabled As Boolean Implements IElement.Disabled
        Public ReadOnly Property ContentStream As Stream Implements IElement.ContentStream
    End Class

    Public Class ElementCollection
        Inherits ArrayList
        Implements IElementCollection

        Public Sub New(elements As IEnumerable(Of Element))
            MyBase.New(elements.ToArray())
        End Sub

        Default Public Shadows Property Item(index As Integer) As IElement Implements IElementCollection.Item
            Get
                Return MyBase.Item(index)
            End Get
            Set(value As IElement)
                MyBase.Item(index) = value
            End Set
        End Property

        Private Property NodeItem(index As Integer) As INode Implements INodeList.Item
            Get
                Return MyBase.Item(index)
            End Get
            Set(value As INode)
                MyBase.Item(index) = value
            End Set
        End Property

        Public Overrides Function GetHashCode() As Integer Implements IElementCollection.GetHashCode, INodeList.GetHashCode
            Return MyBase.GetHashCode()
        End Function
    End Class

    ''' <summary>What documents and elements share as DOM nodes; nothing calls these members.</summary>
    Public MustInherit Class Node
        Implements INode

        Public Overrides Function GetHashCode() As Integer Implements INode.GetHashCode
            Return MyBase.GetHashCode()
        End Function

        Public Overrides Function Equals(obj As Object) As Boolean Implements INode.Equals
            Return MyBase.Equals(obj)
        End Function

        Public Function InsertBefore(newChild As INode, refChild As INode) As INode Implements INode.InsertBefore : End Function
        Public Function ReplaceChild(newChild As INode, oldChild As INode) As INode Implements INode.ReplaceChild : End Function
        Public Function RemoveChild(child As INode) As INode Implements INode.RemoveChild : End Function
        Public Function AppendChild(child As INode) As INode Implements INode.AppendChild : End Function
        Public Sub FireEvent(eventName As String) Implements INode.FireEvent : End Sub
        Public Sub AttachEventHandler(eventName As String, handler As EventHandler) Implements INode.AttachEventHandler : End Sub
        Public Sub DetachEventHandler(eventName As String, handler As EventHandler) Implements INode.DetachEventHandler : End Sub
        Public Sub AttachEventHandler(eventName As String, handler As [Delegate]) Implements INode.AttachEventHandler : End Sub
        Public Sub DetachEventHandler(eventName As String, handler As [Delegate]) Implements INode.DetachEventHandler : End Sub
        Public ReadOnly Property Attributes As IAttributeCollection Implements INode.Attributes
        Public ReadOnly Property ChildNodes As INodeList Implements INode.ChildNodes
        Public ReadOnly Property FirstChild As INode Implements INode.FirstChild
        Public ReadOnly Property LastChild As INode Implements INode.LastChild
        Public ReadOnly Property LocalName As String Implements INode.LocalName
        Public ReadOnly Property [Next] As INode Implements INode.Next
        Public ReadOnly Property Owner As IDocument Implements INode.Owner
        Public ReadOnly Property Parent As INode Implements INode.Parent
        Public ReadOnly Property Previous As INode Implements INode.Previous
        Public ReadOnly Property Type As NodeType Implements INode.Type
        Public Property Value As String Implements INode.Value
        Public ReadOnly Property AccessibleObject As IntPtr Implements INode.AccessibleObject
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
End Namespace
