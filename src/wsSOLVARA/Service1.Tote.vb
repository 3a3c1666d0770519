' Wraps eleven SOAP operations of a remote service as methods on the Service1 client. Each one
' sends a ToteID plus some race data and returns the service's string reply. Every operation has
' three calling styles over the same wire call: a blocking method built on Invoke, a Begin/End
' pair built on BeginInvoke and EndInvoke, and two event-based Async overloads built on
' InvokeAsync. The Async path caches one completion delegate per operation on first use, and a
' private handler turns the finished call into the matching Completed event. Each style finds its
' operation by the method-name string it passes, so those strings must equal the attributed method
' names.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/initializeGameServer", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function initializeGameServer(ByVal ToteID As String) As String
            ' Invoke blocks until the reply arrives. The string names the attributed method on
            ' this class, whose SOAP action and namespaces shape the request. The object array
            ' fills that method's parameters by position, one element per parameter in declaration
            ' order. A SOAP fault or transport failure is thrown here as an exception, not
            ' returned.
            Dim results() As Object = Me.Invoke("initializeGameServer", New Object() {ToteID})
            ' In the wrapped literal style, the reply's return value is the first element of the
            ' results array. CType converts it to String, and a Nothing in that slot stays
            ' Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegininitializeGameServer(ByVal ToteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns the IAsyncResult that must
            ' later go to EndinitializeGameServer. The callback runs once the call finishes.
            ' asyncState rides on the IAsyncResult for the caller's own use.
            Return Me.BeginInvoke("initializeGameServer", New Object() {ToteID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndinitializeGameServer(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call is still running and rethrows any error the request met.
            ' A failure started by the Begin call therefore appears here, not in
            ' BegininitializeGameServer.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the reply exactly like the blocking version, so both styles give the same
            ' string for the same response.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub initializeGameServerAsync(ByVal ToteID As String)
            ' This overload passes Nothing as userState, so the Completed event's UserState is
            ' Nothing and cannot tell overlapping calls apart.
            Me.initializeGameServerAsync(ToteID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub initializeGameServerAsync(ByVal ToteID As String, ByVal userState As Object)
            ' The completion delegate is created only on the first async call for this operation
            ' and kept in the field. Every later call on the same client reuses it.
            If (Me.initializeGameServerOperationCompleted Is Nothing) Then
                Me.initializeGameServerOperationCompleted = AddressOf Me.OninitializeGameServerOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call finishes, the cached delegate receives an
            ' InvokeCompletedEventArgs through the synchronization context that was current at
            ' call time, so a caller on a UI thread gets the completion on that thread.
            Me.InvokeAsync("initializeGameServer", New Object() {ToteID}, Me.initializeGameServerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The argument arrives as Object because the cached delegate has the SendOrPostCallback
        ''' shape that InvokeAsync expects.
        ''' </summary>
        Private Sub OninitializeGameServerOperationCompleted(ByVal arg As Object)
            ' initializeGameServerCompletedEvent is the event's backing delegate. When no handler
            ' is attached it is Nothing, and the args are never built.
            If (Not (Me.initializeGameServerCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync handing this callback an
                ' InvokeCompletedEventArgs; any other argument would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' args, so a handler sees a failed or cancelled call as data rather than an
                ' exception.
                RaiseEvent initializeGameServerCompleted(Me, New initializeGameServerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyProgramOpen", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyProgramOpen(ByVal ToteID As String, ByVal programName As String) As String
            ' Both parameters are strings, so their positions in the array are all that separate
            ' them. Swapping them would send the program name in the ToteID element without any
            ' error.
            Dim results() As Object = Me.Invoke("notifyProgramOpen", New Object() {ToteID, programName})
            ' Same first-element unpacking as the other blocking calls; the reply string is
            ' returned as the service sent it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnotifyProgramOpen(ByVal ToteID As String, ByVal programName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Packs the same two-element array as the blocking call. The matching End method is
            ' the only way to get the reply string or any error.
            Return Me.BeginInvoke("notifyProgramOpen", New Object() {ToteID, programName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnotifyProgramOpen(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any failure of the request begun by BeginnotifyProgramOpen, and waits if it
            ' has not finished.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub notifyProgramOpenAsync(ByVal ToteID As String, ByVal programName As String)
            ' Delegates to the full overload with a Nothing userState.
            Me.notifyProgramOpenAsync(ToteID, programName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub notifyProgramOpenAsync(ByVal ToteID As String, ByVal programName As String, ByVal userState As Object)
            ' Lazily caches the handler delegate, the same way as every other operation, so
            ' repeated calls allocate no new delegate.
            If (Me.notifyProgramOpenOperationCompleted Is Nothing) Then
                Me.notifyProgramOpenOperationCompleted = AddressOf Me.OnnotifyProgramOpenOperationCompleted
            End If
            ' Runs the request without blocking. Completion comes back through
            ' OnnotifyProgramOpenOperationCompleted.
            Me.InvokeAsync("notifyProgramOpen", New Object() {ToteID, programName}, Me.notifyProgramOpenOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the generic completion into notifyProgramOpenCompleted. It does nothing when no
        ''' handler is subscribed.
        ''' </summary>
        Private Sub OnnotifyProgramOpenOperationCompleted(ByVal arg As Object)
            If (Not (Me.notifyProgramOpenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is passed through unchanged, so a caller who passed a distinct
                ' userState per call can match each event to its request.
                RaiseEvent notifyProgramOpenCompleted(Me, New notifyProgramOpenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyCycleData", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyCycleData(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer) As String
            ' race is an Integer boxed into the array. For example, notifyCycleData("T7", "MAIN",
            ' 4) sends three wrapped elements in the order ToteID, programName, race.
            Dim results() As Object = Me.Invoke("notifyCycleData", New Object() {ToteID, programName, race})
            ' Returns the reply's first result element as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnotifyCycleData(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three-element array as the blocking call; reordering it would mismatch the
            ' parameter list that BeginInvoke looks up by name.
            Return Me.BeginInvoke("notifyCycleData", New Object() {ToteID, programName, race}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnotifyCycleData(ByVal asyncResult As System.IAsyncResult) As String
            ' Completes the pending call and surfaces its error, if any, as an exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub notifyCycleDataAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer)
            ' Forwards to the five-argument overload with userState Nothing.
            Me.notifyCycleDataAsync(ToteID, programName, race, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub notifyCycleDataAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal userState As Object)
            ' The completion delegate field is filled once per client instance and shared by every
            ' notifyCycleData async call.
            If (Me.notifyCycleDataOperationCompleted Is Nothing) Then
                Me.notifyCycleDataOperationCompleted = AddressOf Me.OnnotifyCycleDataOperationCompleted
            End If
            ' Returns immediately. OnnotifyCycleDataOperationCompleted runs later on the captured
            ' context.
            Me.InvokeAsync("notifyCycleData", New Object() {ToteID, programName, race}, Me.notifyCycleDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyCycleDataOperationCompleted(ByVal arg As Object)
            ' Skips the work entirely when notifyCycleDataCompleted has no subscribers.
            If (Not (Me.notifyCycleDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the generic results in notifyCycleDataCompletedEventArgs and raises the
                ' event with this client as sender.
                RaiseEvent notifyCycleDataCompleted(Me, New notifyCycleDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyRaceOfficial", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyRaceOfficial(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer) As String
            ' Same ToteID, programName, race signature as notifyCycleData; only the operation
            ' string and SOAP action differ, so a copy-paste edit must change both.
            Dim results() As Object = Me.Invoke("notifyRaceOfficial", New Object() {ToteID, programName, race})
            ' The reply string comes from results(0), as in every operation here.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnotifyRaceOfficial(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the request; the IAsyncResult returned must be passed to
            ' EndnotifyRaceOfficial.
            Return Me.BeginInvoke("notifyRaceOfficial", New Object() {ToteID, programName, race}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnotifyRaceOfficial(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for and completes the call, throwing here if the request failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub notifyRaceOfficialAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer)
            ' Convenience overload passing Nothing for userState.
            Me.notifyRaceOfficialAsync(ToteID, programName, race, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub notifyRaceOfficialAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal userState As Object)
            ' Caches the completion delegate on first use.
            If (Me.notifyRaceOfficialOperationCompleted Is Nothing) Then
                Me.notifyRaceOfficialOperationCompleted = AddressOf Me.OnnotifyRaceOfficialOperationCompleted
            End If
            ' Sends the three-element array asynchronously, routing completion to
            ' OnnotifyRaceOfficialOperationCompleted.
            Me.InvokeAsync("notifyRaceOfficial", New Object() {ToteID, programName, race}, Me.notifyRaceOfficialOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyRaceOfficialOperationCompleted(ByVal arg As Object)
            ' Guards against building event args when notifyRaceOfficialCompleted has no handlers.
            If (Not (Me.notifyRaceOfficialCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises notifyRaceOfficialCompleted carrying results, error, cancellation flag
                ' and the caller's userState.
                RaiseEvent notifyRaceOfficialCompleted(Me, New notifyRaceOfficialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyRunnerChange", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyRunnerChange(ByVal ToteID As String, ByVal programName As String) As String
            ' Carries only ToteID and programName, no race number, so the array has two elements.
            Dim results() As Object = Me.Invoke("notifyRunnerChange", New Object() {ToteID, programName})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnotifyRunnerChange(ByVal ToteID As String, ByVal programName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Two-element array matching notifyRunnerChange's parameters, started without
            ' blocking.
            Return Me.BeginInvoke("notifyRunnerChange", New Object() {ToteID, programName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnotifyRunnerChange(ByVal asyncResult As System.IAsyncResult) As String
            ' Finishes the pending call and returns its string reply or throws its error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub notifyRunnerChangeAsync(ByVal ToteID As String, ByVal programName As String)
            ' Forwards with a Nothing userState.
            Me.notifyRunnerChangeAsync(ToteID, programName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub notifyRunnerChangeAsync(ByVal ToteID As String, ByVal programName As String, ByVal userState As Object)
            ' First async call for this operation stores the handler delegate; later calls reuse
            ' it.
            If (Me.notifyRunnerChangeOperationCompleted Is Nothing) Then
                Me.notifyRunnerChangeOperationCompleted = AddressOf Me.OnnotifyRunnerChangeOperationCompleted
            End If
            ' Queues the request; the reply is delivered to
            ' OnnotifyRunnerChangeOperationCompleted.
            Me.InvokeAsync("notifyRunnerChange", New Object() {ToteID, programName}, Me.notifyRunnerChangeOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyRunnerChangeOperationCompleted(ByVal arg As Object)
            ' Exits quietly when no code has subscribed to notifyRunnerChangeCompleted.
            If (Not (Me.notifyRunnerChangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the completion into notifyRunnerChangeCompletedEventArgs and raises
                ' the event.
                RaiseEvent notifyRunnerChangeCompleted(Me, New notifyRunnerChangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyScratchedRunner", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyScratchedRunner(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer) As String
            ' Four parameters go in declaration order, for example {ToteID, programName, 3, 5} for
            ' race 3 and runner 5. Swapping the two Integers would compile and send the wrong race
            ' and runner.
            Dim results() As Object = Me.Invoke("notifyScratchedRunner", New Object() {ToteID, programName, race, runner})
            ' Returns the first result element converted to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnotifyScratchedRunner(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four-element array as the blocking call, plus callback and state for
            ' BeginInvoke.
            Return Me.BeginInvoke("notifyScratchedRunner", New Object() {ToteID, programName, race, runner}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnotifyScratchedRunner(ByVal asyncResult As System.IAsyncResult) As String
            ' Completes the call started by BeginnotifyScratchedRunner.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub notifyScratchedRunnerAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer)
            ' Forwards with userState Nothing.
            Me.notifyScratchedRunnerAsync(ToteID, programName, race, runner, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub notifyScratchedRunnerAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal userState As Object)
            ' Lazily creates the shared completion delegate for this operation.
            If (Me.notifyScratchedRunnerOperationCompleted Is Nothing) Then
                Me.notifyScratchedRunnerOperationCompleted = AddressOf Me.OnnotifyScratchedRunnerOperationCompleted
            End If
            ' Sends race and runner boxed in the array; completion goes to
            ' OnnotifyScratchedRunnerOperationCompleted.
            Me.InvokeAsync("notifyScratchedRunner", New Object() {ToteID, programName, race, runner}, Me.notifyScratchedRunnerOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyScratchedRunnerOperationCompleted(ByVal arg As Object)
            ' Only builds event args when notifyScratchedRunnerCompleted has a handler.
            If (Not (Me.notifyScratchedRunnerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises notifyScratchedRunnerCompleted with the call's outcome and the caller's
                ' userState.
                RaiseEvent notifyScratchedRunnerCompleted(Me, New notifyScratchedRunnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyStartBetting", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyStartBetting(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String) As String
            ' time is passed as a String and sent unchanged. This client applies no date
            ' formatting or parsing, so the caller must supply the form the service expects.
            Dim results() As Object = Me.Invoke("notifyStartBetting", New Object() {ToteID, programName, race, time})
            ' Returns the reply's first element as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnotifyStartBetting(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the same four-element request.
            Return Me.BeginInvoke("notifyStartBetting", New Object() {ToteID, programName, race, time}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnotifyStartBetting(ByVal asyncResult As System.IAsyncResult) As String
            ' Completes the call and surfaces any error as an exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub notifyStartBettingAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String)
            ' Forwards to the userState overload with Nothing.
            Me.notifyStartBettingAsync(ToteID, programName, race, time, Nothing)
        End Sub
        
        
        Public Overloads Sub notifyStartBettingAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String, ByVal userState As Object)
            ' Caches the completion delegate on first async use.
            If (Me.notifyStartBettingOperationCompleted Is Nothing) Then
                Me.notifyStartBettingOperationCompleted = AddressOf Me.OnnotifyStartBettingOperationCompleted
            End If
            ' Queues the request and routes completion to OnnotifyStartBettingOperationCompleted.
            Me.InvokeAsync("notifyStartBetting", New Object() {ToteID, programName, race, time}, Me.notifyStartBettingOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyStartBettingOperationCompleted(ByVal arg As Object)
            ' Skips raising when notifyStartBettingCompleted has no subscribers.
            If (Not (Me.notifyStartBettingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises notifyStartBettingCompleted with results, error, cancelled flag and
                ' userState.
                RaiseEvent notifyStartBettingCompleted(Me, New notifyStartBettingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter shape as notifyStartBetting, with a different operation name and SOAP
        ''' action; time is again a caller-formatted string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyStopBetting", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyStopBetting(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String) As String
            ' Blocks for the reply; the array order must match the parameter list above.
            Dim results() As Object = Me.Invoke("notifyStopBetting", New Object() {ToteID, programName, race, time})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the stop-betting request without blocking.
        ''' </summary>
        Public Function BeginnotifyStopBetting(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("notifyStopBetting", New Object() {ToteID, programName, race, time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the pending call and returns the reply string.
        ''' </summary>
        Public Function EndnotifyStopBetting(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub notifyStopBettingAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String)
            Me.notifyStopBettingAsync(ToteID, programName, race, time, Nothing)
        End Sub
        
        Public Overloads Sub notifyStopBettingAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for reuse.
            If (Me.notifyStopBettingOperationCompleted Is Nothing) Then
                Me.notifyStopBettingOperationCompleted = AddressOf Me.OnnotifyStopBettingOperationCompleted
            End If
            ' Sends asynchronously; the reply arrives at OnnotifyStopBettingOperationCompleted.
            Me.InvokeAsync("notifyStopBetting", New Object() {ToteID, programName, race, time}, Me.notifyStopBettingOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyStopBettingOperationCompleted(ByVal arg As Object)
            ' Returns without work when notifyStopBettingCompleted is unsubscribed.
            If (Not (Me.notifyStopBettingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises notifyStopBettingCompleted with the repackaged completion data.
                RaiseEvent notifyStopBettingCompleted(Me, New notifyStopBettingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation with five data parameters, mixing two Integers (race, MTP) and a
        ''' string postTime.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/updateRaceTimes", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function updateRaceTimes(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal MTP As Integer, ByVal postTime As String) As String
            ' Five elements in declaration order. For example, race 2 with MTP 10 sends {ToteID,
            ' programName, 2, 10, postTime}, and swapping race and MTP would still compile.
            Dim results() As Object = Me.Invoke("updateRaceTimes", New Object() {ToteID, programName, race, MTP, postTime})
            ' Returns the first reply element as a String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking form with the same five-element array.
        ''' </summary>
        Public Function BeginupdateRaceTimes(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal MTP As Integer, ByVal postTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("updateRaceTimes", New Object() {ToteID, programName, race, MTP, postTime}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and rethrows any failure.
        ''' </summary>
        Public Function EndupdateRaceTimes(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub updateRaceTimesAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal MTP As Integer, ByVal postTime As String)
            Me.updateRaceTimesAsync(ToteID, programName, race, MTP, postTime, Nothing)
        End Sub
        
        Public Overloads Sub updateRaceTimesAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal MTP As Integer, ByVal postTime As String, ByVal userState As Object)
            ' Caches the completion delegate on first use.
            If (Me.updateRaceTimesOperationCompleted Is Nothing) Then
                Me.updateRaceTimesOperationCompleted = AddressOf Me.OnupdateRaceTimesOperationCompleted
            End If
            ' Queues the five-element request; completion goes to
            ' OnupdateRaceTimesOperationCompleted.
            Me.InvokeAsync("updateRaceTimes", New Object() {ToteID, programName, race, MTP, postTime}, Me.updateRaceTimesOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateRaceTimesOperationCompleted(ByVal arg As Object)
            ' Skips event creation when updateRaceTimesCompleted has no handler.
            If (Not (Me.updateRaceTimesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises updateRaceTimesCompleted with the call outcome.
                RaiseEvent updateRaceTimesCompleted(Me, New updateRaceTimesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies a runner by race and runner numbers and sends status as a free-form string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyRunnerStatus", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyRunnerStatus(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal status As String) As String
            ' Array order ToteID, programName, race, runner, status must match the declaration.
            Dim results() As Object = Me.Invoke("notifyRunnerStatus", New Object() {ToteID, programName, race, runner, status})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginnotifyRunnerStatus(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same five-element request without blocking.
            Return Me.BeginInvoke("notifyRunnerStatus", New Object() {ToteID, programName, race, runner, status}, callback, asyncState)
        End Function
        
        Public Function EndnotifyRunnerStatus(ByVal asyncResult As System.IAsyncResult) As String
            ' Completes the call begun by BeginnotifyRunnerStatus.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub notifyRunnerStatusAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal status As String)
            ' Forwards with a Nothing userState.
            Me.notifyRunnerStatusAsync(ToteID, programName, race, runner, status, Nothing)
        End Sub
        
        Public Overloads Sub notifyRunnerStatusAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal status As String, ByVal userState As Object)
            ' Lazily stores the completion delegate.
            If (Me.notifyRunnerStatusOperationCompleted Is Nothing) Then
                Me.notifyRunnerStatusOperationCompleted = AddressOf Me.OnnotifyRunnerStatusOperationCompleted
            End If
            ' Sends asynchronously to be completed in OnnotifyRunnerStatusOperationCompleted.
            Me.InvokeAsync("notifyRunnerStatus", New Object() {ToteID, programName, race, runner, status}, Me.notifyRunnerStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyRunnerStatusOperationCompleted(ByVal arg As Object)
            ' Does nothing when notifyRunnerStatusCompleted has no subscribers.
            If (Not (Me.notifyRunnerStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises notifyRunnerStatusCompleted with results, error, cancelled flag and
                ' userState.
                RaiseEvent notifyRunnerStatusCompleted(Me, New notifyRunnerStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' betType is sent as a plain string; any check of its value happens on the service side,
        ''' not here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyWillPays", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyWillPays(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal betType As String) As String
            ' Four elements in declaration order; the reply string is read next.
            Dim results() As Object = Me.Invoke("notifyWillPays", New Object() {ToteID, programName, race, betType})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginnotifyWillPays(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal betType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the same request.
            Return Me.BeginInvoke("notifyWillPays", New Object() {ToteID, programName, race, betType}, callback, asyncState)
        End Function
        
        Public Function EndnotifyWillPays(ByVal asyncResult As System.IAsyncResult) As String
            ' Completes the pending call, throwing if it failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub notifyWillPaysAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal betType As String)
            ' Forwards with userState Nothing.
            Me.notifyWillPaysAsync(ToteID, programName, race, betType, Nothing)
        End Sub
        
        Public Overloads Sub notifyWillPaysAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal betType As String, ByVal userState As Object)
            ' Caches the completion delegate on first async call.
            If (Me.notifyWillPaysOperationCompleted Is Nothing) Then
                Me.notifyWillPaysOperationCompleted = AddressOf Me.OnnotifyWillPaysOperationCompleted
            End If
            ' Queues the request and routes completion to OnnotifyWillPaysOperationCompleted.
            Me.InvokeAsync("notifyWillPays", New Object() {ToteID, programName, race, betType}, Me.notifyWillPaysOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyWillPaysOperationCompleted(ByVal arg As Object)
            ' Skips raising when notifyWillPaysCompleted has no handler.
            If (Not (Me.notifyWillPaysCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises notifyWillPaysCompleted, the last of the eleven completion events, with
                ' the repackaged outcome.
                RaiseEvent notifyWillPaysCompleted(Me, New notifyWillPaysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
