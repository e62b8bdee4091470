' Stand-in browser engine. Mono's WebBrowser control loads the assembly "mono-webkit" and creates
' Mono.WebKit.WebBrowser when MONO_BROWSER_ENGINE=webkit; no real engine is packaged here. It
' renders nothing, but it navigates: each location goes into a history that back and forward walk,
' and every load raises LoadStarted, LoadCommited and LoadFinished. What nothing calls does nothing.
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Windows.Forms
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

''' <summary>
''' Visual Basic cannot declare IWebBrowser's CreateNewWindow event, whose delegate returns a
''' value, so the engine is served through a proxy: creating this class hands back the transparent
''' proxy of 引擎, which passes for IWebBrowser, its INavigation and its IDocument.
''' </summary>
<引擎代理>
Public Class WebBrowser
    Inherits ContextBoundObject
End Class

<AttributeUsage(AttributeTargets.Class)>
Friend Class 引擎代理Attribute
    Inherits ProxyAttribute

    Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
        Return CType(New 引擎(serverType).GetTransparentProxy(), MarshalByRefObject)
    End Function
End Class

Friend Class 引擎
    Inherits RealProxy
    Implements IRemotingTypeInfo

    Private ReadOnly 历史 As New List(Of String)
    Private 位置 As Integer = -1
    Private 窗口 As IntPtr
    Private ReadOnly 事件 As New Dictionary(Of String, [Delegate])

    Public Sub New(serverType As Type)
        MyBase.New(serverType)
    End Sub

    Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

    Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
        Return fromType Is GetType(IWebBrowser) OrElse fromType Is GetType(INavigation) OrElse
            fromType Is GetType(IDocument) OrElse fromType Is GetType(INode) OrElse fromType.IsAssignableFrom(GetType(WebBrowser))
    End Function

    Public Overrides Function Invoke(msg As IMessage) As IMessage
        If TypeOf msg Is IConstructionCallMessage Then Return New 构造结果(GetTransparentProxy())
        Dim 调用 As IMethodCallMessage = CType(msg, IMethodCallMessage)
        Dim 参数 As Object() = 调用.Args
        Dim 结果 As Object = Nothing
        Select Case 调用.MethodName
            Case "Load"
                窗口 = CType(参数(0), IntPtr)
                结果 = True
            Case "get_Navigation", "get_Document"
                结果 = GetTransparentProxy()
            Case "get_Url"
                结果 = If(位置 < 0, Nothing, 历史(位置))
            Case "Go"
                If 参数.Length = 1 AndAlso TypeOf 参数(0) Is String Then 前往(CStr(参数(0)))
            Case "Back"
                结果 = 位置 > 0
                If 位置 > 0 Then 位置 -= 1 : 加载()
            Case "Forward"
                结果 = 位置 < 历史.Count - 1
                If 位置 < 历史.Count - 1 Then 位置 += 1 : 加载()
            Case "get_CanGoBack"
                结果 = 位置 > 0
            Case "get_CanGoForward"
                结果 = 位置 < 历史.Count - 1
            Case "Reload"
                If 位置 >= 0 Then 加载()
            Case "Equals"
                结果 = 参数(0) Is GetTransparentProxy()
            Case Else
                Dim 事件名 As String = 调用.MethodName.Substring(调用.MethodName.IndexOf("_") + 1)
                Dim 旧 As [Delegate] = Nothing
                事件.TryGetValue(事件名, 旧)
                If 调用.MethodName.StartsWith("add_") Then 事件(事件名) = [Delegate].Combine(旧, CType(参数(0), [Delegate]))
                If 调用.MethodName.StartsWith("remove_") Then 事件(事件名) = [Delegate].Remove(旧, CType(参数(0), [Delegate]))
        End Select
        ' What nothing here answers gets the empty value of its type.
        Dim 类型 As Type = CType(调用.MethodBase, Reflection.MethodInfo).ReturnType
        If 结果 Is Nothing AndAlso 类型.IsValueType AndAlso 类型 IsNot GetType(Void) Then 结果 = Activator.CreateInstance(类型)
        Return New ReturnMessage(结果, Nothing, 0, 调用.LogicalCallContext, 调用)
    End Function

    ''' <summary>The answer to the constructor's call: the proxy itself.</summary>
    Private Class 构造结果
        Inherits ReturnMessage
        Implements IConstructionReturnMessage, IMethodReturnMessage

        Public Sub New(代理 As Object)
            MyBase.New(代理, Nothing, 0, Nothing, Nothing)
        End Sub

        Public Shadows ReadOnly Property OutArgs As Object() Implements IMethodReturnMessage.OutArgs
            Get
                Return New Object() {}
            End Get
        End Property
    End Class

    Private Sub 前往(地址 As String)
        ' A local path, with either kind of slash, becomes a file: URL.
        If Not 地址.Contains("://") Then 地址 = New Uri(地址.Replace("\", "/")).AbsoluteUri
        历史.RemoveRange(位置 + 1, 历史.Count - 位置 - 1)
        历史.Add(地址)
        位置 = 历史.Count - 1
        加载()
    End Sub

    ''' <summary>
    ''' Raises the three load events once the caller's own event handler has returned, as a real
    ''' engine does, through the message loop of the control that owns the window.
    ''' </summary>
    Private Sub 加载()
        Dim 控件 As Control = Control.FromHandle(窗口)
        If 控件 Is Nothing Then
            引发加载事件(历史(位置))
        Else
            控件.BeginInvoke(New Action(Of String)(AddressOf 引发加载事件), 历史(位置))
        End If
    End Sub

    Private Sub 引发加载事件(地址 As String)
        Dim 开始 As New LoadStartedEventArgs(地址, "")
        引发("LoadStarted", 开始)
        If 开始.Cancel Then Return
        引发("LoadCommited", New LoadCommitedEventArgs(地址))
        引发("LoadFinished", New LoadFinishedEventArgs(地址))
    End Sub

    Private Sub 引发(事件名 As String, e As EventArgs)
        Dim 处理 As [Delegate] = Nothing
        If 事件.TryGetValue(事件名, 处理) AndAlso 处理 IsNot Nothing Then 处理.DynamicInvoke(GetTransparentProxy(), e)
    End Sub
End Class
