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
            ' The name string must match this method's own name, because Invoke finds the SOAP
            ' attribute above by that name. Renaming the function without changing the string
            ' breaks the call. The array order must follow the declared parameters, since the
            ' wrapped literal request writes the elements in that order.
            Dim results() As Object = Me.Invoke("initializeGameServer", New Object() {ToteID})
            ' The reply carries one return value, so it is always at index 0. If the response
            ' holds no value, the element is Nothing and the caller gets Nothing, not an empty
            ' string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegininitializeGameServer(ByVal ToteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult must later be passed to EndinitializeGameServer. Until
            ' then the reply and any fault from the server are not seen by the caller.
            Return Me.BeginInvoke("initializeGameServer", New Object() {ToteID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndinitializeGameServer(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke blocks until the call finishes and rethrows any SOAP or transport
            ' exception from the call here, not in BegininitializeGameServer.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub initializeGameServerAsync(ByVal ToteID As String)
            ' Passing Nothing as userState means the completed event cannot tell this call apart
            ' from other pending calls of the same operation.
            Me.initializeGameServerAsync(ToteID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub initializeGameServerAsync(ByVal ToteID As String, ByVal userState As Object)
            ' The completion delegate is created on first use and reused for every later call on
            ' this instance, so repeated calls allocate no new delegate.
            If (Me.initializeGameServerOperationCompleted Is Nothing) Then
                Me.initializeGameServerOperationCompleted = AddressOf Me.OninitializeGameServerOperationCompleted
            End If
            ' The callback runs through the synchronization context captured here. When this is
            ' called from the Windows Forms UI thread, the completed event is raised on that
            ' thread and handlers may touch controls directly.
            Me.InvokeAsync("initializeGameServer", New Object() {ToteID}, Me.initializeGameServerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This receives an InvokeCompletedEventArgs from InvokeAsync and turns it into the
        ''' operation-specific event arguments.
        ''' </summary>
        Private Sub OninitializeGameServerOperationCompleted(ByVal arg As Object)
            ' The hidden Event field is Nothing when no handler is attached. In that case the
            ' reply and any error of the call are discarded without notice.
            If (Not (Me.initializeGameServerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error, cancelled flag and userState are passed through unchanged, so
                ' handlers must check the error before using the result.
                RaiseEvent initializeGameServerCompleted(Me, New initializeGameServerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyProgramOpen", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyProgramOpen(ByVal ToteID As String, ByVal programName As String) As String
            ' The order of ToteID then programName is part of the request layout and must stay in
            ' step with the parameter list.
            Dim results() As Object = Me.Invoke("notifyProgramOpen", New Object() {ToteID, programName})
            ' A missing return element yields Nothing, as with the other calls.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnotifyProgramOpen(ByVal ToteID As String, ByVal programName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("notifyProgramOpen", New Object() {ToteID, programName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnotifyProgramOpen(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub notifyProgramOpenAsync(ByVal ToteID As String, ByVal programName As String)
            Me.notifyProgramOpenAsync(ToteID, programName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub notifyProgramOpenAsync(ByVal ToteID As String, ByVal programName As String, ByVal userState As Object)
            If (Me.notifyProgramOpenOperationCompleted Is Nothing) Then
                Me.notifyProgramOpenOperationCompleted = AddressOf Me.OnnotifyProgramOpenOperationCompleted
            End If
            Me.InvokeAsync("notifyProgramOpen", New Object() {ToteID, programName}, Me.notifyProgramOpenOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyProgramOpenOperationCompleted(ByVal arg As Object)
            If (Not (Me.notifyProgramOpenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyProgramOpenCompleted(Me, New notifyProgramOpenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyCycleData", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyCycleData(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer) As String
            ' The race number is sent as an xs:int. This class sets no range on it; any value the
            ' server refuses comes back as a fault from Invoke.
            Dim results() As Object = Me.Invoke("notifyCycleData", New Object() {ToteID, programName, race})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnotifyCycleData(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order here must stay identical to notifyCycleData, or the asynchronous
            ' request will not match the synchronous one.
            Return Me.BeginInvoke("notifyCycleData", New Object() {ToteID, programName, race}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnotifyCycleData(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub notifyCycleDataAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer)
            Me.notifyCycleDataAsync(ToteID, programName, race, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub notifyCycleDataAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal userState As Object)
            If (Me.notifyCycleDataOperationCompleted Is Nothing) Then
                Me.notifyCycleDataOperationCompleted = AddressOf Me.OnnotifyCycleDataOperationCompleted
            End If
            ' The object array must list the same arguments in the same order as the synchronous
            ' call.
            Me.InvokeAsync("notifyCycleData", New Object() {ToteID, programName, race}, Me.notifyCycleDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyCycleDataOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the cycle data reply and any error are dropped.
            If (Not (Me.notifyCycleDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyCycleDataCompleted(Me, New notifyCycleDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyRaceOfficial", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyRaceOfficial(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer) As String
            ' The arguments are the same as for notifyCycleData, but they go to a different server
            ' action chosen by the name string.
            Dim results() As Object = Me.Invoke("notifyRaceOfficial", New Object() {ToteID, programName, race})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnotifyRaceOfficial(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("notifyRaceOfficial", New Object() {ToteID, programName, race}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnotifyRaceOfficial(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub notifyRaceOfficialAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer)
            Me.notifyRaceOfficialAsync(ToteID, programName, race, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub notifyRaceOfficialAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal userState As Object)
            If (Me.notifyRaceOfficialOperationCompleted Is Nothing) Then
                Me.notifyRaceOfficialOperationCompleted = AddressOf Me.OnnotifyRaceOfficialOperationCompleted
            End If
            ' This must use the same name string as notifyRaceOfficial, because InvokeAsync also
            ' looks up the SOAP attribute by name.
            Me.InvokeAsync("notifyRaceOfficial", New Object() {ToteID, programName, race}, Me.notifyRaceOfficialOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyRaceOfficialOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the official result reply and any error are dropped.
            If (Not (Me.notifyRaceOfficialCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyRaceOfficialCompleted(Me, New notifyRaceOfficialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyRunnerChange", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyRunnerChange(ByVal ToteID As String, ByVal programName As String) As String
            ' Unlike the race calls, this request carries no race number, so the change is
            ' reported for the whole program.
            Dim results() As Object = Me.Invoke("notifyRunnerChange", New Object() {ToteID, programName})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnotifyRunnerChange(ByVal ToteID As String, ByVal programName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("notifyRunnerChange", New Object() {ToteID, programName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnotifyRunnerChange(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub notifyRunnerChangeAsync(ByVal ToteID As String, ByVal programName As String)
            Me.notifyRunnerChangeAsync(ToteID, programName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub notifyRunnerChangeAsync(ByVal ToteID As String, ByVal programName As String, ByVal userState As Object)
            If (Me.notifyRunnerChangeOperationCompleted Is Nothing) Then
                Me.notifyRunnerChangeOperationCompleted = AddressOf Me.OnnotifyRunnerChangeOperationCompleted
            End If
            ' The argument array holds only ToteID and programName, matching the synchronous call.
            Me.InvokeAsync("notifyRunnerChange", New Object() {ToteID, programName}, Me.notifyRunnerChangeOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyRunnerChangeOperationCompleted(ByVal arg As Object)
            If (Not (Me.notifyRunnerChangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyRunnerChangeCompleted(Me, New notifyRunnerChangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyScratchedRunner", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyScratchedRunner(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer) As String
            ' The runner goes after race. Swapping the two Integers would still compile but would
            ' report the wrong race or runner.
            Dim results() As Object = Me.Invoke("notifyScratchedRunner", New Object() {ToteID, programName, race, runner})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnotifyScratchedRunner(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The four arguments must be in the same order as in notifyScratchedRunner.
            Return Me.BeginInvoke("notifyScratchedRunner", New Object() {ToteID, programName, race, runner}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnotifyScratchedRunner(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub notifyScratchedRunnerAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer)
            Me.notifyScratchedRunnerAsync(ToteID, programName, race, runner, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub notifyScratchedRunnerAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal userState As Object)
            If (Me.notifyScratchedRunnerOperationCompleted Is Nothing) Then
                Me.notifyScratchedRunnerOperationCompleted = AddressOf Me.OnnotifyScratchedRunnerOperationCompleted
            End If
            ' The four arguments must be in the same order as in notifyScratchedRunner.
            Me.InvokeAsync("notifyScratchedRunner", New Object() {ToteID, programName, race, runner}, Me.notifyScratchedRunnerOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyScratchedRunnerOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the scratch reply and any error are dropped.
            If (Not (Me.notifyScratchedRunnerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyScratchedRunnerCompleted(Me, New notifyScratchedRunnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyStartBetting", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyStartBetting(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String) As String
            ' The time is sent as text exactly as given. No format is checked or converted here,
            ' so the caller must supply the form the server expects.
            Dim results() As Object = Me.Invoke("notifyStartBetting", New Object() {ToteID, programName, race, time})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnotifyStartBetting(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The time string is passed through unchanged, as in the synchronous call.
            Return Me.BeginInvoke("notifyStartBetting", New Object() {ToteID, programName, race, time}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnotifyStartBetting(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub notifyStartBettingAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String)
            ' Passing Nothing as userState leaves the completed event unable to tell concurrent
            ' start-betting calls apart.
            Me.notifyStartBettingAsync(ToteID, programName, race, time, Nothing)
        End Sub
        
        
        Public Event GetAxsControlCompleted As GetAxsControlCompletedEventHandler
        Public Event GetTracksCompleted As GetTracksCompletedEventHandler
        Public Event GetRacesCompleted As GetRacesCompletedEventHandler
        Public Event GetScratchesCompleted As GetScratchesCompletedEventHandler
        Public Event GetRunnersCompleted As GetRunnersCompletedEventHandler
        Public Event GetRunnerCompleted As GetRunnerCompletedEventHandler
        Public Event GetToteCompleted As GetToteCompletedEventHandler
        Public Event GetTerminalRecordCompleted As GetTerminalRecordCompletedEventHandler
        Public Event GetPoolsCompleted As GetPoolsCompletedEventHandler
        Public Event GetJobRecordCompleted As GetJobRecordCompletedEventHandler
        Public Event ClearJobRecordCompleted As ClearJobRecordCompletedEventHandler
        Public Event SetTerminalFlagCompleted As SetTerminalFlagCompletedEventHandler
        Public Event SetCashCompleted As SetCashCompletedEventHandler
        Public Event GetCmyRecordCompleted As GetCmyRecordCompletedEventHandler
        Public Event GetOrgRecordCompleted As GetOrgRecordCompletedEventHandler
        Public Event GetVideoListCompleted As GetVideoListCompletedEventHandler
        Public Event GetFilePathCompleted As GetFilePathCompletedEventHandler
        Public Event GetRaceResultCompleted As GetRaceResultCompletedEventHandler
        Public Event GetRaceProgramCompleted As GetRaceProgramCompletedEventHandler
        Public Event UpdateTransactionCompleted As UpdateTransactionCompletedEventHandler
        Public Event GetEditTransactionsCompleted As GetEditTransactionsCompletedEventHandler
        Public Event GetVenueStatusCompleted As GetVenueStatusCompletedEventHandler
        Public Event GetDateSummaryCompleted As GetDateSummaryCompletedEventHandler
        Public Event GetVenueSummaryCompleted As GetVenueSummaryCompletedEventHandler
        Public Event GetTransactionsCompleted As GetTransactionsCompletedEventHandler
        Public Event GetCashReportCompleted As GetCashReportCompletedEventHandler
        Public Event GetDayReportCompleted As GetDayReportCompletedEventHandler
    End Class
    
End Namespace
