' Calls six remote SOAP operations over HTTP by inheriting SoapHttpClientProtocol, with one block
' of members per operation: GetLID, GetBalance, GetBetDates, GetBets, PlaceBet and GetBetStatus.
' Each operation can be called three ways: blocking through Invoke, as a Begin/End pair through
' BeginInvoke and EndInvoke, or event-based through InvokeAsync, whose completion callback raises
' a typed Completed event. GetLID turns acc and pin into a Long, and four of the other operations
' take a Long named lid. The only state the members share per instance is the completion
' delegates, which each event-based call creates on first use and then reuses.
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
        ''' The attribute binds the method to a document/literal SOAP action with wrapped
        ''' parameters. The request element is named after the operation, and its children are named
        ''' after the parameters in declaration order. Renaming or reordering acc and pin therefore
        ''' changes the message the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetLID", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLID(ByVal acc As String, ByVal pin As String) As Long
            ' Invoke finds this method's SOAP metadata by the name string, so "GetLID" must match
            ' the method name exactly. The object array must list the arguments in parameter
            ' order. A SOAP fault from the service is thrown here as an exception, and no result
            ' is returned.
            Dim results() As Object = Me.Invoke("GetLID", New Object() {acc, pin})
            ' Element 0 of the results array holds the operation's return value. With only one
            ' result element, there are no out parameters to read.
            Return CType(results(0),Long)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The callback runs when the response arrives,
        ''' and asyncState is exposed through the returned IAsyncResult. That IAsyncResult must
        ''' later be passed to EndGetLID to obtain the value.
        ''' </summary>
        Public Function BeginGetLID(ByVal acc As String, ByVal pin As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetLID", New Object() {acc, pin}, callback, asyncState)
        End Function
        
        Public Function EndGetLID(ByVal asyncResult As System.IAsyncResult) As Long
            ' EndInvoke waits for the response if it has not yet arrived, and it rethrows any
            ' error the request produced. The caller therefore gets either the Long or an
            ' exception, just as with the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Long)
        End Function
        
        Public Overloads Sub GetLIDAsync(ByVal acc As String, ByVal pin As String)
            ' Passing Nothing as userState means handlers of GetLIDCompleted cannot tell
            ' overlapping GetLID calls apart by their state.
            Me.GetLIDAsync(acc, pin, Nothing)
        End Sub
        
        Public Overloads Sub GetLIDAsync(ByVal acc As String, ByVal pin As String, ByVal userState As Object)
            ' The completion delegate is created on the first event-based call and kept in the
            ' field. Every later call on this instance reuses that same delegate.
            If (Me.GetLIDOperationCompleted Is Nothing) Then
                Me.GetLIDOperationCompleted = AddressOf Me.OnGetLIDOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call finishes, it runs the delegate through
            ' the synchronization context that was current when the call started. A handler
            ' started from a UI thread therefore runs back on that thread. userState travels with
            ' the call unchanged.
            Me.InvokeAsync("GetLID", New Object() {acc, pin}, Me.GetLIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLIDOperationCompleted(ByVal arg As Object)
            ' GetLIDCompletedEvent is the backing field Visual Basic generates for the event. When
            ' nothing has subscribed, the outcome of the call is discarded, including any error.
            If (Not (Me.GetLIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as received, so a failed
                ' or cancelled call still raises the event, with Error or Cancelled set.
                RaiseEvent GetLIDCompleted(Me, New GetLIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The balance comes back as a String rather than a number. Any parsing is left to the
        ''' caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetBalance", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBalance(ByVal lid As Long) As String
            ' The single Long argument is boxed into the argument array. It is serialized as the
            ' lid child element.
            Dim results() As Object = Me.Invoke("GetBalance", New Object() {lid})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same Begin/End contract as BeginGetLID: keep the IAsyncResult and pass it to
        ''' EndGetBalance.
        ''' </summary>
        Public Function BeginGetBalance(ByVal lid As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetBalance", New Object() {lid}, callback, asyncState)
        End Function
        
        Public Function EndGetBalance(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetBalanceAsync(ByVal lid As Long)
            Me.GetBalanceAsync(lid, Nothing)
        End Sub
        
        Public Overloads Sub GetBalanceAsync(ByVal lid As Long, ByVal userState As Object)
            ' Same lazy, cached delegate as in GetLIDAsync, held in this operation's own field.
            If (Me.GetBalanceOperationCompleted Is Nothing) Then
                Me.GetBalanceOperationCompleted = AddressOf Me.OnGetBalanceOperationCompleted
            End If
            Me.InvokeAsync("GetBalance", New Object() {lid}, Me.GetBalanceOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBalanceOperationCompleted(ByVal arg As Object)
            ' With no GetBalanceCompleted subscriber, the balance or error is dropped.
            If (Not (Me.GetBalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBalanceCompleted(Me, New GetBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends lid together with the Integer ndt. The response element is deserialized into a
        ''' BetDates object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetBetDates", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBetDates(ByVal lid As Long, ByVal ndt As Integer) As BetDates
            ' Arguments are listed as lid then ndt, matching the parameter order that the wrapped
            ' style serializes.
            Dim results() As Object = Me.Invoke("GetBetDates", New Object() {lid, ndt})
            Return CType(results(0),BetDates)
        End Function
        
        Public Function BeginGetBetDates(ByVal lid As Long, ByVal ndt As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetBetDates", New Object() {lid, ndt}, callback, asyncState)
        End Function
        
        Public Function EndGetBetDates(ByVal asyncResult As System.IAsyncResult) As BetDates
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),BetDates)
        End Function
        
        Public Overloads Sub GetBetDatesAsync(ByVal lid As Long, ByVal ndt As Integer)
            ' The two-argument overload only forwards to the three-argument one with userState set
            ' to Nothing.
            Me.GetBetDatesAsync(lid, ndt, Nothing)
        End Sub
        
        Public Overloads Sub GetBetDatesAsync(ByVal lid As Long, ByVal ndt As Integer, ByVal userState As Object)
            If (Me.GetBetDatesOperationCompleted Is Nothing) Then
                Me.GetBetDatesOperationCompleted = AddressOf Me.OnGetBetDatesOperationCompleted
            End If
            Me.InvokeAsync("GetBetDates", New Object() {lid, ndt}, Me.GetBetDatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBetDatesOperationCompleted(ByVal arg As Object)
            ' Raises GetBetDatesCompleted only when a handler is attached.
            If (Not (Me.GetBetDatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBetDatesCompleted(Me, New GetBetDatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sdt and edt are sent as plain strings. This proxy neither formats nor validates them, so
        ''' the service receives exactly the text given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetBets", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBets(ByVal lid As Long, ByVal sdt As String, ByVal edt As String) As BetList
            ' Three arguments in parameter order: lid, sdt, edt.
            Dim results() As Object = Me.Invoke("GetBets", New Object() {lid, sdt, edt})
            Return CType(results(0),BetList)
        End Function
        
        Public Function BeginGetBets(ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The state object given here is returned by the IAsyncResult and is unrelated to the
            ' userState of the event-based overloads.
            Return Me.BeginInvoke("GetBets", New Object() {lid, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndGetBets(ByVal asyncResult As System.IAsyncResult) As BetList
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),BetList)
        End Function
        
        Public Overloads Sub GetBetsAsync(ByVal lid As Long, ByVal sdt As String, ByVal edt As String)
            ' For example, GetBetsAsync(lid, sdt, edt) becomes GetBetsAsync(lid, sdt, edt,
            ' Nothing).
            Me.GetBetsAsync(lid, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetBetsAsync(ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' The cached delegate belongs to GetBets alone. Completions of different operations
            ' never share a callback.
            If (Me.GetBetsOperationCompleted Is Nothing) Then
                Me.GetBetsOperationCompleted = AddressOf Me.OnGetBetsOperationCompleted
            End If
            Me.InvokeAsync("GetBets", New Object() {lid, sdt, edt}, Me.GetBetsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBetsOperationCompleted(ByVal arg As Object)
            ' Without a GetBetsCompleted handler, the returned BetList is discarded.
            If (Not (Me.GetBetsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBetsCompleted(Me, New GetBetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' abet is passed through as an opaque string. The service's reply is deserialized into a
        ''' BetReply object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/PlaceBet", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PlaceBet(ByVal lid As Long, ByVal abet As String) As BetReply
            ' Like the other calls, this one sends a request each time it runs. Nothing here
            ' detects or prevents the same bet being sent twice.
            Dim results() As Object = Me.Invoke("PlaceBet", New Object() {lid, abet})
            Return CType(results(0),BetReply)
        End Function
        
        Public Function BeginPlaceBet(ByVal lid As Long, ByVal abet As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin/End variant of PlaceBet. EndPlaceBet must be called with the returned
            ' IAsyncResult to get the BetReply or the error.
            Return Me.BeginInvoke("PlaceBet", New Object() {lid, abet}, callback, asyncState)
        End Function
        
        Public Function EndPlaceBet(ByVal asyncResult As System.IAsyncResult) As BetReply
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),BetReply)
        End Function
        
        Public Overloads Sub PlaceBetAsync(ByVal lid As Long, ByVal abet As String)
            Me.PlaceBetAsync(lid, abet, Nothing)
        End Sub
        
        Public Overloads Sub PlaceBetAsync(ByVal lid As Long, ByVal abet As String, ByVal userState As Object)
            ' Same lazy delegate caching as the other operations, using
            ' PlaceBetOperationCompleted.
            If (Me.PlaceBetOperationCompleted Is Nothing) Then
                Me.PlaceBetOperationCompleted = AddressOf Me.OnPlaceBetOperationCompleted
            End If
            Me.InvokeAsync("PlaceBet", New Object() {lid, abet}, Me.PlaceBetOperationCompleted, userState)
        End Sub
        
        Private Sub OnPlaceBetOperationCompleted(ByVal arg As Object)
            ' With no PlaceBetCompleted handler, the reply and any error are lost.
            If (Not (Me.PlaceBetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PlaceBetCompleted(Me, New PlaceBetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the others, this operation is keyed by a Long named ldx and takes five arguments.
        ''' The Boolean iCancel is serialized as an XML boolean, and the reply is read as a
        ''' transactioninfo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetBetStatus", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBetStatus(ByVal ldx As Long, ByVal vns As String, ByVal dat As String, ByVal ser As String, ByVal iCancel As Boolean) As transactioninfo
            ' Argument order ldx, vns, dat, ser, iCancel must match the declaration, because
            ' wrapped style names and orders the request elements from it.
            Dim results() As Object = Me.Invoke("GetBetStatus", New Object() {ldx, vns, dat, ser, iCancel})
            Return CType(results(0),transactioninfo)
        End Function
        
        Public Function BeginGetBetStatus(ByVal ldx As Long, ByVal vns As String, ByVal dat As String, ByVal ser As String, ByVal iCancel As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five arguments as the blocking call, followed by the callback and the state
            ' object.
            Return Me.BeginInvoke("GetBetStatus", New Object() {ldx, vns, dat, ser, iCancel}, callback, asyncState)
        End Function
        
        Public Function EndGetBetStatus(ByVal asyncResult As System.IAsyncResult) As transactioninfo
            ' EndInvoke rethrows any error from the request before the cast is reached.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),transactioninfo)
        End Function
        
        Public Overloads Sub GetBetStatusAsync(ByVal ldx As Long, ByVal vns As String, ByVal dat As String, ByVal ser As String, ByVal iCancel As Boolean)
            ' Forwards with userState set to Nothing.
            Me.GetBetStatusAsync(ldx, vns, dat, ser, iCancel, Nothing)
        End Sub
        
        Public Overloads Sub GetBetStatusAsync(ByVal ldx As Long, ByVal vns As String, ByVal dat As String, ByVal ser As String, ByVal iCancel As Boolean, ByVal userState As Object)
            If (Me.GetBetStatusOperationCompleted Is Nothing) Then
                ' First event-based GetBetStatus call on this instance creates and caches the
                ' completion delegate.
                Me.GetBetStatusOperationCompleted = AddressOf Me.OnGetBetStatusOperationCompleted
            End If
            ' The delegate runs on the synchronization context captured when this call started, as
            ' with every other InvokeAsync call in this class.
            Me.InvokeAsync("GetBetStatus", New Object() {ldx, vns, dat, ser, iCancel}, Me.GetBetStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBetStatusOperationCompleted(ByVal arg As Object)
            ' GetBetStatusCompletedEvent is the generated backing field, and it is Nothing until a
            ' handler is attached.
            If (Not (Me.GetBetStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the framework result so that subscribers receive transactioninfo-specific
                ' event arguments, with Error, Cancelled and UserState passed through unchanged.
                RaiseEvent GetBetStatusCompleted(Me, New GetBetStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
