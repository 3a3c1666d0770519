' Wraps a set of remote SOAP operations as client-side calls, each in three forms that send the
' same request: a blocking call, a Begin/End pair, and an event-based Async overload pair. Every
' form packs its arguments into an object array in declaration order and passes it, with the
' operation name string, to the base protocol class, which serializes the request, sends it and
' hands back the decoded values with the return value at index 0. The Async forms create one
' completion delegate per operation the first time they run and keep it in an instance field. That
' delegate's handler repackages the base class's completion data into a typed argument object and
' raises the matching Completed event. A Begin call must be paired with the End call of the same
' operation, given the IAsyncResult it returned.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTracks", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTracks(ByVal lid As Long) As Tracks
            ' Invoke looks up this method by the name string to read its SOAP attribute, so the
            ' string must stay equal to the method's own name. The Wrapped, literal style also
            ' turns each parameter name into an element name in the request body, so renaming lid
            ' changes what the server receives. A SOAP fault or transport failure surfaces here as
            ' an exception, and no value is returned.
            Dim results() As Object = Me.Invoke("GetTracks", New Object() {lid})
            ' The decoded array holds the operation's return value at index 0, and this operation
            ' has no out parameters after it. If the reply carries no value, CType of Nothing
            ' yields Nothing, so callers must allow for a Nothing Tracks.
            Return CType(results(0),Tracks)
        End Function
        
        '''<remarks/>
        Public Function BeginGetTracks(ByVal lid As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns at once. The callback, if
            ' given, runs when the request completes, and asyncState comes back unchanged as the
            ' AsyncState of the returned IAsyncResult.
            Return Me.BeginInvoke("GetTracks", New Object() {lid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetTracks(ByVal asyncResult As System.IAsyncResult) As Tracks
            ' Must receive the IAsyncResult that BeginGetTracks returned. It waits until that
            ' request finishes and rethrows any fault or transport error, so errors on this path
            ' appear here rather than being passed to the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Applies the same index 0 conversion as the blocking form, so both paths give callers
            ' an identical Tracks value for the same reply.
            Return CType(results(0),Tracks)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTracksAsync(ByVal lid As Long)
            ' Delegates to the two-argument overload with no user state, so handlers see UserState
            ' as Nothing and cannot tell concurrent GetTracks calls apart by it.
            Me.GetTracksAsync(lid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTracksAsync(ByVal lid As Long, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and reused after
            ' that, so repeated calls do not each allocate a new delegate.
            If (Me.GetTracksOperationCompleted Is Nothing) Then
                Me.GetTracksOperationCompleted = AddressOf Me.OnGetTracksOperationCompleted
            End If
            ' Unlike BeginGetTracks, completion is reported through the GetTracksCompleted event.
            ' The base class delivers it through the synchronization context captured at this
            ' call, so in a UI application the handler runs on the thread that started the call. A
            ' userState already used by another outstanding call is rejected with an exception, so
            ' concurrent calls need distinct state objects.
            Me.InvokeAsync("GetTracks", New Object() {lid}, Me.GetTracksOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion data as Object. It runs once the response has been
        ''' decoded, or once the call has failed or been cancelled.
        ''' </summary>
        Private Sub OnGetTracksOperationCompleted(ByVal arg As Object)
            ' GetTracksCompletedEvent is the delegate behind the GetTracksCompleted event and is
            ' Nothing while no handler is attached. In that case the typed arguments are never
            ' built, and the outcome, including any error it carries, goes unreported.
            If (Not (Me.GetTracksCompletedEvent) Is Nothing) Then
                ' The argument is an InvokeCompletedEventArgs. Its Results array holds the Tracks
                ' value at index 0 when the call succeeded, and Error and Cancelled report the
                ' other two outcomes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four parts are forwarded as received. A handler should therefore check Error
                ' and Cancelled before using the result, and UserState is the object that was
                ' passed to GetTracksAsync.
                RaiseEvent GetTracksCompleted(Me, New GetTracksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetRaces", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRaces(ByVal tid As String) As Races
            ' Same request shape as GetTracks, but keyed by the String tid instead of a Long, so
            ' the argument is written as a text element named tid.
            Dim results() As Object = Me.Invoke("GetRaces", New Object() {tid})
            ' A missing value converts to Nothing rather than to an empty Races, so callers that
            ' iterate the result must test for Nothing first.
            Return CType(results(0),Races)
        End Function
        
        '''<remarks/>
        Public Function BeginGetRaces(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin/End pairs for different operations are not interchangeable. The IAsyncResult
            ' from BeginGetRaces must go to EndGetRaces, which converts its index 0 to Races.
            Return Me.BeginInvoke("GetRaces", New Object() {tid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetRaces(ByVal asyncResult As System.IAsyncResult) As Races
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Waits if the request has not finished yet, so calling this straight after
            ' BeginGetRaces behaves like the blocking GetRaces.
            Return CType(results(0),Races)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRacesAsync(ByVal tid As String)
            ' With no state object, several outstanding GetRacesAsync calls can only be told apart
            ' by the order of their events, which follows completion order rather than call order.
            Me.GetRacesAsync(tid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRacesAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.GetRacesOperationCompleted Is Nothing) Then
                Me.GetRacesOperationCompleted = AddressOf Me.OnGetRacesOperationCompleted
            End If
            ' Each outstanding call raises its own GetRacesCompleted event once, and only
            ' UserState links that event back to the call that caused it.
            Me.InvokeAsync("GetRaces", New Object() {tid}, Me.GetRacesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRacesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRacesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetRacesCompletedEventArgs wraps the same result array, and its Races value
                ' comes from index 0.
                RaiseEvent GetRacesCompleted(Me, New GetRacesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetScratches", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetScratches(ByVal tid As String, ByVal r1 As Integer, ByVal r2 As Integer) As Races
            ' Arguments go in the order tid, r1, r2. For example, GetScratches("A", 3, 5) sends
            ' the array {"A", 3, 5}. Because r1 and r2 are both Integer, swapped arguments at a
            ' call site still compile. The reply uses the same Races type that GetRaces returns.
            Dim results() As Object = Me.Invoke("GetScratches", New Object() {tid, r1, r2})
            Return CType(results(0),Races)
        End Function
        
        
        ''' <summary>
        ''' The three call arguments come before callback and asyncState, and the array built here
        ''' must match the one in GetScratches so that both paths send the same request.
        ''' </summary>
        Public Function BeginGetScratches(ByVal tid As String, ByVal r1 As Integer, ByVal r2 As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetScratches", New Object() {tid, r1, r2}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts to Races, the same type EndGetRaces returns, so one piece of handling code can
        ''' serve either operation's result.
        ''' </summary>
        Public Function EndGetScratches(ByVal asyncResult As System.IAsyncResult) As Races
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Races)
        End Function
        
        ''' <summary>
        ''' Passes r1 and r2 through in the same positions, with Nothing as the state object.
        ''' </summary>
        Public Overloads Sub GetScratchesAsync(ByVal tid As String, ByVal r1 As Integer, ByVal r2 As Integer)
            Me.GetScratchesAsync(tid, r1, r2, Nothing)
        End Sub
        
        ''' <summary>
        ''' The cached delegate here is the GetScratches one. A completion from this call therefore
        ''' raises GetScratchesCompleted and never GetRacesCompleted, even though both carry Races.
        ''' </summary>
        Public Overloads Sub GetScratchesAsync(ByVal tid As String, ByVal r1 As Integer, ByVal r2 As Integer, ByVal userState As Object)
            If (Me.GetScratchesOperationCompleted Is Nothing) Then
                Me.GetScratchesOperationCompleted = AddressOf Me.OnGetScratchesOperationCompleted
            End If
            Me.InvokeAsync("GetScratches", New Object() {tid, r1, r2}, Me.GetScratchesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Has the same structure as the other completion handlers; only the event it raises and
        ''' the argument type it builds differ.
        ''' </summary>
        Private Sub OnGetScratchesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetScratchesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments receive the untouched Results array, so the Races value
                ' stays at index 0.
                RaiseEvent GetScratchesCompleted(Me, New GetScratchesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the two-element array {tid, rac}, with tid as text and rac as a 32-bit integer,
        ''' and converts the reply to Runners.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetRunners", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRunners(ByVal tid As String, ByVal rac As Integer) As Runners
            Dim results() As Object = Me.Invoke("GetRunners", New Object() {tid, rac})
            Return CType(results(0),Runners)
        End Function
        
        ''' <summary>
        ''' Packs the same two values as GetRunners, so a request started here is identical on the
        ''' wire to the blocking one.
        ''' </summary>
        Public Function BeginGetRunners(ByVal tid As String, ByVal rac As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetRunners", New Object() {tid, rac}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts index 0 to Runners after waiting for the request started by BeginGetRunners.
        ''' </summary>
        Public Function EndGetRunners(ByVal asyncResult As System.IAsyncResult) As Runners
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Runners)
        End Function
        
        ''' <summary>
        ''' Keeps tid and rac in the same order and adds Nothing as the state object.
        ''' </summary>
        Public Overloads Sub GetRunnersAsync(ByVal tid As String, ByVal rac As Integer)
            Me.GetRunnersAsync(tid, rac, Nothing)
        End Sub
        
        ''' <summary>
        ''' On the first call, stores the delegate for OnGetRunnersOperationCompleted, which every
        ''' later GetRunners completion goes through.
        ''' </summary>
        Public Overloads Sub GetRunnersAsync(ByVal tid As String, ByVal rac As Integer, ByVal userState As Object)
            If (Me.GetRunnersOperationCompleted Is Nothing) Then
                Me.GetRunnersOperationCompleted = AddressOf Me.OnGetRunnersOperationCompleted
            End If
            Me.InvokeAsync("GetRunners", New Object() {tid, rac}, Me.GetRunnersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetRunnersCompleted only when a handler is attached; otherwise the decoded
        ''' Runners value is discarded.
        ''' </summary>
        Private Sub OnGetRunnersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRunnersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRunnersCompleted(Me, New GetRunnersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes tid, rac and pst and returns a plain String rather than a typed object, so any
        ''' structure inside the reply is left for the caller to interpret.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetRunner", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRunner(ByVal tid As String, ByVal rac As Integer, ByVal pst As Integer) As String
            Dim results() As Object = Me.Invoke("GetRunner", New Object() {tid, rac, pst})
            ' A missing reply value converts to Nothing, so string methods called on the result
            ' need a Nothing check first.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Puts pst third in the array, after tid and rac, matching the blocking form.
        ''' </summary>
        Public Function BeginGetRunner(ByVal tid As String, ByVal rac As Integer, ByVal pst As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetRunner", New Object() {tid, rac, pst}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the same String conversion as GetRunner once the request from BeginGetRunner has
        ''' finished.
        ''' </summary>
        Public Function EndGetRunner(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all three arguments with no state object.
        ''' </summary>
        Public Overloads Sub GetRunnerAsync(ByVal tid As String, ByVal rac As Integer, ByVal pst As Integer)
            Me.GetRunnerAsync(tid, rac, pst, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the three-element array {tid, rac, pst}. For example, rac 2 and pst 7 give {tid,
        ''' 2, 7}.
        ''' </summary>
        Public Overloads Sub GetRunnerAsync(ByVal tid As String, ByVal rac As Integer, ByVal pst As Integer, ByVal userState As Object)
            If (Me.GetRunnerOperationCompleted Is Nothing) Then
                Me.GetRunnerOperationCompleted = AddressOf Me.OnGetRunnerOperationCompleted
            End If
            Me.InvokeAsync("GetRunner", New Object() {tid, rac, pst}, Me.GetRunnerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Repackages the completion data so that GetRunnerCompleted handlers receive the String
        ''' reply through GetRunnerCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetRunnerOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRunnerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRunnerCompleted(Me, New GetRunnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only tid and returns a Tote, using the same single-element argument array as
        ''' GetRaces.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTote", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTote(ByVal tid As String) As Tote
            Dim results() As Object = Me.Invoke("GetTote", New Object() {tid})
            Return CType(results(0),Tote)
        End Function
        
        ''' <summary>
        ''' Builds the one-element array {tid} before the callback and state arguments.
        ''' </summary>
        Public Function BeginGetTote(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTote", New Object() {tid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts index 0 to Tote and yields Nothing if the reply carried no value.
        ''' </summary>
        Public Function EndGetTote(ByVal asyncResult As System.IAsyncResult) As Tote
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Tote)
        End Function
        
        Public Overloads Sub GetToteAsync(ByVal tid As String)
            Me.GetToteAsync(tid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the GetTote completion delegate on first use, then starts the request with the
        ''' caller's state object.
        ''' </summary>
        Public Overloads Sub GetToteAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.GetToteOperationCompleted Is Nothing) Then
                Me.GetToteOperationCompleted = AddressOf Me.OnGetToteOperationCompleted
            End If
            Me.InvokeAsync("GetTote", New Object() {tid}, Me.GetToteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the result, error, cancellation flag and user state to GetToteCompleted
        ''' handlers.
        ''' </summary>
        Private Sub OnGetToteOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetToteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetToteCompleted(Me, New GetToteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by the Long lid, like GetTracks and GetJobRecord. A Long is written as a 64-bit
        ''' integer, so a value such as 3000000000, which is above Integer.MaxValue 2147483647,
        ''' passes through without narrowing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTerminalRecord", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTerminalRecord(ByVal lid As Long) As Terminal
            Dim results() As Object = Me.Invoke("GetTerminalRecord", New Object() {lid})
            Return CType(results(0),Terminal)
        End Function
        
        ''' <summary>
        ''' Wraps lid alone in the argument array, so the boxed value keeps its Long type on the
        ''' wire.
        ''' </summary>
        Public Function BeginGetTerminalRecord(ByVal lid As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTerminalRecord", New Object() {lid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts index 0 to Terminal after waiting for completion.
        ''' </summary>
        Public Function EndGetTerminalRecord(ByVal asyncResult As System.IAsyncResult) As Terminal
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Terminal)
        End Function
        
        Public Overloads Sub GetTerminalRecordAsync(ByVal lid As Long)
            Me.GetTerminalRecordAsync(lid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps one delegate for all GetTerminalRecord completions on this instance.
        ''' </summary>
        Public Overloads Sub GetTerminalRecordAsync(ByVal lid As Long, ByVal userState As Object)
            If (Me.GetTerminalRecordOperationCompleted Is Nothing) Then
                Me.GetTerminalRecordOperationCompleted = AddressOf Me.OnGetTerminalRecordOperationCompleted
            End If
            Me.InvokeAsync("GetTerminalRecord", New Object() {lid}, Me.GetTerminalRecordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetTerminalRecordCompleted with the Terminal result at index 0 of the forwarded
        ''' Results array.
        ''' </summary>
        Private Sub OnGetTerminalRecordOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTerminalRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTerminalRecordCompleted(Me, New GetTerminalRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments. New Object(-1) {} declares an array whose upper bound is -1, giving
        ''' length -1 + 1 = 0, so the request body holds only the operation's wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetPools", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPools() As Pools
            ' An empty array rather than Nothing is passed, so the base class receives a valid,
            ' zero-length argument list.
            Dim results() As Object = Me.Invoke("GetPools", New Object(-1) {})
            Return CType(results(0),Pools)
        End Function
        
        Public Function BeginGetPools(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Passes the same empty array, so the request started here matches the blocking
            ' GetPools.
            Return Me.BeginInvoke("GetPools", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts index 0 to Pools.
        ''' </summary>
        Public Function EndGetPools(ByVal asyncResult As System.IAsyncResult) As Pools
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Pools)
        End Function
        
        Public Overloads Sub GetPoolsAsync()
            Me.GetPoolsAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the only parameter here, so GetPoolsAsync() and GetPoolsAsync(Nothing)
        ''' start exactly the same call.
        ''' </summary>
        Public Overloads Sub GetPoolsAsync(ByVal userState As Object)
            If (Me.GetPoolsOperationCompleted Is Nothing) Then
                Me.GetPoolsOperationCompleted = AddressOf Me.OnGetPoolsOperationCompleted
            End If
            Me.InvokeAsync("GetPools", New Object(-1) {}, Me.GetPoolsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetPoolsCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetPoolsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPoolsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPoolsCompleted(Me, New GetPoolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by lid and returns a JobInfo, built from index 0 of the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetJobRecord", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobRecord(ByVal lid As Long) As JobInfo
            Dim results() As Object = Me.Invoke("GetJobRecord", New Object() {lid})
            Return CType(results(0),JobInfo)
        End Function
        
        ''' <summary>
        ''' Packs lid as the only element, matching GetJobRecord.
        ''' </summary>
        Public Function BeginGetJobRecord(ByVal lid As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetJobRecord", New Object() {lid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts to JobInfo, giving Nothing when the reply has no value.
        ''' </summary>
        Public Function EndGetJobRecord(ByVal asyncResult As System.IAsyncResult) As JobInfo
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),JobInfo)
        End Function
        
        Public Overloads Sub GetJobRecordAsync(ByVal lid As Long)
            Me.GetJobRecordAsync(lid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request with the cached GetJobRecord completion delegate.
        ''' </summary>
        Public Overloads Sub GetJobRecordAsync(ByVal lid As Long, ByVal userState As Object)
            If (Me.GetJobRecordOperationCompleted Is Nothing) Then
                Me.GetJobRecordOperationCompleted = AddressOf Me.OnGetJobRecordOperationCompleted
            End If
            Me.InvokeAsync("GetJobRecord", New Object() {lid}, Me.GetJobRecordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome to GetJobRecordCompleted handlers.
        ''' </summary>
        Private Sub OnGetJobRecordOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJobRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobRecordCompleted(Me, New GetJobRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns whatever String the service sends back for lid. This proxy gives that text no
        ''' meaning of its own.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ClearJobRecord", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClearJobRecord(ByVal lid As Long) As String
            Dim results() As Object = Me.Invoke("ClearJobRecord", New Object() {lid})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Sends the same single lid argument as ClearJobRecord.
        ''' </summary>
        Public Function BeginClearJobRecord(ByVal lid As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ClearJobRecord", New Object() {lid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts the reply to String once the request has finished.
        ''' </summary>
        Public Function EndClearJobRecord(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ClearJobRecordAsync(ByVal lid As Long)
            Me.ClearJobRecordAsync(lid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reports completion through ClearJobRecordCompleted, with the caller's state object
        ''' attached.
        ''' </summary>
        Public Overloads Sub ClearJobRecordAsync(ByVal lid As Long, ByVal userState As Object)
            If (Me.ClearJobRecordOperationCompleted Is Nothing) Then
                Me.ClearJobRecordOperationCompleted = AddressOf Me.OnClearJobRecordOperationCompleted
            End If
            Me.InvokeAsync("ClearJobRecord", New Object() {lid}, Me.ClearJobRecordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the String reply at index 0 of Results through
        ''' ClearJobRecordCompletedEventArgs.
        ''' </summary>
        Private Sub OnClearJobRecordOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClearJobRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ClearJobRecordCompleted(Me, New ClearJobRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends lid then n as {lid, n}. Because n is an Integer, only values from -2147483648 to
        ''' 2147483647 can be passed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetTerminalFlag", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetTerminalFlag(ByVal lid As Long, ByVal n As Integer) As String
            Dim results() As Object = Me.Invoke("SetTerminalFlag", New Object() {lid, n})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Puts n after lid in the array, in the same order as the blocking form.
        ''' </summary>
        Public Function BeginSetTerminalFlag(ByVal lid As Long, ByVal n As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetTerminalFlag", New Object() {lid, n}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts index 0 to String, or Nothing if the reply was empty.
        ''' </summary>
        Public Function EndSetTerminalFlag(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SetTerminalFlagAsync(ByVal lid As Long, ByVal n As Integer)
            Me.SetTerminalFlagAsync(lid, n, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request and reports through SetTerminalFlagCompleted.
        ''' </summary>
        Public Overloads Sub SetTerminalFlagAsync(ByVal lid As Long, ByVal n As Integer, ByVal userState As Object)
            If (Me.SetTerminalFlagOperationCompleted Is Nothing) Then
                Me.SetTerminalFlagOperationCompleted = AddressOf Me.OnSetTerminalFlagOperationCompleted
            End If
            Me.InvokeAsync("SetTerminalFlag", New Object() {lid, n}, Me.SetTerminalFlagOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome to SetTerminalFlagCompleted handlers if any are attached.
        ''' </summary>
        Private Sub OnSetTerminalFlagOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetTerminalFlagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetTerminalFlagCompleted(Me, New SetTerminalFlagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' cash is a Double and is written as an XML double. A decimal amount such as 0.1 therefore
        ''' travels as its nearest binary value rather than exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetCash", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetCash(ByVal lid As Long, ByVal cash As Double) As String
            Dim results() As Object = Me.Invoke("SetCash", New Object() {lid, cash})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Boxes cash as a Double in the second position, after lid.
        ''' </summary>
        Public Function BeginSetCash(ByVal lid As Long, ByVal cash As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetCash", New Object() {lid, cash}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts the reply to String.
        ''' </summary>
        Public Function EndSetCash(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SetCashAsync(ByVal lid As Long, ByVal cash As Double)
            Me.SetCashAsync(lid, cash, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds {lid, cash} and raises SetCashCompleted when the call finishes.
        ''' </summary>
        Public Overloads Sub SetCashAsync(ByVal lid As Long, ByVal cash As Double, ByVal userState As Object)
            If (Me.SetCashOperationCompleted Is Nothing) Then
                Me.SetCashOperationCompleted = AddressOf Me.OnSetCashOperationCompleted
            End If
            Me.InvokeAsync("SetCash", New Object() {lid, cash}, Me.SetCashOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome to SetCashCompleted handlers.
        ''' </summary>
        Private Sub OnSetCashOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetCashCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetCashCompleted(Me, New SetCashCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet rather than a typed class, so its tables and columns are only known at
        ''' run time and must be looked up by name. It takes no arguments, like GetPools.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetCmyRecord", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCmyRecord() As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetCmyRecord", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the empty argument array, so the request matches GetCmyRecord.
        ''' </summary>
        Public Function BeginGetCmyRecord(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCmyRecord", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts index 0 to DataSet.
        ''' </summary>
        Public Function EndGetCmyRecord(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetCmyRecordAsync()
            Me.GetCmyRecordAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the parameterless request with the cached GetCmyRecord delegate.
        ''' </summary>
        Public Overloads Sub GetCmyRecordAsync(ByVal userState As Object)
            If (Me.GetCmyRecordOperationCompleted Is Nothing) Then
                Me.GetCmyRecordOperationCompleted = AddressOf Me.OnGetCmyRecordOperationCompleted
            End If
            Me.InvokeAsync("GetCmyRecord", New Object(-1) {}, Me.GetCmyRecordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the DataSet result through GetCmyRecordCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetCmyRecordOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCmyRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCmyRecordCompleted(Me, New GetCmyRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet, like GetCmyRecord, but sends the String org as its only argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetOrgRecord", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOrgRecord(ByVal org As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetOrgRecord", New Object() {org})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Wraps org alone in the argument array.
        ''' </summary>
        Public Function BeginGetOrgRecord(ByVal org As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetOrgRecord", New Object() {org}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts index 0 to DataSet.
        ''' </summary>
        Public Function EndGetOrgRecord(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetOrgRecordAsync(ByVal org As String)
            Me.GetOrgRecordAsync(org, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reports completion through GetOrgRecordCompleted.
        ''' </summary>
        Public Overloads Sub GetOrgRecordAsync(ByVal org As String, ByVal userState As Object)
            If (Me.GetOrgRecordOperationCompleted Is Nothing) Then
                Me.GetOrgRecordOperationCompleted = AddressOf Me.OnGetOrgRecordOperationCompleted
            End If
            Me.InvokeAsync("GetOrgRecord", New Object() {org}, Me.GetOrgRecordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome to GetOrgRecordCompleted handlers.
        ''' </summary>
        Private Sub OnGetOrgRecordOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOrgRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOrgRecordCompleted(Me, New GetOrgRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another parameterless operation; it sends the empty array and converts the reply to
        ''' VideoList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetVideoList", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVideoList() As VideoList
            Dim results() As Object = Me.Invoke("GetVideoList", New Object(-1) {})
            Return CType(results(0),VideoList)
        End Function
        
        ''' <summary>
        ''' Uses the same zero-length array as the blocking call.
        ''' </summary>
        Public Function BeginGetVideoList(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetVideoList", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts index 0 to VideoList.
        ''' </summary>
        Public Function EndGetVideoList(ByVal asyncResult As System.IAsyncResult) As VideoList
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),VideoList)
        End Function
        
        Public Overloads Sub GetVideoListAsync()
            Me.GetVideoListAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request with the cached GetVideoList delegate.
        ''' </summary>
        Public Overloads Sub GetVideoListAsync(ByVal userState As Object)
            If (Me.GetVideoListOperationCompleted Is Nothing) Then
                Me.GetVideoListOperationCompleted = AddressOf Me.OnGetVideoListOperationCompleted
            End If
            Me.InvokeAsync("GetVideoList", New Object(-1) {}, Me.GetVideoListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome to GetVideoListCompleted handlers.
        ''' </summary>
        Private Sub OnGetVideoListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVideoListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVideoListCompleted(Me, New GetVideoListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes four arguments in the order ext, tid, dat, rac. For example, GetFilePath("x", "T",
        ''' "d", 2) sends {"x", "T", "d", 2}. dat is a String, so its format is whatever the caller
        ''' supplies and is not checked here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetFilePath", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFilePath(ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer) As FilePath
            Dim results() As Object = Me.Invoke("GetFilePath", New Object() {ext, tid, dat, rac})
            Return CType(results(0),FilePath)
        End Function
        
        ''' <summary>
        ''' Builds the same four-element array before the callback and state arguments.
        ''' </summary>
        Public Function BeginGetFilePath(ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetFilePath", New Object() {ext, tid, dat, rac}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts index 0 to FilePath.
        ''' </summary>
        Public Function EndGetFilePath(ByVal asyncResult As System.IAsyncResult) As FilePath
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),FilePath)
        End Function
        
        
        '''<remarks/>
        Public Overloads Sub GetFilePathAsync(ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer)
            ' Forwards all four arguments with no state object.
            Me.GetFilePathAsync(ext, tid, dat, rac, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFilePathAsync(ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal userState As Object)
            ' Creates the GetFilePath completion delegate on first use.
            If (Me.GetFilePathOperationCompleted Is Nothing) Then
                Me.GetFilePathOperationCompleted = AddressOf Me.OnGetFilePathOperationCompleted
            End If
            Me.InvokeAsync("GetFilePath", New Object() {ext, tid, dat, rac}, Me.GetFilePathOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome to GetFilePathCompleted handlers.
        ''' </summary>
        Private Sub OnGetFilePathOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFilePathCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFilePathCompleted(Me, New GetFilePathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetRaceResult", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRaceResult(ByVal tid As String, ByVal dat As String, ByVal rac As Integer) As RaceResult
            ' Takes tid, dat and rac, the same values GetFilePath sends after ext and in the same
            ' order, and converts the reply to RaceResult.
            Dim results() As Object = Me.Invoke("GetRaceResult", New Object() {tid, dat, rac})
            Return CType(results(0),RaceResult)
        End Function
        
        '''<remarks/>
        Public Function BeginGetRaceResult(ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the three-element array {tid, dat, rac}, matching the blocking form.
            Return Me.BeginInvoke("GetRaceResult", New Object() {tid, dat, rac}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetRaceResult(ByVal asyncResult As System.IAsyncResult) As RaceResult
            ' Converts index 0 to RaceResult.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),RaceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRaceResultAsync(ByVal tid As String, ByVal dat As String, ByVal rac As Integer)
            Me.GetRaceResultAsync(tid, dat, rac, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRaceResultAsync(ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal userState As Object)
            If (Me.GetRaceResultOperationCompleted Is Nothing) Then
                Me.GetRaceResultOperationCompleted = AddressOf Me.OnGetRaceResultOperationCompleted
            End If
            ' Starts the request and reports through GetRaceResultCompleted.
            Me.InvokeAsync("GetRaceResult", New Object() {tid, dat, rac}, Me.GetRaceResultOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome to GetRaceResultCompleted handlers.
        ''' </summary>
        Private Sub OnGetRaceResultOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRaceResultCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRaceResultCompleted(Me, New GetRaceResultCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetRaceProgram", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRaceProgram(ByVal tid As String, ByVal rac As Integer) As RaceProgram
            ' Takes tid and rac, like GetRunners, but returns a RaceProgram.
            Dim results() As Object = Me.Invoke("GetRaceProgram", New Object() {tid, rac})
            Return CType(results(0),RaceProgram)
        End Function
        
        '''<remarks/>
        Public Function BeginGetRaceProgram(ByVal tid As String, ByVal rac As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Packs {tid, rac} in the same order as GetRaceProgram.
            Return Me.BeginInvoke("GetRaceProgram", New Object() {tid, rac}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetRaceProgram(ByVal asyncResult As System.IAsyncResult) As RaceProgram
            ' Converts index 0 to RaceProgram.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),RaceProgram)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRaceProgramAsync(ByVal tid As String, ByVal rac As Integer)
            Me.GetRaceProgramAsync(tid, rac, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRaceProgramAsync(ByVal tid As String, ByVal rac As Integer, ByVal userState As Object)
            If (Me.GetRaceProgramOperationCompleted Is Nothing) Then
                Me.GetRaceProgramOperationCompleted = AddressOf Me.OnGetRaceProgramOperationCompleted
            End If
            ' Starts the request with the cached GetRaceProgram delegate and the caller's state
            ' object.
            Me.InvokeAsync("GetRaceProgram", New Object() {tid, rac}, Me.GetRaceProgramOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the RaceProgram result and outcome flags to GetRaceProgramCompleted handlers.
        ''' </summary>
        Private Sub OnGetRaceProgramOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRaceProgramCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRaceProgramCompleted(Me, New GetRaceProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
