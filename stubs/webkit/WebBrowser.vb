' Stand-in for the WebKit browser engine (assembly mono-webkit) that Mono's WebBrowser control
' loads in place of its own when MONO_BROWSER_ENGINE=webkit. It fetches a page over HTTP
' (honouring http_proxy) and shows an XML page as Internet Explorer's XML view did, one
' element a line, each name, bracket and text in markup of its own.

Namespace Mono.WebKit

    ''' <summary>What the control asks for by name; its attribute hands out an Engine instead.</summary>
    <Engine.Maker>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    ''' <summary>
    ''' One proxy answers for IWebBrowser, INavigation, IDocument and IElement, with the members
    ''' the control calls; any other member returns its type's default.
    ''' </summary>
    Public Class Engine
        Inherits RealProxy
        Implements IRemotingTypeInfo

        <AttributeUsage(AttributeTargets.Class)>
        Public Class Maker
            Inherits ProxyAttribute

            Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
                Return CType(New Engine().GetTransparentProxy(), MarshalByRefObject)
            End Function
        End Class

        Private Owner As Control
        Private Current As Object
        Private Finished As LoadFinishedEventHandler
        Private Page As String

        Public Sub New()
            MyBase.New(GetType(WebBrowser))
        End Sub

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return True
        End Function

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(msg, IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim c = CType(msg, IMethodCallMessage)
            Dim result As Object = Nothing
            Select Case c.MethodName
                Case "Load"
                    Owner = Control.FromHandle(CType(c.Args(0), IntPtr))
                    result = True
                Case "add_LoadFinished"
                    Finished = CType(c.Args(0), LoadFinishedEventHandler)
                Case "get_Navigation"
                    result = GetTransparentProxy()
                Case "get_Document", "get_DocumentElement"
                    If Page IsNot Nothing Then result = GetTransparentProxy()
                Case "get_OuterHTML"
                    result = Page
                Case "Go"
                    Go(CStr(c.Args(0)))
                Case "Stop", "Shutdown"
                    Current = Nothing
                Case Else
                    Dim type = CType(c.MethodBase, MethodInfo).ReturnType
                    If type.IsValueType AndAlso type IsNot GetType(Void) Then result = Activator.CreateInstance(type)
            End Select
            Return New ReturnMessage(result, Nothing, 0, c.LogicalCallContext, c)
        End Function

        ''' <summary>
        ''' Starts a load; the page comes on the control's own thread. A load that is stopped,
        ''' replaced or fails loads nothing.
        ''' </summary>
        Private Sub Go(url As String)
            Dim load As New Object()
            Current = load
            Task.Run(Sub()
                         Dim text As String = Nothing
                         Try
                             text = New WebClient().DownloadString(url)
                         Catch ex As WebException
                         End Try
                         Try
                             Owner.BeginInvoke(Sub() Loaded(load, url, text))
                         Catch ex As InvalidOperationException
                             ' The control is gone: there is nothing to load into.
                         End Try
                     End Sub)
        End Sub

        Private Sub Loaded(load As Object, url As String, text As String)
            If load IsNot Current OrElse text Is Nothing Then Return
            Page = View(text)
            If Finished IsNot Nothing Then Finished(GetTransparentProxy(), New LoadFinishedEventArgs(url))
        End Sub

        ''' <summary>An XML page as one element a line; any other page as it came.</summary>
        Private Shared Function View(text As String) As String
            Dim document As XDocument
            Try
                document = XDocument.Parse(text)
            Catch ex As Xml.XmlException
                Return text
            End Try
            Dim lines As New Text.StringBuilder("<HTML><BODY>" & vbCrLf)
            Show(document.Root, lines)
            Return lines.Append("</BODY></HTML>").ToString()
        End Function

        Private Shared Sub Show(element As XElement, lines As Text.StringBuilder)
            Dim name = Tag(element.Name, element)
            Dim open = Mark("&lt;") & name
            For Each attribute In element.Attributes()
                open &= " " & Tag(attribute.Name, element) & Mark("=""") & Span("av", attribute.Value) & Mark("""")
            Next
            Dim close = Mark("&lt;/") & name & Mark("&gt;")
            If Not element.Nodes().Any() Then
                lines.AppendLine("<DIV>" & open & Mark(" /&gt;") & "</DIV>")
            ElseIf element.Nodes().All(Function(n) TypeOf n Is XText) Then
                lines.AppendLine("<DIV>" & open & Mark("&gt;") & Span("tx", element.Value) & close & "</DIV>")
            Else
                lines.AppendLine("<DIV>" & open & Mark("&gt;") & "</DIV>")
                For Each node In element.Nodes()
                    If TypeOf node Is XElement Then Show(CType(node, XElement), lines)
                    If TypeOf node Is XText Then lines.AppendLine("<DIV>" & Span("tx", CType(node, XText).Value) & "</DIV>")
                Next
                lines.AppendLine("<DIV>" & close & "</DIV>")
            End If
        End Sub

        ''' <summary>A name as the page writes it, with its prefix.</summary>
        Private Shared Function Tag(name As XName, element As XElement) As String
            Dim prefix = If(name.Namespace = XNamespace.None, Nothing, element.GetPrefixOfNamespace(name.Namespace))
            Return Span("t", If(String.IsNullOrEmpty(prefix), "", prefix & ":") & name.LocalName)
        End Function

        Private Shared Function Mark(text As String) As String
            Return "<SPAN class=""m"">" & text & "</SPAN>"
        End Function

        Private Shared Function Span(kind As String, text As String) As String
            Return "<SPAN class=""" & kind & """>" & WebUtility.HtmlEncode(text) & "</SPAN>"
        End Function
    End Class
End Namespace
