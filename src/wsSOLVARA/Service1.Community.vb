' Calls a remote SOAP web service over HTTP from the client side. Each remote operation is offered
' in three calling styles, all built on the SoapHttpClientProtocol base class. The synchronous
' function packs its arguments into an object array, hands it to Invoke and casts element 0 of the
' returned array to the operation's return type. The Begin/End pair does the same through
' BeginInvoke and EndInvoke. The Async overloads start InvokeAsync, which reports back through a
' per-operation Completed event via a delegate created on first use and kept in a per-operation
' field. The SOAP action, namespaces, literal use and wrapped parameter style come from the
' attribute on each synchronous function, which every path finds through the method-name string it
' passes.
Option Strict On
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
        ''' The first argument is sent as the SOAPAction HTTP header. With Literal use and Wrapped
        ''' style, the arguments become child elements of one element named after the operation in
        ''' RequestNamespace, and each element takes its name from the parameter, so n is the
        ''' element name on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetLogall", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetLogall(ByVal n As Integer) As Integer
            ' Invoke looks up the method named "SetLogall" on this class to read its attribute, so
            ' the string must match the function name exactly. The call blocks the current thread
            ' until the HTTP response arrives, and a SOAP fault from the server is thrown here as
            ' a SoapException.
            Dim results() As Object = Me.Invoke("SetLogall", New Object() {n})
            ' Element 0 of the results array is the return value, and any out parameters would
            ' follow it. Option Strict requires the explicit conversion from Object; if element 0
            ' is Nothing, CType to Integer gives 0 instead of throwing.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking the caller. The callback runs when the response
        ''' or an error arrives, asyncState comes back as the returned IAsyncResult's AsyncState,
        ''' and that IAsyncResult must later be passed to EndSetLogall to obtain the value.
        ''' </summary>
        Public Function BeginSetLogall(ByVal n As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetLogall", New Object() {n}, callback, asyncState)
        End Function
        
        Public Function EndSetLogall(ByVal asyncResult As System.IAsyncResult) As Integer
            ' EndInvoke waits if the request is still running, then returns the results array or
            ' rethrows the failure of the call, so errors from the Begin path surface here rather
            ' than in BeginSetLogall.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub SetLogallAsync(ByVal n As Integer)
            ' Passes Nothing as userState, so handlers of SetLogallCompleted see a null UserState
            ' and cannot tell concurrent calls made through this overload apart by it.
            Me.SetLogallAsync(n, Nothing)
        End Sub
        
        Public Overloads Sub SetLogallAsync(ByVal n As Integer, ByVal userState As Object)
            ' The completion delegate is created only on the first asynchronous call and then kept
            ' in the field, so later calls reuse one delegate instead of allocating a new one each
            ' time.
            If (Me.SetLogallOperationCompleted Is Nothing) Then
                Me.SetLogallOperationCompleted = AddressOf Me.OnSetLogallOperationCompleted
            End If
            ' InvokeAsync returns at once and later calls the stored delegate through the
            ' synchronization context that was current here, so in a UI application
            ' OnSetLogallOperationCompleted runs on the thread that started the call. userState is
            ' passed through unchanged to the event arguments.
            Me.InvokeAsync("SetLogall", New Object() {n}, Me.SetLogallOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetLogallOperationCompleted(ByVal arg As Object)
            ' SetLogallCompletedEvent is the hidden backing field the language creates for the
            ' SetLogallCompleted event. It is Nothing while no handler is attached, and in that
            ' case the outcome, including any error, is dropped without notice.
            If (Not (Me.SetLogallCompletedEvent) Is Nothing) Then
                ' arg is typed Object because of the SendOrPostCallback signature; InvokeAsync
                ' supplies InvokeCompletedEventArgs, which this cast recovers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed on unchanged. When Error is
                ' set or Cancelled is True, the results carry no usable return value, so a handler
                ' checks those two before reading it.
                RaiseEvent SetLogallCompleted(Me, New SetLogallCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AdjustAccount sends three elements named lid, amt and whi, typed as Long, Double and
        ''' String in the schema of the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/AdjustAccount", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AdjustAccount(ByVal lid As Long, ByVal amt As Double, ByVal whi As String) As String
            ' The Long and Double are boxed into the array. Their slots must follow the parameter
            ' order of AdjustAccount, because the serializer pairs slots with parameters by
            ' position, and swapping lid and amt would make serialization fail on the type
            ' mismatch.
            Dim results() As Object = Me.Invoke("AdjustAccount", New Object() {lid, amt, whi})
            ' The reply is a plain String returned as received; nothing here inspects it for
            ' success or failure.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginAdjustAccount(ByVal lid As Long, ByVal amt As Double, ByVal whi As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same argument array as the synchronous call, so a change to the parameters
            ' must be made in the synchronous, Begin and Async paths of AdjustAccount alike.
            Return Me.BeginInvoke("AdjustAccount", New Object() {lid, amt, whi}, callback, asyncState)
        End Function
        
        Public Function EndAdjustAccount(ByVal asyncResult As System.IAsyncResult) As String
            ' Exceptions from the request begun by BeginAdjustAccount, including SOAP faults, are
            ' rethrown by this EndInvoke call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AdjustAccountAsync(ByVal lid As Long, ByVal amt As Double, ByVal whi As String)
            ' Forwards with Nothing as userState.
            Me.AdjustAccountAsync(lid, amt, whi, Nothing)
        End Sub
        
        Public Overloads Sub AdjustAccountAsync(ByVal lid As Long, ByVal amt As Double, ByVal whi As String, ByVal userState As Object)
            ' Each operation has its own delegate field, so completions of AdjustAccount always
            ' reach OnAdjustAccountOperationCompleted and never another operation's handler.
            If (Me.AdjustAccountOperationCompleted Is Nothing) Then
                Me.AdjustAccountOperationCompleted = AddressOf Me.OnAdjustAccountOperationCompleted
            End If
            ' The arguments are boxed when the call starts, so changing the caller's variables
            ' afterwards does not alter what is sent.
            Me.InvokeAsync("AdjustAccount", New Object() {lid, amt, whi}, Me.AdjustAccountOperationCompleted, userState)
        End Sub
        
        Private Sub OnAdjustAccountOperationCompleted(ByVal arg As Object)
            ' The handler check runs when the response comes back, not when the call starts, so a
            ' handler attached after AdjustAccountAsync was called still receives this result.
            If (Not (Me.AdjustAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on the thread chosen by the synchronization context captured
                ' when AdjustAccountAsync ran.
                RaiseEvent AdjustAccountCompleted(Me, New AdjustAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SetupGWS takes a single String, sent as the element cm, and returns a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetupGWS", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetupGWS(ByVal cm As String) As String
            ' With one argument, the array has exactly one slot, matching the single parameter of
            ' SetupGWS.
            Dim results() As Object = Me.Invoke("SetupGWS", New Object() {cm})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginSetupGWS(ByVal cm As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same single-element argument array as the synchronous path.
            Return Me.BeginInvoke("SetupGWS", New Object() {cm}, callback, asyncState)
        End Function
        
        Public Function EndSetupGWS(ByVal asyncResult As System.IAsyncResult) As String
            ' The cast to String succeeds for Nothing as well, so a missing return value yields
            ' Nothing rather than an exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SetupGWSAsync(ByVal cm As String)
            ' Forwards with Nothing as userState.
            Me.SetupGWSAsync(cm, Nothing)
        End Sub
        
        Public Overloads Sub SetupGWSAsync(ByVal cm As String, ByVal userState As Object)
            ' Lazily creates and caches the completion delegate for SetupGWS.
            If (Me.SetupGWSOperationCompleted Is Nothing) Then
                Me.SetupGWSOperationCompleted = AddressOf Me.OnSetupGWSOperationCompleted
            End If
            ' Returns immediately; the result is delivered only through SetupGWSCompleted.
            Me.InvokeAsync("SetupGWS", New Object() {cm}, Me.SetupGWSOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetupGWSOperationCompleted(ByVal arg As Object)
            ' With no handler attached to SetupGWSCompleted, the response is discarded here.
            If (Not (Me.SetupGWSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetupGWSCompleted(Me, New SetupGWSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ByPassIneda takes one Boolean, which the XML serializer writes as the text true or false
        ''' inside the isw element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ByPassIneda", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ByPassIneda(ByVal isw As Boolean) As String
            ' The Boolean is boxed into the single array slot.
            Dim results() As Object = Me.Invoke("ByPassIneda", New Object() {isw})
            ' The reply is returned as a String even though the argument is a Boolean.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginByPassIneda(ByVal isw As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same single-argument array as the synchronous ByPassIneda call.
            Return Me.BeginInvoke("ByPassIneda", New Object() {isw}, callback, asyncState)
        End Function
        
        Public Function EndByPassIneda(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any failure of the request started by BeginByPassIneda.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ByPassInedaAsync(ByVal isw As Boolean)
            ' Forwards with Nothing as userState.
            Me.ByPassInedaAsync(isw, Nothing)
        End Sub
        
        Public Overloads Sub ByPassInedaAsync(ByVal isw As Boolean, ByVal userState As Object)
            ' Creates the ByPassIneda completion delegate once and reuses it afterwards.
            If (Me.ByPassInedaOperationCompleted Is Nothing) Then
                Me.ByPassInedaOperationCompleted = AddressOf Me.OnByPassInedaOperationCompleted
            End If
            ' userState is stored with the pending call and returned in the event arguments.
            Me.InvokeAsync("ByPassIneda", New Object() {isw}, Me.ByPassInedaOperationCompleted, userState)
        End Sub
        
        Private Sub OnByPassInedaOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when ByPassInedaCompleted has no subscribers.
            If (Not (Me.ByPassInedaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ByPassInedaCompleted(Me, New ByPassInedaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SetORGpassword sends org as a String and pwd as a Single, so pwd travels as an XML float
        ''' value. A Single keeps only about seven significant digits, so 123456789 passed here is
        ''' sent as 123456792.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetORGpassword", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetORGpassword(ByVal org As String, ByVal pwd As Single) As String
            ' The String and the boxed Single go into the array in parameter order: org first, pwd
            ' second.
            Dim results() As Object = Me.Invoke("SetORGpassword", New Object() {org, pwd})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginSetORGpassword(ByVal org As String, ByVal pwd As Single, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument order as the synchronous SetORGpassword call.
            Return Me.BeginInvoke("SetORGpassword", New Object() {org, pwd}, callback, asyncState)
        End Function
        
        Public Function EndSetORGpassword(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for and returns the results of the matching BeginSetORGpassword call, or
            ' rethrows its error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SetORGpasswordAsync(ByVal org As String, ByVal pwd As Single)
            ' Forwards with Nothing as userState.
            Me.SetORGpasswordAsync(org, pwd, Nothing)
        End Sub
        
        Public Overloads Sub SetORGpasswordAsync(ByVal org As String, ByVal pwd As Single, ByVal userState As Object)
            ' Caches the SetORGpassword completion delegate on first use.
            If (Me.SetORGpasswordOperationCompleted Is Nothing) Then
                Me.SetORGpasswordOperationCompleted = AddressOf Me.OnSetORGpasswordOperationCompleted
            End If
            ' Starts the request and returns at once; the outcome comes back through
            ' SetORGpasswordCompleted.
            Me.InvokeAsync("SetORGpassword", New Object() {org, pwd}, Me.SetORGpasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetORGpasswordOperationCompleted(ByVal arg As Object)
            ' No handler means the outcome, including a failure, is not reported anywhere.
            If (Not (Me.SetORGpasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetORGpasswordCompleted(Me, New SetORGpasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SetBaseRate pairs an org string with a Double named exr; the rate is written as an XML
        ''' double inside the exr element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetBaseRate", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetBaseRate(ByVal org As String, ByVal exr As Double) As String
            ' org occupies slot 0 and exr slot 1, matching the parameter order.
            Dim results() As Object = Me.Invoke("SetBaseRate", New Object() {org, exr})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginSetBaseRate(ByVal org As String, ByVal exr As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two-slot array as the synchronous SetBaseRate call.
            Return Me.BeginInvoke("SetBaseRate", New Object() {org, exr}, callback, asyncState)
        End Function
        
        Public Function EndSetBaseRate(ByVal asyncResult As System.IAsyncResult) As String
            ' Results or errors of the matching BeginSetBaseRate call come back from this
            ' EndInvoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SetBaseRateAsync(ByVal org As String, ByVal exr As Double)
            ' Forwards with Nothing as userState.
            Me.SetBaseRateAsync(org, exr, Nothing)
        End Sub
        
        Public Overloads Sub SetBaseRateAsync(ByVal org As String, ByVal exr As Double, ByVal userState As Object)
            ' Caches the SetBaseRate completion delegate on first use.
            If (Me.SetBaseRateOperationCompleted Is Nothing) Then
                Me.SetBaseRateOperationCompleted = AddressOf Me.OnSetBaseRateOperationCompleted
            End If
            ' Returns immediately; SetBaseRateCompleted carries the reply string.
            Me.InvokeAsync("SetBaseRate", New Object() {org, exr}, Me.SetBaseRateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetBaseRateOperationCompleted(ByVal arg As Object)
            ' Raises SetBaseRateCompleted only when at least one handler is attached.
            If (Not (Me.SetBaseRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetBaseRateCompleted(Me, New SetBaseRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SetPotsRate has the same shape as SetBaseRate, an org string and a Double, but a
        ''' different operation name and parameter element name, exo, so the server tells the two
        ''' apart by those names alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetPotsRate", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetPotsRate(ByVal org As String, ByVal exo As Double) As String
            ' org occupies slot 0 and exo slot 1.
            Dim results() As Object = Me.Invoke("SetPotsRate", New Object() {org, exo})
            Return CType(results(0),String)
        End Function
        
        
        '''<remarks/>
        Public Function BeginSetPotsRate(ByVal org As String, ByVal exo As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two-slot array as the synchronous SetPotsRate call.
            Return Me.BeginInvoke("SetPotsRate", New Object() {org, exo}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetPotsRate(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any failure of the request started by BeginSetPotsRate.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetPotsRateAsync(ByVal org As String, ByVal exo As Double)
            ' Forwards with Nothing as userState.
            Me.SetPotsRateAsync(org, exo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetPotsRateAsync(ByVal org As String, ByVal exo As Double, ByVal userState As Object)
            ' Caches the SetPotsRate completion delegate on first use.
            If (Me.SetPotsRateOperationCompleted Is Nothing) Then
                Me.SetPotsRateOperationCompleted = AddressOf Me.OnSetPotsRateOperationCompleted
            End If
            ' The action and namespaces are again read from the attribute of the SetPotsRate
            ' function, found by this name string.
            Me.InvokeAsync("SetPotsRate", New Object() {org, exo}, Me.SetPotsRateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetPotsRateOperationCompleted(ByVal arg As Object)
            ' Completion is dropped when SetPotsRateCompleted has no handlers.
            If (Not (Me.SetPotsRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetPotsRateCompleted(Me, New SetPotsRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetTaxRate", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetTaxRate(ByVal org As String, ByVal exx As Double) As String
            ' SetTaxRate sends its Double in an element named exx; otherwise the call has the same
            ' form as SetBaseRate and SetPotsRate.
            Dim results() As Object = Me.Invoke("SetTaxRate", New Object() {org, exx})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetTaxRate(ByVal org As String, ByVal exx As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two-slot array, org then exx, as the synchronous SetTaxRate call.
            Return Me.BeginInvoke("SetTaxRate", New Object() {org, exx}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetTaxRate(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for and returns the results of the matching BeginSetTaxRate call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetTaxRateAsync(ByVal org As String, ByVal exx As Double)
            ' Forwards with Nothing as userState.
            Me.SetTaxRateAsync(org, exx, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetTaxRateAsync(ByVal org As String, ByVal exx As Double, ByVal userState As Object)
            ' Caches the SetTaxRate completion delegate on first use.
            If (Me.SetTaxRateOperationCompleted Is Nothing) Then
                Me.SetTaxRateOperationCompleted = AddressOf Me.OnSetTaxRateOperationCompleted
            End If
            ' Returns immediately; the reply arrives through SetTaxRateCompleted.
            Me.InvokeAsync("SetTaxRate", New Object() {org, exx}, Me.SetTaxRateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetTaxRateOperationCompleted(ByVal arg As Object)
            ' No subscribers means no notification for this SetTaxRate call.
            If (Not (Me.SetTaxRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetTaxRateCompleted(Me, New SetTaxRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SendMessage", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMessage(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal txt As String) As String
            ' SendMessage sends four elements in this order: the Long lid, then the strings org,
            ' grp and txt. Reordering the three strings would still serialize, but each value
            ' would go out under the wrong element name.
            Dim results() As Object = Me.Invoke("SendMessage", New Object() {lid, org, grp, txt})
            ' The reply is returned as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSendMessage(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal txt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must stay identical to the synchronous SendMessage call.
            Return Me.BeginInvoke("SendMessage", New Object() {lid, org, grp, txt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSendMessage(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any failure of the request started by BeginSendMessage.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendMessageAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal txt As String)
            ' Forwards with Nothing as userState.
            Me.SendMessageAsync(lid, org, grp, txt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendMessageAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal txt As String, ByVal userState As Object)
            ' Caches the SendMessage completion delegate on first use.
            If (Me.SendMessageOperationCompleted Is Nothing) Then
                Me.SendMessageOperationCompleted = AddressOf Me.OnSendMessageOperationCompleted
            End If
            ' The four values are boxed now, so later changes to the caller's variables do not
            ' affect the request.
            Me.InvokeAsync("SendMessage", New Object() {lid, org, grp, txt}, Me.SendMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendMessageOperationCompleted(ByVal arg As Object)
            ' Completion is dropped when SendMessageCompleted has no handlers.
            If (Not (Me.SendMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendMessageCompleted(Me, New SendMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/AddGroup", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddGroup(ByVal org As String, ByVal grp As String, ByVal pwd As String) As String
            ' AddGroup sends three strings in the order org, grp, pwd. Here pwd is a String,
            ' unlike the Single of the same name taken by SetORGpassword.
            Dim results() As Object = Me.Invoke("AddGroup", New Object() {org, grp, pwd})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginAddGroup(ByVal org As String, ByVal grp As String, ByVal pwd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three-string order as the synchronous AddGroup call.
            Return Me.BeginInvoke("AddGroup", New Object() {org, grp, pwd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAddGroup(ByVal asyncResult As System.IAsyncResult) As String
            ' Results or errors of the matching BeginAddGroup call come back here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddGroupAsync(ByVal org As String, ByVal grp As String, ByVal pwd As String)
            ' Forwards with Nothing as userState.
            Me.AddGroupAsync(org, grp, pwd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddGroupAsync(ByVal org As String, ByVal grp As String, ByVal pwd As String, ByVal userState As Object)
            ' Caches the AddGroup completion delegate on first use.
            If (Me.AddGroupOperationCompleted Is Nothing) Then
                Me.AddGroupOperationCompleted = AddressOf Me.OnAddGroupOperationCompleted
            End If
            ' Returns immediately; AddGroupCompleted carries the reply.
            Me.InvokeAsync("AddGroup", New Object() {org, grp, pwd}, Me.AddGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddGroupOperationCompleted(ByVal arg As Object)
            ' No subscribers means no notification for this AddGroup call.
            If (Not (Me.AddGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddGroupCompleted(Me, New AddGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/UpdateVenue", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateVenue(ByVal vn As Venue) As String
            ' The Venue object is serialized as XML by the XML serializer from its public members,
            ' so Venue must remain serializable that way for this call to work.
            Dim results() As Object = Me.Invoke("UpdateVenue", New Object() {vn})
            ' The reply is a String, and the Venue passed in is not updated from the response.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginUpdateVenue(ByVal vn As Venue, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Serializes the same Venue as the synchronous UpdateVenue path.
            Return Me.BeginInvoke("UpdateVenue", New Object() {vn}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUpdateVenue(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any failure of the request started by BeginUpdateVenue.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateVenueAsync(ByVal vn As Venue)
            ' Forwards with Nothing as userState.
            Me.UpdateVenueAsync(vn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateVenueAsync(ByVal vn As Venue, ByVal userState As Object)
            ' Caches the UpdateVenue completion delegate on first use.
            If (Me.UpdateVenueOperationCompleted Is Nothing) Then
                Me.UpdateVenueOperationCompleted = AddressOf Me.OnUpdateVenueOperationCompleted
            End If
            ' vn is serialized when the request is sent, so changing the object after this call
            ' returns can change what the server receives.
            Me.InvokeAsync("UpdateVenue", New Object() {vn}, Me.UpdateVenueOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateVenueOperationCompleted(ByVal arg As Object)
            ' Completion is dropped when UpdateVenueCompleted has no handlers.
            If (Not (Me.UpdateVenueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateVenueCompleted(Me, New UpdateVenueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/AddVenue", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddVenue(ByVal vn As veninfo) As String
            ' AddVenue takes a veninfo rather than the Venue used by UpdateVenue and NewTerminal,
            ' so the request carries a different XML type.
            Dim results() As Object = Me.Invoke("AddVenue", New Object() {vn})
            ' The reply is returned as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginAddVenue(ByVal vn As veninfo, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same single-object array as the synchronous AddVenue call.
            Return Me.BeginInvoke("AddVenue", New Object() {vn}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAddVenue(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for and returns the results of the matching BeginAddVenue call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddVenueAsync(ByVal vn As veninfo)
            ' Forwards with Nothing as userState.
            Me.AddVenueAsync(vn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddVenueAsync(ByVal vn As veninfo, ByVal userState As Object)
            ' Caches the AddVenue completion delegate on first use.
            If (Me.AddVenueOperationCompleted Is Nothing) Then
                Me.AddVenueOperationCompleted = AddressOf Me.OnAddVenueOperationCompleted
            End If
            ' Returns immediately; AddVenueCompleted carries the reply.
            Me.InvokeAsync("AddVenue", New Object() {vn}, Me.AddVenueOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddVenueOperationCompleted(ByVal arg As Object)
            ' No subscribers means no notification for this AddVenue call.
            If (Not (Me.AddVenueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddVenueCompleted(Me, New AddVenueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetCommunity", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCommunity(ByVal cmy As String) As Community
            ' GetCommunity sends one string, cmy, and expects a Community object deserialized from
            ' the response.
            Dim results() As Object = Me.Invoke("GetCommunity", New Object() {cmy})
            ' The deserialized object is cast from Object to Community; if element 0 is Nothing,
            ' the function returns Nothing, so callers check for it before use.
            Return CType(results(0),Community)
        End Function
        
        '''<remarks/>
        Public Function BeginGetCommunity(ByVal cmy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same single-string array as the synchronous GetCommunity call.
            Return Me.BeginInvoke("GetCommunity", New Object() {cmy}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetCommunity(ByVal asyncResult As System.IAsyncResult) As Community
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the deserialized result to Community, as in the synchronous path.
            Return CType(results(0),Community)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCommunityAsync(ByVal cmy As String)
            ' Forwards with Nothing as userState.
            Me.GetCommunityAsync(cmy, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCommunityAsync(ByVal cmy As String, ByVal userState As Object)
            ' Caches the GetCommunity completion delegate on first use.
            If (Me.GetCommunityOperationCompleted Is Nothing) Then
                Me.GetCommunityOperationCompleted = AddressOf Me.OnGetCommunityOperationCompleted
            End If
            ' The Community result reaches handlers through GetCommunityCompleted.
            Me.InvokeAsync("GetCommunity", New Object() {cmy}, Me.GetCommunityOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCommunityOperationCompleted(ByVal arg As Object)
            ' Completion is dropped when GetCommunityCompleted has no handlers.
            If (Not (Me.GetCommunityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCommunityCompleted(Me, New GetCommunityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTrackMap", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTrackMap() As TrkMap
            ' The upper bound of -1 creates a zero-length array, so the request element for
            ' GetTrackMap is sent with no children.
            Dim results() As Object = Me.Invoke("GetTrackMap", New Object(-1) {})
            ' The response is deserialized into a TrkMap; a Nothing element 0 makes the function
            ' return Nothing.
            Return CType(results(0),TrkMap)
        End Function
        
        '''<remarks/>
        Public Function BeginGetTrackMap(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same empty argument array as the synchronous GetTrackMap call.
            Return Me.BeginInvoke("GetTrackMap", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetTrackMap(ByVal asyncResult As System.IAsyncResult) As TrkMap
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the deserialized result to TrkMap.
            Return CType(results(0),TrkMap)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTrackMapAsync()
            ' The parameterless overload forwards with Nothing as userState.
            Me.GetTrackMapAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTrackMapAsync(ByVal userState As Object)
            ' Caches the GetTrackMap completion delegate on first use.
            If (Me.GetTrackMapOperationCompleted Is Nothing) Then
                Me.GetTrackMapOperationCompleted = AddressOf Me.OnGetTrackMapOperationCompleted
            End If
            ' The empty array is still required, since InvokeAsync expects an argument array even
            ' when the operation has no parameters.
            Me.InvokeAsync("GetTrackMap", New Object(-1) {}, Me.GetTrackMapOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTrackMapOperationCompleted(ByVal arg As Object)
            ' Completion is dropped when GetTrackMapCompleted has no handlers.
            If (Not (Me.GetTrackMapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTrackMapCompleted(Me, New GetTrackMapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/NewTerminal", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NewTerminal(ByVal vn As Venue) As Venue
            ' NewTerminal sends a Venue and receives a Venue. The returned object is newly
            ' deserialized from the response, not the instance passed in, so vn itself is left
            ' unchanged.
            Dim results() As Object = Me.Invoke("NewTerminal", New Object() {vn})
            ' Casts the deserialized response object to Venue.
            Return CType(results(0),Venue)
        End Function
        
        '''<remarks/>
        Public Function BeginNewTerminal(ByVal vn As Venue, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same single-Venue array as the synchronous NewTerminal call.
            Return Me.BeginInvoke("NewTerminal", New Object() {vn}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndNewTerminal(ByVal asyncResult As System.IAsyncResult) As Venue
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the synchronous path, the returned Venue is a separate object from the one
            ' sent.
            Return CType(results(0),Venue)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NewTerminalAsync(ByVal vn As Venue)
            ' Forwards with Nothing as userState.
            Me.NewTerminalAsync(vn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewTerminalAsync(ByVal vn As Venue, ByVal userState As Object)
            ' Caches the NewTerminal completion delegate on first use.
            If (Me.NewTerminalOperationCompleted Is Nothing) Then
                Me.NewTerminalOperationCompleted = AddressOf Me.OnNewTerminalOperationCompleted
            End If
            ' vn is serialized when the request is sent, not when the reply arrives.
            Me.InvokeAsync("NewTerminal", New Object() {vn}, Me.NewTerminalOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewTerminalOperationCompleted(ByVal arg As Object)
            ' Completion is dropped when NewTerminalCompleted has no handlers.
            If (Not (Me.NewTerminalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NewTerminalCompleted(Me, New NewTerminalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetAxsControl", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetAxsControl(ByVal d As String) As String
            ' SetAxsControl sends one string, d, and returns the server's String reply.
            Dim results() As Object = Me.Invoke("SetAxsControl", New Object() {d})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetAxsControl(ByVal d As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same single-string array as the synchronous SetAxsControl call.
            Return Me.BeginInvoke("SetAxsControl", New Object() {d}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetAxsControl(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any failure of the request started by BeginSetAxsControl.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetAxsControlAsync(ByVal d As String)
            ' Forwards with Nothing as userState.
            Me.SetAxsControlAsync(d, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetAxsControlAsync(ByVal d As String, ByVal userState As Object)
            ' Caches the SetAxsControl completion delegate on first use.
            If (Me.SetAxsControlOperationCompleted Is Nothing) Then
                Me.SetAxsControlOperationCompleted = AddressOf Me.OnSetAxsControlOperationCompleted
            End If
            ' Returns immediately; SetAxsControlCompleted carries the reply.
            Me.InvokeAsync("SetAxsControl", New Object() {d}, Me.SetAxsControlOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetAxsControlOperationCompleted(ByVal arg As Object)
            ' No subscribers means no notification for this SetAxsControl call.
            If (Not (Me.SetAxsControlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetAxsControlCompleted(Me, New SetAxsControlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetAxsControl", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAxsControl() As AxsCtl
            ' GetAxsControl sends no arguments, using a zero-length array, and expects an AxsCtl
            ' object in the response.
            Dim results() As Object = Me.Invoke("GetAxsControl", New Object(-1) {})
            ' Casts the deserialized response to AxsCtl; a Nothing element 0 returns Nothing.
            Return CType(results(0),AxsCtl)
        End Function
        
        '''<remarks/>
        Public Function BeginGetAxsControl(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same empty argument array as the synchronous GetAxsControl call.
            Return Me.BeginInvoke("GetAxsControl", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetAxsControl(ByVal asyncResult As System.IAsyncResult) As AxsCtl
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the deserialized result to AxsCtl, as in the synchronous path.
            Return CType(results(0),AxsCtl)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAxsControlAsync()
            ' The parameterless overload forwards with Nothing as userState.
            Me.GetAxsControlAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAxsControlAsync(ByVal userState As Object)
            ' Caches the GetAxsControl completion delegate on first use.
            If (Me.GetAxsControlOperationCompleted Is Nothing) Then
                Me.GetAxsControlOperationCompleted = AddressOf Me.OnGetAxsControlOperationCompleted
            End If
            ' Starts the parameterless request; the AxsCtl result reaches handlers through
            ' GetAxsControlCompleted.
            Me.InvokeAsync("GetAxsControl", New Object(-1) {}, Me.GetAxsControlOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAxsControlOperationCompleted(ByVal arg As Object)
            ' Completion is dropped when GetAxsControlCompleted has no handlers.
            If (Not (Me.GetAxsControlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments carry the AxsCtl result together with Error, Cancelled and
                ' the userState given to GetAxsControlAsync.
                RaiseEvent GetAxsControlCompleted(Me, New GetAxsControlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
