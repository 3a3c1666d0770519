' Calls a set of remote SOAP operations over HTTP, offering each one in three forms that all go
' through the inherited SoapHttpClientProtocol machinery. The blocking form sends the request
' through Invoke and unwraps the first element of the returned object array. The Begin/End pair
' splits that same exchange: the caller gets an IAsyncResult from Begin and must hand it to the
' matching End to collect the value or the exception. The event form calls InvokeAsync with a
' per-operation callback field, created on first use and reused afterwards, which turns the base
' class's completion arguments into that operation's own completed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The first argument is the SOAPAction value sent with the request. With Literal use and
        ''' Wrapped style, the request body is a single element named after the operation in the
        ''' given namespace, with one child element per parameter, and the reply is wrapped the same
        ''' way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetFlags", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFlags() As WaspFlags
            ' Invoke looks the operation up by this exact name among the methods of this class, so
            ' the string must stay equal to the method name. New Object(-1) {} is an array with
            ' upper bound -1, that is, zero elements, because GetFlags sends no parameters. Invoke
            ' blocks until the reply arrives and throws on a SOAP fault or a transport failure.
            Dim results() As Object = Me.Invoke("GetFlags", New Object(-1) {})
            ' The return value of the reply is the first element of the results array, already
            ' deserialized according to the method's declared return type, so CType only recovers
            ' the static type.
            Return CType(results(0),WaspFlags)
        End Function
        
        ''' <summary>
        ''' Starts the same GetFlags exchange without blocking. The callback runs when the exchange
        ''' finishes, asyncState comes back on the IAsyncResult, and that IAsyncResult is the handle
        ''' EndGetFlags expects.
        ''' </summary>
        Public Function BeginGetFlags(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetFlags", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginGetFlags. EndInvoke waits if the call is
        ''' still running and rethrows any fault raised during it, so errors from the Begin path
        ''' surface here rather than in Begin.
        ''' </summary>
        Public Function EndGetFlags(ByVal asyncResult As System.IAsyncResult) As WaspFlags
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),WaspFlags)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, so the completed event's UserState is Nothing for
        ''' calls made through this overload.
        ''' </summary>
        Public Overloads Sub GetFlagsAsync()
            Me.GetFlagsAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetFlagsAsync(ByVal userState As Object)
            ' The delegate field is filled on the first asynchronous call and reused afterwards,
            ' so later calls do not create a new SendOrPostCallback.
            If (Me.GetFlagsOperationCompleted Is Nothing) Then
                Me.GetFlagsOperationCompleted = AddressOf Me.OnGetFlagsOperationCompleted
            End If
            ' InvokeAsync returns at once. When the exchange ends, the base class calls the
            ' delegate with an InvokeCompletedEventArgs carrying the results, the error, the
            ' cancellation flag and this userState, which is the only thing that tells concurrent
            ' pending calls apart.
            Me.InvokeAsync("GetFlags", New Object(-1) {}, Me.GetFlagsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFlagsOperationCompleted(ByVal arg As Object)
            ' GetFlagsCompletedEvent is the backing field of the GetFlagsCompleted event and is
            ' Nothing while no handler is attached; in that case the result, including any error,
            ' is dropped without notice.
            If (Not (Me.GetFlagsCompletedEvent) Is Nothing) Then
                ' The argument arrives typed as Object to fit the SendOrPostCallback signature,
                ' and casting it back exposes Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are copied unchanged into the operation-specific arguments, so a
                ' handler learns of a failed or cancelled call through Error and Cancelled rather
                ' than through an exception raised here.
                RaiseEvent GetFlagsCompleted(Me, New GetFlagsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal layout as GetFlags. Here the request wrapper carries one child
        ''' element named after the parameter, so renaming x changes the XML sent to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetSkipCycleData", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetSkipCycleData(ByVal x As Boolean) As String
            ' The Boolean is boxed into a one-element array. Values in this array are matched to
            ' the method's parameters by position, so their order must follow the parameter list.
            Dim results() As Object = Me.Invoke("SetSkipCycleData", New Object() {x})
            ' If the reply carries no return value, results(0) is Nothing and CType yields Nothing
            ' for a String rather than throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The operation's own parameter comes first and callback and asyncState come last,
        ''' mirroring the argument array handed to BeginInvoke.
        ''' </summary>
        Public Function BeginSetSkipCycleData(ByVal x As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetSkipCycleData", New Object() {x}, callback, asyncState)
        End Function
        
        Public Function EndSetSkipCycleData(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SetSkipCycleDataAsync(ByVal x As Boolean)
            Me.SetSkipCycleDataAsync(x, Nothing)
        End Sub
        
        ''' <summary>
        ''' This uses its own delegate field, separate from the other operations' fields, so each
        ''' operation's completion is routed to its own handler method.
        ''' </summary>
        Public Overloads Sub SetSkipCycleDataAsync(ByVal x As Boolean, ByVal userState As Object)
            If (Me.SetSkipCycleDataOperationCompleted Is Nothing) Then
                Me.SetSkipCycleDataOperationCompleted = AddressOf Me.OnSetSkipCycleDataOperationCompleted
            End If
            ' x is a value type copied into the parameter array at call time, so changing the
            ' caller's variable afterwards does not affect the pending request.
            Me.InvokeAsync("SetSkipCycleData", New Object() {x}, Me.SetSkipCycleDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetSkipCycleDataOperationCompleted(ByVal arg As Object)
            ' SetSkipCycleDataCompleted is raised only when a handler is attached, following the
            ' same rule as the GetFlags path.
            If (Not (Me.SetSkipCycleDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetSkipCycleDataCompleted(Me, New SetSkipCycleDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetTerminals takes no parameters and returns its data as one string. Any structure
        ''' inside that string is left for the caller to parse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTerminals", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTerminals() As String
            Dim results() As Object = Me.Invoke("GetTerminals", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetTerminals(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTerminals", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetTerminals(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetTerminalsAsync()
            Me.GetTerminalsAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetTerminalsAsync(ByVal userState As Object)
            If (Me.GetTerminalsOperationCompleted Is Nothing) Then
                Me.GetTerminalsOperationCompleted = AddressOf Me.OnGetTerminalsOperationCompleted
            End If
            Me.InvokeAsync("GetTerminals", New Object(-1) {}, Me.GetTerminalsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTerminalsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTerminalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTerminalsCompleted(Me, New GetTerminalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LoadTrackMap has the same zero-parameter, string-returning shape as GetTerminals; only
        ''' the operation name and the SOAPAction differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/LoadTrackMap", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadTrackMap() As String
            Dim results() As Object = Me.Invoke("LoadTrackMap", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginLoadTrackMap(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoadTrackMap", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndLoadTrackMap(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LoadTrackMapAsync()
            Me.LoadTrackMapAsync(Nothing)
        End Sub
        
        Public Overloads Sub LoadTrackMapAsync(ByVal userState As Object)
            If (Me.LoadTrackMapOperationCompleted Is Nothing) Then
                Me.LoadTrackMapOperationCompleted = AddressOf Me.OnLoadTrackMapOperationCompleted
            End If
            Me.InvokeAsync("LoadTrackMap", New Object(-1) {}, Me.LoadTrackMapOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadTrackMapOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadTrackMapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadTrackMapCompleted(Me, New LoadTrackMapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another zero-argument call that returns a string. Its operation name appears again in
        ''' Invoke, BeginInvoke and InvokeAsync below, and all three must stay identical to the
        ''' method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/LoadExr", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadExr() As String
            Dim results() As Object = Me.Invoke("LoadExr", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginLoadExr(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoadExr", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndLoadExr(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LoadExrAsync()
            Me.LoadExrAsync(Nothing)
        End Sub
        
        Public Overloads Sub LoadExrAsync(ByVal userState As Object)
            If (Me.LoadExrOperationCompleted Is Nothing) Then
                Me.LoadExrOperationCompleted = AddressOf Me.OnLoadExrOperationCompleted
            End If
            Me.InvokeAsync("LoadExr", New Object(-1) {}, Me.LoadExrOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadExrOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadExrCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadExrCompleted(Me, New LoadExrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LoadPoolsList follows the same no-argument, string-result pattern, so the four calling
        ''' forms below differ from LoadExr's only in the names they use.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/LoadPoolsList", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadPoolsList() As String
            Dim results() As Object = Me.Invoke("LoadPoolsList", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginLoadPoolsList(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoadPoolsList", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndLoadPoolsList(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LoadPoolsListAsync()
            Me.LoadPoolsListAsync(Nothing)
        End Sub
        
        Public Overloads Sub LoadPoolsListAsync(ByVal userState As Object)
            If (Me.LoadPoolsListOperationCompleted Is Nothing) Then
                Me.LoadPoolsListOperationCompleted = AddressOf Me.OnLoadPoolsListOperationCompleted
            End If
            Me.InvokeAsync("LoadPoolsList", New Object(-1) {}, Me.LoadPoolsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadPoolsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadPoolsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadPoolsListCompleted(Me, New LoadPoolsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ResetCommunity sends one string. Under Wrapped style its child element is named toteID
        ''' after the parameter, which makes the parameter name part of the wire contract.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ResetCommunity", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetCommunity(ByVal toteID As String) As String
            Dim results() As Object = Me.Invoke("ResetCommunity", New Object() {toteID})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginResetCommunity(ByVal toteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ResetCommunity", New Object() {toteID}, callback, asyncState)
        End Function
        
        Public Function EndResetCommunity(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state and forwards toteID unchanged to the full overload.
        ''' </summary>
        Public Overloads Sub ResetCommunityAsync(ByVal toteID As String)
            Me.ResetCommunityAsync(toteID, Nothing)
        End Sub
        
        Public Overloads Sub ResetCommunityAsync(ByVal toteID As String, ByVal userState As Object)
            If (Me.ResetCommunityOperationCompleted Is Nothing) Then
                Me.ResetCommunityOperationCompleted = AddressOf Me.OnResetCommunityOperationCompleted
            End If
            Me.InvokeAsync("ResetCommunity", New Object() {toteID}, Me.ResetCommunityOperationCompleted, userState)
        End Sub
        
        Private Sub OnResetCommunityOperationCompleted(ByVal arg As Object)
            If (Not (Me.ResetCommunityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ResetCommunityCompleted(Me, New ResetCommunityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ResetProgram has the same one-string-in, one-string-out shape as ResetCommunity, but its
        ''' parameter element is named tid, so the two requests are not interchangeable on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ResetProgram", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetProgram(ByVal tid As String) As String
            Dim results() As Object = Me.Invoke("ResetProgram", New Object() {tid})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginResetProgram(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ResetProgram", New Object() {tid}, callback, asyncState)
        End Function
        
        Public Function EndResetProgram(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ResetProgramAsync(ByVal tid As String)
            Me.ResetProgramAsync(tid, Nothing)
        End Sub
        
        Public Overloads Sub ResetProgramAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.ResetProgramOperationCompleted Is Nothing) Then
                Me.ResetProgramOperationCompleted = AddressOf Me.OnResetProgramOperationCompleted
            End If
            ' Every pending ResetProgram call shares this one completion delegate; callers can
            ' tell them apart only through the userState they pass here.
            Me.InvokeAsync("ResetProgram", New Object() {tid}, Me.ResetProgramOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class's arguments into ResetProgramCompletedEventArgs and, like every
        ''' other completion handler here, raises nothing when no handler is subscribed.
        ''' </summary>
        Private Sub OnResetProgramOperationCompleted(ByVal arg As Object)
            If (Not (Me.ResetProgramCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ResetProgramCompleted(Me, New ResetProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        
    End Class
    
End Namespace
