' Stand-in for the browser engine (a renderer, not rebuilt) that Mono's WebBrowser control loads with
' MONO_BROWSER_ENGINE=webkit. It draws nothing: Go reads a file or downloads an address, and after
' Navigate returns, on the UI thread, it raises LoadStarted, LoadCommited and LoadFinished so that the
' control raises DocumentCompleted, with the page's text as Document.Body.InnerText.
' Visual Basic cannot declare IWebBrowser's CreateNewWindow event (its delegate returns a value), so
' the engine is a proxy that answers the interfaces' calls by name: it stands for the browser, its
' navigation, its document and the document's body at once. Calls the control makes and this does
' not handle get an empty answer. At process exit a call through the proxy fails, so the control that
' adds its handlers is kept from its finalizer, which would call Shutdown then.

Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports System.Text.RegularExpressions

''' <summary>The type Mono's control creates; each new one is an Engine's proxy.</summary>
<Engine()>
Public Class WebBrowser
    Inherits ContextBoundObject
End Class

<AttributeUsage(AttributeTargets.Class)>
Public Class EngineAttribute
    Inherits ProxyAttribute

    Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
        Return CType(New Engine(serverType).GetTransparentProxy(), MarshalByRefObject)
    End Function
End Class

Public Class Engine
    Inherits RealProxy
    Implements IRemotingTypeInfo

    Private ReadOnly handlers As New Dictionary(Of String, [Delegate])
    Private innerText As String = ""

    Public Sub New(ByVal serverType As Type)
        MyBase.New(serverType)
    End Sub

    Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

    Public Function CanCastTo(ByVal toType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
        Return True
    End Function

    Public Overrides Function Invoke(ByVal message As IMessage) As IMessage
        If TypeOf message Is IConstructionCallMessage Then
            Return EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(message, IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
        End If
        Dim callMessage As IMethodCallMessage = CType(message, IMethodCallMessage)
        Dim name As String = callMessage.MethodName
        Dim returnType As Type = CType(callMessage.MethodBase, MethodInfo).ReturnType
        Dim result As Object = Nothing
        If name = "get_Navigation" OrElse name = "get_Document" OrElse name = "get_Body" Then
            result = GetTransparentProxy()
        ElseIf name = "get_InnerText" Then
            result = innerText
        ElseIf name = "Go" AndAlso callMessage.ArgCount = 1 AndAlso TypeOf callMessage.Args(0) Is String Then
            Go(CStr(callMessage.Args(0)))
        ElseIf name.StartsWith("add_") Then
            GC.SuppressFinalize(CType(callMessage.Args(0), [Delegate]).Target)
            handlers(name.Substring(4)) = [Delegate].Combine(Handler(name.Substring(4)), CType(callMessage.Args(0), [Delegate]))
        ElseIf name = "Load" Then
            result = True
        ElseIf returnType.IsValueType AndAlso returnType IsNot GetType(Void) Then
            result = Activator.CreateInstance(returnType)
        End If
        Return New ReturnMessage(result, Nothing, 0, callMessage.LogicalCallContext, callMessage)
    End Function

    Private Function Handler(ByVal eventName As String) As [Delegate]
        Dim found As [Delegate] = Nothing
        handlers.TryGetValue(eventName, found)
        Return found
    End Function

    ''' <summary>
    ''' An empty address is a blank page, a rooted path is read from its file, and anything else is
    ''' downloaded, taken as http:// when it has no scheme. A failed load still finishes, its message
    ''' being the page. An HTML page's text loses its tags, its entities are decoded and its white
    ''' space collapsed; any other document, such as an XML file, keeps its tags, as the Windows
    ''' control shows a file's source.
    ''' </summary>
    Private Sub Go(ByVal url As String)
        Dim address As String = url
        Dim text As String = ""
        Try
            If url = "" Then
                address = "about:blank"
            ElseIf Path.IsPathRooted(url) Then
                address = "file://" & url.Replace("\", "/")
                text = File.ReadAllText(url)
            Else
                If Not url.Contains("://") Then address = "http://" & url
                text = New System.Net.WebClient().DownloadString(address)
            End If
        Catch ex As System.Exception
            text = ex.Message
        End Try
        If Regex.IsMatch(text, "<html", RegexOptions.IgnoreCase) Then
            text = Regex.Replace(System.Net.WebUtility.HtmlDecode(Regex.Replace(text, "<[^>]*>", "")), "\s+", " ")
        End If
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 1}
        AddHandler timer.Tick,
            Sub()
                timer.Dispose()
                Raise("LoadStarted", New LoadStartedEventArgs(address, ""))
                innerText = text
                Raise("LoadCommited", New LoadCommitedEventArgs(address))
                Raise("LoadFinished", New LoadFinishedEventArgs(address))
            End Sub
        timer.Start()
    End Sub

    Private Sub Raise(ByVal eventName As String, ByVal e As EventArgs)
        Handler(eventName)?.DynamicInvoke(GetTransparentProxy(), e)
    End Sub
End Class
