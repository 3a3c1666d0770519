' A SOAP client for two remote operations, GetAxsAxs and GetHub, which returns their XML replies
' as AxsCtl and Hub objects. Each operation can be called three ways: a blocking call, a Begin/End
' pair, or an Async method whose result comes back through a completed event. The endpoint URL is
' read from application settings when the client is built. Url and UseDefaultCredentials are
' shadowed to share one flag, so that default credentials turned on automatically for a local
' endpoint are turned off again if the URL later moves elsewhere. The event-argument classes
' return the reply through Result, which throws first if the call failed or was cancelled.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsAXS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://www.service-host.example/")>  _
    Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Built on the first GetAxsAxsAsync call and reused for later calls. InvokeAsync calls it
        ''' on completion, which routes the outcome to OnGetAxsAxsOperationCompleted.
        ''' </summary>
        Private GetAxsAxsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHubOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials are on because the constructor found a local
        ''' endpoint. True once the caller sets UseDefaultCredentials or the configured URL is not
        ''' local. The Url setter reads it.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter below rather than straight to the base
            ' property.
            Me.Url = My.MySettings.Default.TermComs_wsAXS_Service1
            ' A local endpoint gets default credentials. The flag is then cleared, and this must
            ' come after the assignment, because the shadowed UseDefaultCredentials setter just
            ' set the flag to true.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is set to true, so the Url setter never
                ' touches credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are switched off only when all three hold: the old URL was local,
                ' the credentials were turned on automatically, and the new URL is not local. For
                ' example, moving from localhost on port 8080 to another host turns them off, but
                ' moving between two localhost ports leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays false instead of being
                    ' marked explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment by the caller counts as explicit, even one that sets the current
                ' value, so the Url setter will not override it afterwards.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event GetAxsAxsCompleted As GetAxsAxsCompletedEventHandler
        
        Public Event GetHubCompleted As GetHubCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service-host.example/GetAxsAxs", RequestNamespace:="http://www.service-host.example/", ResponseNamespace:="http://www.service-host.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAxsAxs() As AxsCtl
            ' Sends a request with no parameters and blocks until the reply arrives. Element 0 of
            ' the returned array is the deserialized return value.
            Dim results() As Object = Me.Invoke("GetAxsAxs", New Object(-1) {})
            Return CType(results(0),AxsCtl)
        End Function
        
        Public Function BeginGetAxsAxs(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the call without blocking. The returned IAsyncResult must be passed to
            ' EndGetAxsAxs to get the reply or any error.
            Return Me.BeginInvoke("GetAxsAxs", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetAxsAxs(ByVal asyncResult As System.IAsyncResult) As AxsCtl
            ' Waits for the call started by BeginGetAxsAxs if it is still running, and rethrows
            ' any error it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AxsCtl)
        End Function
        
        Public Overloads Sub GetAxsAxsAsync()
            ' The userState is Nothing, so the completed event carries no token that could tell
            ' overlapping calls apart.
            Me.GetAxsAxsAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetAxsAxsAsync(ByVal userState As Object)
            ' The delegate is created lazily, so one instance serves every call on this client.
            If (Me.GetAxsAxsOperationCompleted Is Nothing) Then
                Me.GetAxsAxsOperationCompleted = AddressOf Me.OnGetAxsAxsOperationCompleted
            End If
            ' Returns at once. When the request finishes, the base class passes an
            ' InvokeCompletedEventArgs to the callback.
            Me.InvokeAsync("GetAxsAxs", New Object(-1) {}, Me.GetAxsAxsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAxsAxsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the reply and any error are dropped without notice.
            If (Not (Me.GetAxsAxsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' An error is not thrown here. It is stored in the event arguments and thrown only
                ' when a handler reads Result.
                RaiseEvent GetAxsAxsCompleted(Me, New GetAxsAxsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service-host.example/GetHub", RequestNamespace:="http://www.service-host.example/", ResponseNamespace:="http://www.service-host.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetHub(ByVal hub As String, ByVal pwd As String) As Hub
            ' hub and pwd are sent in this order as children of the wrapped request element.
            Dim results() As Object = Me.Invoke("GetHub", New Object() {hub, pwd})
            Return CType(results(0),Hub)
        End Function
        
        Public Function BeginGetHub(ByVal hub As String, ByVal pwd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two parameters as GetHub. Finish the call with EndGetHub on this client to get
            ' the Hub or its error.
            Return Me.BeginInvoke("GetHub", New Object() {hub, pwd}, callback, asyncState)
        End Function
        
        Public Function EndGetHub(ByVal asyncResult As System.IAsyncResult) As Hub
            ' Blocks until the call is done, and rethrows any error from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Hub)
        End Function
        
        Public Overloads Sub GetHubAsync(ByVal hub As String, ByVal pwd As String)
            Me.GetHubAsync(hub, pwd, Nothing)
        End Sub
        
        Public Overloads Sub GetHubAsync(ByVal hub As String, ByVal pwd As String, ByVal userState As Object)
            ' Lazily creates the callback, like GetAxsAxsAsync does, so repeated calls reuse one
            ' delegate.
            If (Me.GetHubOperationCompleted Is Nothing) Then
                Me.GetHubOperationCompleted = AddressOf Me.OnGetHubOperationCompleted
            End If
            ' Sends hub and pwd without blocking. The outcome reaches OnGetHubOperationCompleted
            ' through the stored callback.
            Me.InvokeAsync("GetHub", New Object() {hub, pwd}, Me.GetHubOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHubOperationCompleted(ByVal arg As Object)
            ' Raises GetHubCompleted only when a handler is attached; otherwise the result is
            ' discarded.
            If (Not (Me.GetHubCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHubCompleted(Me, New GetHubCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Passes the request to the base class, which cancels the pending call started with
            ' this userState. Its completed event then reports it as cancelled.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns true only when the host is localhost, compared without case, and the port is
        ''' 1024 or above. So localhost on port 8080 is local, while localhost on the default HTTP
        ''' port 80 is not.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw. Such a URL therefore
            ' fails in the client constructor or in the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' The data returned by GetAxsAxs. XmlSerializer fills each public read/write property from the
    ''' matching reply element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.service-host.example/")>  _
    Public Class AxsCtl
        
        Private exmField As String
        
        ''' <summary>
        ''' The only non-string member, a Date. Its reply element must parse as an XML date-time, or
        ''' deserialization fails.
        ''' </summary>
        Private edtField As Date
        
        Private datField As String
        
        Private repField As String
        
        Private tvcField As String
        
        Private hlpField As String
        
        Private totField As String
        
        Private pdfField As String
        
        Private sptField As String
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property edt() As Date
            Get
                Return Me.edtField
            End Get
            Set
                Me.edtField = value
            End Set
        End Property
        
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        Public Property rep() As String
            Get
                Return Me.repField
            End Get
            Set
                Me.repField = value
            End Set
        End Property
        
        Public Property tvc() As String
            Get
                Return Me.tvcField
            End Get
            Set
                Me.tvcField = value
            End Set
        End Property
        
        Public Property hlp() As String
            Get
                Return Me.hlpField
            End Get
            Set
                Me.hlpField = value
            End Set
        End Property
        
        Public Property tot() As String
            Get
                Return Me.totField
            End Get
            Set
                Me.totField = value
            End Set
        End Property
        
        Public Property pdf() As String
            Get
                Return Me.pdfField
            End Get
            Set
                Me.pdfField = value
            End Set
        End Property
        
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One entry of Hub.cm, holding two strings filled from the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.service-host.example/")>  _
    Public Class hubinfo
        
        Private cmyField As String
        
        Private sysField As String
        
        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set
                Me.cmyField = value
            End Set
        End Property
        
        Public Property sys() As String
            Get
                Return Me.sysField
            End Get
            Set
                Me.sysField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The data returned by GetHub. It holds strings, an Integer and an array of hubinfo entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.service-host.example/")>  _
    Public Class Hub
        
        Private exmField As String
        
        Private pwdField As String
        
        ''' <summary>
        ''' Nothing here keeps ncm equal to the length of cm, so the two can disagree.
        ''' </summary>
        Private ncmField As Integer
        
        ''' <summary>
        ''' Stays Nothing if the reply has no elements for it, so check for Nothing before reading
        ''' it.
        ''' </summary>
        Private cmField() As hubinfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set
                Me.pwdField = value
            End Set
        End Property
        
        Public Property ncm() As Integer
            Get
                Return Me.ncmField
            End Get
            Set
                Me.ncmField = value
            End Set
        End Property
        
        Public Property cm() As hubinfo()
            Get
                Return Me.cmField
            End Get
            Set
                Me.cmField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Passed to GetAxsAxsCompleted handlers. It holds the raw result array together with the
    ''' error, cancellation and userState of the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAxsAxsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The same array InvokeAsync delivered. It is read only through Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AxsCtl
            Get
                ' Throws an InvalidOperationException if the call was cancelled, or a
                ' TargetInvocationException wrapping the error if it failed, before any result is
                ' read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AxsCtl)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Passed to GetHubCompleted handlers, and works the same way as GetAxsAxsCompletedEventArgs
    ''' but holds a Hub.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetHubCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Hub
            Get
                ' Reading Result after a failed or cancelled GetHub throws here, so handlers
                ' should check Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Hub)
            End Get
        End Property
    End Class
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetAxsAxsCompletedEventHandler(ByVal sender As Object, ByVal e As GetAxsAxsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetHubCompletedEventHandler(ByVal sender As Object, ByVal e As GetHubCompletedEventArgs)
    
End Namespace
