' Stand-in for Mono's browser engine (a renderer, not rebuilt). Debian ships no engine for Mono's
' WebBrowser control, so with MONO_BROWSER_ENGINE=webkit Mono loads this assembly instead and makes
' a Mono.WebKit.WebBrowser. It draws nothing: Navigation.Go(url) fetches the page with WebClient
' (which honours http_proxy) and raises LoadFinished, so that the control raises DocumentCompleted,
' and Document.Body.InnerText gives the page's text without its tags. Every other member does
' nothing or returns Nothing.
'
' Mono.WebBrowser.IWebBrowser has an event whose delegate returns a value, which Visual Basic can't
' declare, so the engine answers for the interfaces as a proxy: each call arrives as a message.
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports System.Text.RegularExpressions

Namespace Global.Mono.WebKit

    ''' <summary>The class that Mono makes; making one gives an Engine in its place.</summary>
    <Engine.Making>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    ''' <summary>
    ''' Answers as the browser (IWebBrowser and its INavigation) or, made with a page's address and
    ''' HTML, as that page (IDocument and its body, IElement).
    ''' </summary>
    Public Class Engine
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Public Class MakingAttribute
            Inherits ProxyAttribute

            Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
                Return CType(New Engine(serverType).GetTransparentProxy(), MarshalByRefObject)
            End Function
        End Class

        Private LoadFinished As LoadFinishedEventHandler
        Private Page As Object
        Private ReadOnly Address As String
        Private ReadOnly Html As String

        Public Sub New(serverType As Type, Optional url As String = Nothing, Optional html As String = Nothing)
            MyBase.New(serverType)
            Address = url
            Me.Html = html
        End Sub

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return True
        End Function

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(msg, IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim CallMsg = CType(msg, IMethodCallMessage)
            Return New ReturnMessage(Answer(CallMsg), Nothing, 0, CallMsg.LogicalCallContext, CallMsg)
        End Function

        Private Function Answer(CallMsg As IMethodCallMessage) As Object
            Select Case CallMsg.MethodName
                Case "Load", "get_Initialized"
                    Return True
                Case "get_Navigation", "get_Body"
                    Return GetTransparentProxy()
                Case "get_Document"
                    Return Page
                Case "add_LoadFinished"
                    LoadFinished = CType([Delegate].Combine(LoadFinished, CType(CallMsg.Args(0), [Delegate])), LoadFinishedEventHandler)
                Case "remove_LoadFinished"
                    LoadFinished = CType([Delegate].Remove(LoadFinished, CType(CallMsg.Args(0), [Delegate])), LoadFinishedEventHandler)
                Case "Go"
                    If TypeOf CallMsg.Args(0) Is String Then Go(CStr(CallMsg.Args(0)))
                Case "get_Url"
                    Return Address
                Case "get_InnerText"
                    Dim Text As String = Regex.Replace(Html, "<!--.*?-->|<(script|style)\b.*?</\1\s*>", "", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
                    Return Net.WebUtility.HtmlDecode(Regex.Replace(Text, "<[^>]*>", ""))
                Case "Equals"
                    Return CallMsg.Args(0) Is GetTransparentProxy()
                Case "GetHashCode"
                    Return GetHashCode()
            End Select
            Dim Returns As Type = CType(CallMsg.MethodBase, Reflection.MethodInfo).ReturnType
            Return If(Returns.IsValueType AndAlso Returns IsNot GetType(Void), Activator.CreateInstance(Returns), Nothing)
        End Function

        ''' <summary>The page arrives on the caller's thread; a page that can't be had never finishes.</summary>
        Private Sub Go(url As String)
            Dim Fetch As New Net.WebClient
            AddHandler Fetch.DownloadStringCompleted,
                Sub(sender, e)
                    If e.Error IsNot Nothing Then Return
                    Page = New Engine(GetType(WebBrowser), url, e.Result).GetTransparentProxy()
                    If LoadFinished IsNot Nothing Then LoadFinished(GetTransparentProxy(), New LoadFinishedEventArgs(url))
                End Sub
            Fetch.DownloadStringAsync(New Uri(url))
        End Sub
    End Class
End Namespace
