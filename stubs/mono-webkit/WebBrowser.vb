' A stand-in browser engine, not a browser: it draws nothing and runs no script. Mono's WebBrowser
' control loads it from mono-webkit.dll beside the exe when MONO_BROWSER_ENGINE=webkit is set, and
' casts it to Mono.WebBrowser.IWebBrowser. Visual Basic cannot declare that interface's
' CreateNewWindow event (its delegate returns a value), so the engine is a proxy that answers each
' call of IWebBrowser, INavigation and IDocument by name: navigation raises LoadFinished at once, so
' that the control sets its Document and raises DocumentCompleted, and each script that the document
' is handed is written to standard output, one line each. Every other member stays empty and answers
' Nothing, False or 0.
Imports System
Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports System.Windows.Forms

Namespace Mono.WebKit
    <EngineProxyAttribute()>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Public Class EngineProxyAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
            Return CType(New EngineProxy().GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    Public Class EngineProxy
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private loadFinished As [Delegate]

        Public Sub New()
            MyBase.New(GetType(WebBrowser))
        End Sub

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(msg, IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim methodCall = CType(msg, IMethodCallMessage)
            Dim result As Object = Nothing
            Select Case methodCall.MethodName
                Case "Load"
                    ' Mono cannot call through this proxy while it shuts down, so the control's
                    ' finalizer, which would call Shutdown then, is turned off.
                    GC.SuppressFinalize(Control.FromHandle(CType(methodCall.GetArg(0), IntPtr)))
                    result = True
                Case "get_Initialized"
                    result = True
                Case "get_Navigation", "get_Document"
                    result = GetTransparentProxy()
                Case "add_LoadFinished"
                    loadFinished = [Delegate].Combine(loadFinished, CType(methodCall.GetArg(0), [Delegate]))
                Case "Go"
                    If methodCall.ArgCount = 1 AndAlso TypeOf methodCall.GetArg(0) Is String AndAlso loadFinished IsNot Nothing Then
                        loadFinished.DynamicInvoke(GetTransparentProxy(), New Global.Mono.WebBrowser.LoadFinishedEventArgs(CStr(methodCall.GetArg(0))))
                    End If
                Case "InvokeScript"
                    Console.WriteLine(methodCall.GetArg(0))
                Case Else
                    Dim returnType = CType(methodCall.MethodBase, MethodInfo).ReturnType
                    If returnType.IsValueType AndAlso returnType IsNot GetType(Void) Then
                        result = Activator.CreateInstance(returnType)
                    End If
            End Select
            Return New ReturnMessage(result, Nothing, 0, methodCall.LogicalCallContext, methodCall)
        End Function

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType.Namespace.StartsWith("Mono.WebBrowser")
        End Function
    End Class
End Namespace
