' Stand-in for the browser engine behind System.Windows.Forms.WebBrowser under Mono: these machines
' have none (Gecko through libgluezilla is not shipped). With MONO_BROWSER_ENGINE=webkit, Mono's
' Mono.WebBrowser.Manager loads this assembly (mono-webkit, beside the exe) and creates
' Mono.WebKit.WebBrowser as its Mono.WebBrowser.IWebBrowser. The page is read and its scripts run
' with AngleSharp and AngleSharp.Js; Document.InvokeScript is answered by the page's script engine;
' the page's absolutely placed <img> elements are painted in the control's Paint event, which
' Control.DrawToBitmap also raises under Mono.
' Visual Basic cannot declare IWebBrowser's event CreateNewWindow (its delegate returns a value), so
' Mono.WebKit.WebBrowser is context-bound and its Engine attribute hands Mono a proxy instead: each
' call on it runs the member of the same name and signature on Browser (on Page for the document),
' and members that nothing calls are simply absent.
Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports System.Text.RegularExpressions
Imports AngleSharp
Imports AngleSharp.Js
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

Namespace Mono.WebKit

    <Engine>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Public Class EngineAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
            Return New Engine(GetType(IWebBrowser), New Browser()).Proxy
        End Function
    End Class

    ' Runs the calls made on its proxy on the target's member of the same name and signature.
    Friend Class Engine
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private ReadOnly target As Object

        Sub New(type As Type, target As Object)
            MyBase.New(type)
            Me.target = target
        End Sub

        ReadOnly Property Proxy As MarshalByRefObject
            Get
                Return CType(GetTransparentProxy(), MarshalByRefObject)
            End Get
        End Property

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then Return EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(msg, IConstructionCallMessage), Proxy)
            Dim aanroep = CType(msg, IMethodCallMessage)
            Dim method = target.GetType().GetMethod(aanroep.MethodName, CType(aanroep.MethodSignature, Type()))
            Dim type = CType(aanroep.MethodBase, MethodInfo).ReturnType
            Try
                Dim result = If(method Is Nothing, If(type.IsValueType AndAlso type IsNot GetType(Void), Activator.CreateInstance(type), Nothing), method.Invoke(target, aanroep.Args))
                Return New ReturnMessage(result, Nothing, 0, aanroep.LogicalCallContext, aanroep)
            Catch ex As TargetInvocationException
                ' AngleSharp's own exceptions cannot pass the proxy, so their message is handed on.
                Return New ReturnMessage(New InvalidOperationException(ex.InnerException.Message), aanroep)
            End Try
        End Function

        Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType.IsAssignableFrom(GetProxiedType())
        End Function
    End Class

    ' IWebBrowser and, as its Navigation, INavigation.
    Public Class Browser
        Private control As Control
        Private page As Page
        Private loadFinished As LoadFinishedEventHandler
        Private ReadOnly images As New Dictionary(Of String, Image)

        Public Function Load(handle As IntPtr, width As Integer, height As Integer) As Boolean
            control = Control.FromHandle(handle)
            AddHandler control.Paint, AddressOf Paint
            Return True
        End Function

        Public Function get_Navigation() As INavigation
            Return CType(New Engine(GetType(INavigation), Me).Proxy, INavigation)
        End Function

        Public Function get_Document() As IDocument
            Return If(page Is Nothing, Nothing, CType(New Engine(GetType(IDocument), page).Proxy, IDocument))
        End Function

        Public Sub add_LoadFinished(value As LoadFinishedEventHandler)
            loadFinished = CType([Delegate].Combine(loadFinished, value), LoadFinishedEventHandler)
        End Sub

        Public Sub remove_LoadFinished(value As LoadFinishedEventHandler)
            loadFinished = CType([Delegate].Remove(loadFinished, value), LoadFinishedEventHandler)
        End Sub

        ' Loads in the background, so the form stays responsive; LoadFinished comes on the control's thread.
        Public Sub Go(url As String)
            Task.Run(Function() Open(url)).ContinueWith(Sub(t) control.BeginInvoke(New Action(Sub() Finish(url, t.Result))))
        End Sub

        ' Mono's WebBrowser.Refresh drops the document and reloads it; Mono also calls it whenever the
        ' control is enabled or disabled, as a modal dialog does. The page shown is kept and its load
        ' finishes again.
        Public Sub Reload(options As ReloadOption)
            If page IsNot Nothing Then control.BeginInvoke(New Action(Sub() Finish(page.Html.Url, page.Html)))
        End Sub

        Private Function Open(url As String) As AngleSharp.Dom.IDocument
            Dim context = BrowsingContext.[New](Configuration.Default.WithDefaultLoader().[With](Of Io.IResourceLoader)(Function(c) New ScriptLoader(c)).WithJs())
            Dim address As New Uri(url)
            Dim html = If(address.IsFile, System.IO.File.ReadAllText(address.LocalPath), Nothing)
            Dim document = If(html Is Nothing, context.OpenAsync(url), context.OpenAsync(Sub(r) r.Content(html).Address(url))).Result
            AngleSharp.Dom.JsDocumentExtensions.WaitUntilAvailable(document, Nothing).Wait()
            Using web As New Net.WebClient()
                For Each src In document.Images.Select(Function(i) i.Source).Distinct().ToList()
                    SyncLock images
                        If images.ContainsKey(src) Then Continue For
                    End SyncLock
                    Dim pic = Image.FromStream(New Global.System.IO.MemoryStream(web.DownloadData(CStr(src))))
                    SyncLock images
                        images(src) = pic
                    End SyncLock
                Next
            End Using
            Return document
        End Function

        Private Sub Finish(url As String, document As AngleSharp.Dom.IDocument)
            page = New Page(Me, document)
            control.Invalidate()
            If loadFinished IsNot Nothing Then loadFinished(Me, New LoadFinishedEventArgs(url))
        End Sub

        Friend Sub Show(document As AngleSharp.Dom.IDocument)
            page.Html = document
            control.Invalidate()
        End Sub

        Private Sub Paint(sender As Object, e As PaintEventArgs)
            If page Is Nothing Then Return
            SyncLock images
                For Each img In page.Html.Images
                    Dim pic As Image = Nothing
                    If images.TryGetValue(img.Source, pic) Then e.Graphics.DrawImage(pic, Offset(img, "left"), Offset(img, "top"), pic.Width, pic.Height)
                Next
            End SyncLock
            If page.Html.Scripts.Length = 0 Then e.Graphics.DrawString(page.Html.Body.TextContent, control.Font, Brushes.Black, 0, 0)
        End Sub

        ' Adds up the left or top, in pixels, of the element's style and its parents'.
        Private Shared Function Offset(element As AngleSharp.Dom.IElement, side As String) As Single
            Dim total As Single = 0
            Do While element IsNot Nothing
                Dim m = Regex.Match(If(element.GetAttribute("style"), ""), "(^|;)\s*" & side & "\s*:\s*(-?[\d.]+)px")
                If m.Success Then total += Single.Parse(m.Groups(2).Value, Globalization.CultureInfo.InvariantCulture)
                element = element.ParentElement
            Loop
            Return total
        End Function
    End Class

    ' The page's resource loader: it fetches the scripts only, and refuses the rest; Open itself downloads
    ' the images that Paint draws.
    Friend Class ScriptLoader
        Inherits Io.DefaultResourceLoader

        Private ReadOnly refused As Io.DefaultResourceLoader

        Sub New(context As IBrowsingContext)
            MyBase.New(context, Nothing)
            refused = New Io.DefaultResourceLoader(context, Function(r) False)
        End Sub

        Public Overrides Function FetchAsync(request As Io.ResourceRequest) As Io.IDownload
            Return If(TypeOf request.Source Is Html.Dom.IHtmlScriptElement, MyBase.FetchAsync(request), refused.FetchAsync(request))
        End Function
    End Class

    ' IDocument, and as its DocumentElement, IElement.
    Public Class Page
        Private ReadOnly browser As Browser
        Friend Html As AngleSharp.Dom.IDocument

        Sub New(browser As Browser, html As AngleSharp.Dom.IDocument)
            Me.browser = browser
            Me.Html = html
        End Sub

        ' Mono's HtmlDocument.InvokeScript("C") sends "eval ('C()');". As in a browser, a script error
        ' gives nothing back to the caller.
        Public Function InvokeScript(script As String) As String
            Try
                Return Convert.ToString(Html.ExecuteScript(script), Globalization.CultureInfo.InvariantCulture)
            Catch ex As System.Exception
                Return Nothing
            End Try
        End Function

        Public Function get_DocumentElement() As IElement
            Return CType(New Engine(GetType(IElement), Me).Proxy, IElement)
        End Function

        Public Function get_OuterHTML() As String
            Return Html.DocumentElement.OuterHtml
        End Function

        ' WebBrowser.DocumentText sets it, for the error page.
        Public Sub set_OuterHTML(value As String)
            browser.Show(New AngleSharp.Html.Parser.HtmlParser().ParseDocument(value))
        End Sub
    End Class

End Namespace
