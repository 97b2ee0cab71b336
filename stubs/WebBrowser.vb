Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

Namespace Mono.WebKit
    ''' <summary>
    ''' Stand-in for the browser engine that Mono's WebBrowser control loads when
    ''' MONO_BROWSER_ENGINE=webkit: it creates "Mono.WebKit.WebBrowser" of the assembly "mono-webkit"
    ''' and uses it as an IWebBrowser. It shows and fetches nothing. Go takes an address as a browser
    ''' would, reports it on standard error and raises LoadStarted and LoadCommited with it (the page
    ''' never finishes loading), so the control's Navigating, Navigated and Url show where the
    ''' program sent it. Every other call answers its type's default.
    '''
    ''' Visual Basic cannot declare the event IWebBrowser.CreateNewWindow, whose delegate returns a
    ''' value, so the class cannot implement the interface itself: the Engine attribute hands out an
    ''' Engine proxy in its place, which takes the interfaces' calls by name.
    ''' </summary>
    <Engine()> _
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    <AttributeUsage(AttributeTargets.Class)> _
    Friend Class EngineAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
            Return CType(New Engine().GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    Friend Class Engine
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private ReadOnly handlers As New Dictionary(Of String, [Delegate])
        Private loaded As Boolean

        ''' <summary>
        ''' A proxy of the interface, not of the class: Mono's finalizer then reaches Shutdown through
        ''' Invoke like every other call.
        ''' </summary>
        Public Sub New()
            MyBase.New(GetType(IWebBrowser))
        End Sub

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Public Function CanCastTo(ByVal target As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return target Is GetType(IWebBrowser) OrElse target Is GetType(INavigation) OrElse target.IsAssignableFrom(GetType(WebBrowser))
        End Function

        Public Overrides Function Invoke(ByVal message As IMessage) As IMessage
            If TypeOf message Is IConstructionCallMessage Then
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(message, IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim [call] As IMethodCallMessage = CType(message, IMethodCallMessage)
            Dim method As Reflection.MethodInfo = CType([call].MethodBase, Reflection.MethodInfo)
            Dim result As Object = Nothing
            If method.ReturnType.IsValueType AndAlso method.ReturnType IsNot GetType(Void) Then
                result = Activator.CreateInstance(method.ReturnType)
            End If
            Dim name As String = [call].MethodName
            If name.StartsWith("add_") Then
                handlers(name.Substring(4)) = [Delegate].Combine(Handler(name.Substring(4)), CType([call].GetArg(0), [Delegate]))
            ElseIf name.StartsWith("remove_") Then
                handlers(name.Substring(7)) = [Delegate].Remove(Handler(name.Substring(7)), CType([call].GetArg(0), [Delegate]))
            ElseIf name = "Load" Then
                loaded = True
                result = True
            ElseIf name = "get_Initialized" Then
                result = loaded
            ElseIf name = "get_Navigation" Then
                result = GetTransparentProxy()
            ElseIf name = "Go" AndAlso TypeOf [call].GetArg(0) Is String Then
                Go(CStr([call].GetArg(0)))
            End If
            Return New ReturnMessage(result, Nothing, 0, [call].LogicalCallContext, [call])
        End Function

        Private Sub Go(ByVal url As String)
            Dim address As String = url.Trim()
            Console.Error.WriteLine("mono-webkit: Go(" & address & ")")
            If address = "" Then Return
            If Not address.Contains(":") Then address = "http://" & address
            Raise("LoadStarted", New LoadStartedEventArgs(address, ""))
            Raise("LoadCommited", New LoadCommitedEventArgs(address))
        End Sub

        Private Function Handler(ByVal eventName As String) As [Delegate]
            Dim found As [Delegate] = Nothing
            handlers.TryGetValue(eventName, found)
            Return found
        End Function

        Private Sub Raise(ByVal eventName As String, ByVal e As EventArgs)
            Dim found As [Delegate] = Handler(eventName)
            If found IsNot Nothing Then found.DynamicInvoke(GetTransparentProxy(), e)
        End Sub
    End Class
End Namespace
