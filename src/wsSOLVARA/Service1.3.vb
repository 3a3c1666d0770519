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
        ''' userState is returned in the completion event to tell calls apart. The base class keys
        ''' pending calls by it, so calls that overlap need distinct objects. Every call made with
        ''' Nothing shares one key, so a second such call while one is still pending is rejected.
        ''' </summary>
        Public Overloads Sub notifyStartBettingAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String, ByVal userState As Object)
            ' The callback delegate is created on first use and then reused for every later call
            ' of this operation.
            If (Me.notifyStartBettingOperationCompleted Is Nothing) Then
                Me.notifyStartBettingOperationCompleted = AddressOf Me.OnnotifyStartBettingOperationCompleted
            End If
            ' The array order must match the parameter list of the synchronous notifyStartBetting
            ' method, because the base class binds these values to that method's parameters by
            ' position under the operation name given here.
            Me.InvokeAsync("notifyStartBetting", New Object() {ToteID, programName, race, time}, Me.notifyStartBettingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs on the synchronization context captured when InvokeAsync was called. For a
        ''' call started from a Windows Forms UI thread, that is the UI thread, so handlers can
        ''' touch controls directly.
        ''' </summary>
        Private Sub OnnotifyStartBettingOperationCompleted(ByVal arg As Object)
            ' Not applies to the whole Is test. If no handler is attached, the reply and any error
            ' it carries are dropped without notice.
            If (Not (Me.notifyStartBettingCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs here, so this cast holds
                ' for every completion.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyStartBettingCompleted(Me, New notifyStartBettingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction and namespaces must match the service exactly. Under Wrapped, Literal
        ''' use, each parameter name becomes the XML element name, so renaming a parameter changes
        ''' the request the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyStopBetting", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyStopBetting(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String) As String
            ' This blocks until the reply arrives. A SOAP fault is thrown as an exception, not
            ' returned as a string. results(0) holds the operation's return value.
            Dim results() As Object = Me.Invoke("notifyStopBetting", New Object() {ToteID, programName, race, time})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The array must stay in the same order as in notifyStopBetting. The callback runs on a
        ''' pool thread, not on the caller's synchronization context.
        ''' </summary>
        Public Function BeginnotifyStopBetting(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("notifyStopBetting", New Object() {ToteID, programName, race, time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' asyncResult must be the value returned by the matching BeginnotifyStopBetting. A fault
        ''' or transport error raised during the call is thrown here.
        ''' </summary>
        Public Function EndnotifyStopBetting(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This passes Nothing as userState, so it cannot overlap with another pending call that
        ''' also uses Nothing.
        ''' </summary>
        Public Overloads Sub notifyStopBettingAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String)
            Me.notifyStopBettingAsync(ToteID, programName, race, time, Nothing)
        End Sub
        
        Public Overloads Sub notifyStopBettingAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String, ByVal userState As Object)
            If (Me.notifyStopBettingOperationCompleted Is Nothing) Then
                Me.notifyStopBettingOperationCompleted = AddressOf Me.OnnotifyStopBettingOperationCompleted
            End If
            ' The order is ToteID, programName, race, time, the same as in the synchronous call.
            Me.InvokeAsync("notifyStopBetting", New Object() {ToteID, programName, race, time}, Me.notifyStopBettingOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyStopBettingOperationCompleted(ByVal arg As Object)
            ' With no notifyStopBettingCompleted handler attached, the completion is discarded,
            ' including any error.
            If (Not (Me.notifyStopBettingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyStopBettingCompleted(Me, New notifyStopBettingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MTP goes on the wire as an integer and postTime as the caller's string unchanged.
        ''' Nothing here checks or formats either value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/updateRaceTimes", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function updateRaceTimes(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal MTP As Integer, ByVal postTime As String) As String
            ' The order ToteID, programName, race, MTP, postTime must match the method signature.
            ' Swapping the two Integer values would still serialize but would send race and MTP
            ' under the wrong elements.
            Dim results() As Object = Me.Invoke("updateRaceTimes", New Object() {ToteID, programName, race, MTP, postTime})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin and End must be paired. Each Begin left without its End keeps the call's result
        ''' alive until it is collected.
        ''' </summary>
        Public Function BeginupdateRaceTimes(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal MTP As Integer, ByVal postTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("updateRaceTimes", New Object() {ToteID, programName, race, MTP, postTime}, callback, asyncState)
        End Function
        
        Public Function EndupdateRaceTimes(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub updateRaceTimesAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal MTP As Integer, ByVal postTime As String)
            Me.updateRaceTimesAsync(ToteID, programName, race, MTP, postTime, Nothing)
        End Sub
        
        ''' <summary>
        ''' With Nothing as userState, only one updateRaceTimes call, or other call passing Nothing,
        ''' can be pending on this proxy at a time.
        ''' </summary>
        Public Overloads Sub updateRaceTimesAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal MTP As Integer, ByVal postTime As String, ByVal userState As Object)
            If (Me.updateRaceTimesOperationCompleted Is Nothing) Then
                Me.updateRaceTimesOperationCompleted = AddressOf Me.OnupdateRaceTimesOperationCompleted
            End If
            Me.InvokeAsync("updateRaceTimes", New Object() {ToteID, programName, race, MTP, postTime}, Me.updateRaceTimesOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateRaceTimesOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached, so a failed update goes unreported.
            If (Not (Me.updateRaceTimesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updateRaceTimesCompleted(Me, New updateRaceTimesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' runner and status are sent as given. status is a free string, and the reply string is
        ''' the only sign of whether the service accepted it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyRunnerStatus", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyRunnerStatus(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal status As String) As String
            ' race and runner are both Integer, so an order mistake here compiles and serializes
            ' without any warning.
            Dim results() As Object = Me.Invoke("notifyRunnerStatus", New Object() {ToteID, programName, race, runner, status})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginnotifyRunnerStatus(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("notifyRunnerStatus", New Object() {ToteID, programName, race, runner, status}, callback, asyncState)
        End Function
        
        Public Function EndnotifyRunnerStatus(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub notifyRunnerStatusAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal status As String)
            Me.notifyRunnerStatusAsync(ToteID, programName, race, runner, status, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array mirrors notifyRunnerStatus so the base class can bind it by position.
        ''' </summary>
        Public Overloads Sub notifyRunnerStatusAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal status As String, ByVal userState As Object)
            If (Me.notifyRunnerStatusOperationCompleted Is Nothing) Then
                Me.notifyRunnerStatusOperationCompleted = AddressOf Me.OnnotifyRunnerStatusOperationCompleted
            End If
            Me.InvokeAsync("notifyRunnerStatus", New Object() {ToteID, programName, race, runner, status}, Me.notifyRunnerStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyRunnerStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.notifyRunnerStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyRunnerStatusCompleted(Me, New notifyRunnerStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' betType is passed through as a string. The service's reply string is returned unchanged
        ''' to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyWillPays", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyWillPays(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal betType As String) As String
            ' The four values bind by position to ToteID, programName, race, betType.
            Dim results() As Object = Me.Invoke("notifyWillPays", New Object() {ToteID, programName, race, betType})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginnotifyWillPays(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal betType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("notifyWillPays", New Object() {ToteID, programName, race, betType}, callback, asyncState)
        End Function
        
        Public Function EndnotifyWillPays(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub notifyWillPaysAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal betType As String)
            Me.notifyWillPaysAsync(ToteID, programName, race, betType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported through notifyWillPaysCompleted and carries this userState.
        ''' </summary>
        Public Overloads Sub notifyWillPaysAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal betType As String, ByVal userState As Object)
            If (Me.notifyWillPaysOperationCompleted Is Nothing) Then
                Me.notifyWillPaysOperationCompleted = AddressOf Me.OnnotifyWillPaysOperationCompleted
            End If
            Me.InvokeAsync("notifyWillPays", New Object() {ToteID, programName, race, betType}, Me.notifyWillPaysOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyWillPaysOperationCompleted(ByVal arg As Object)
            If (Not (Me.notifyWillPaysCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyWillPaysCompleted(Me, New notifyWillPaysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply body is deserialized into WaspFlags according to the XML serialization of that
        ''' type, so its shape must match what the service sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetFlags", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFlags() As WaspFlags
            ' The operation has no parameters, so an empty array is sent rather than Nothing.
            Dim results() As Object = Me.Invoke("GetFlags", New Object(-1) {})
            ' results(0) is the deserialized WaspFlags. The cast fails at run time if the reply
            ' holds a different type.
            Return CType(results(0),WaspFlags)
        End Function
        
        Public Function BeginGetFlags(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetFlags", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetFlags(ByVal asyncResult As System.IAsyncResult) As WaspFlags
            ' Any fault from the GetFlags call is thrown here, not in BeginGetFlags.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),WaspFlags)
        End Function
        
        Public Overloads Sub GetFlagsAsync()
            Me.GetFlagsAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion handler receives WaspFlags through GetFlagsCompletedEventArgs along with
        ''' this userState.
        ''' </summary>
        Public Overloads Sub GetFlagsAsync(ByVal userState As Object)
            If (Me.GetFlagsOperationCompleted Is Nothing) Then
                Me.GetFlagsOperationCompleted = AddressOf Me.OnGetFlagsOperationCompleted
            End If
            Me.InvokeAsync("GetFlags", New Object(-1) {}, Me.GetFlagsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFlagsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFlagsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFlagsCompleted(Me, New GetFlagsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter name x is sent as the element name, so renaming it changes the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetSkipCycleData", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetSkipCycleData(ByVal x As Boolean) As String
            ' The Boolean is boxed into the argument array and written as an XML boolean.
            Dim results() As Object = Me.Invoke("SetSkipCycleData", New Object() {x})
            Return CType(results(0),String)
        End Function
        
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
        ''' Calls that overlap with distinct userState values may complete in any order.
        ''' </summary>
        Public Overloads Sub SetSkipCycleDataAsync(ByVal x As Boolean, ByVal userState As Object)
            If (Me.SetSkipCycleDataOperationCompleted Is Nothing) Then
                Me.SetSkipCycleDataOperationCompleted = AddressOf Me.OnSetSkipCycleDataOperationCompleted
            End If
            Me.InvokeAsync("SetSkipCycleData", New Object() {x}, Me.SetSkipCycleDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetSkipCycleDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetSkipCycleDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetSkipCycleDataCompleted(Me, New SetSkipCycleDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The terminal list comes back as one string. Any structure inside it is left to the
        ''' caller to parse.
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
            ' An empty argument array is used because GetTerminals takes no parameters.
            Me.InvokeAsync("GetTerminals", New Object(-1) {}, Me.GetTerminalsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTerminalsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTerminalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTerminalsCompleted(Me, New GetTerminalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LoadTrackMap takes no arguments and returns the map as a single string, as the service
        ''' supplies it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/LoadTrackMap", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadTrackMap() As String
            ' This blocks the calling thread for the whole round trip. From a UI thread, the form
            ' stops responding until the reply arrives.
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
        ''' LoadExr has no parameters. Its reply string is passed back unchanged.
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
        
        ''' <summary>
        ''' Completion is raised through LoadExrCompleted. Without a handler, the returned data is
        ''' lost.
        ''' </summary>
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
        ''' LoadPoolsList returns the pool list as one string with no parsing here.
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
        
        ''' <summary>
        ''' Only one LoadPoolsList or other call passing Nothing as userState can be pending at a
        ''' time.
        ''' </summary>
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
        ''' Here the element name is toteID, lowercase, taken from this method's own parameter. Each
        ''' operation's element names follow its own parameter names, so case must not be made
        ''' consistent across methods without matching the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ResetCommunity", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetCommunity(ByVal toteID As String) As String
            ' This blocks until the service answers the reset. The string returned is the
            ' service's reply as sent.
            Dim results() As Object = Me.Invoke("ResetCommunity", New Object() {toteID})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This starts the reset without waiting. The result and any fault are only seen through
        ''' EndResetCommunity.
        ''' </summary>
        Public Function BeginResetCommunity(ByVal toteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ResetCommunity", New Object() {toteID}, callback, asyncState)
        End Function
        
        Public Function EndResetCommunity(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This starts the reset and returns at once. The outcome arrives only through
        ''' ResetCommunityCompleted, if a handler is attached.
        ''' </summary>
        Public Overloads Sub ResetCommunityAsync(ByVal toteID As String)
            Me.ResetCommunityAsync(toteID, Nothing)
        End Sub
        
        Public Overloads Sub ResetCommunityAsync(ByVal toteID As String, ByVal userState As Object)
            If (Me.ResetCommunityOperationCompleted Is Nothing) Then
                Me.ResetCommunityOperationCompleted = AddressOf Me.OnResetCommunityOperationCompleted
            End If
            ' The single argument array holds toteID under that element name.
            Me.InvokeAsync("ResetCommunity", New Object() {toteID}, Me.ResetCommunityOperationCompleted, userState)
        End Sub
        
        Private Sub OnResetCommunityOperationCompleted(ByVal arg As Object)
            If (Not (Me.ResetCommunityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ResetCommunityCompleted(Me, New ResetCommunityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter is named tid, so the request element is tid. Renaming it to match
        ''' ResetCommunity would change the message the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ResetProgram", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetProgram(ByVal tid As String) As String
            ' This blocks until the service replies to the program reset. Faults are thrown, not
            ' returned.
            Dim results() As Object = Me.Invoke("ResetProgram", New Object() {tid})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The asynchronous reset form. EndResetProgram must be called with this IAsyncResult to
        ''' observe failure.
        ''' </summary>
        Public Function BeginResetProgram(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ResetProgram", New Object() {tid}, callback, asyncState)
        End Function
        
        Public Function EndResetProgram(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This starts the reset and returns without waiting. Passing Nothing as userState limits
        ''' the proxy to one such pending call.
        ''' </summary>
        Public Overloads Sub ResetProgramAsync(ByVal tid As String)
            Me.ResetProgramAsync(tid, Nothing)
        End Sub
        
        Public Overloads Sub ResetProgramAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.ResetProgramOperationCompleted Is Nothing) Then
                Me.ResetProgramOperationCompleted = AddressOf Me.OnResetProgramOperationCompleted
            End If
            ' The argument order is a single tid. The completion is routed to
            ' OnResetProgramOperationCompleted.
            Me.InvokeAsync("ResetProgram", New Object() {tid}, Me.ResetProgramOperationCompleted, userState)
        End Sub
        
        Private Sub OnResetProgramOperationCompleted(ByVal arg As Object)
            ' Without a ResetProgramCompleted handler, the outcome of a reset started here is
            ' never seen.
            If (Not (Me.ResetProgramCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ResetProgramCompleted(Me, New ResetProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
