' Acts as the client side of a SOAP web service. The class inherits SoapHttpClientProtocol, so the
' base class builds requests, sends them over HTTP and reads the replies for the binding named in
' the attribute. When an instance is created, the endpoint address comes from application
' settings. The shadowed Url and UseDefaultCredentials properties share a flag that decides
' whether Windows default credentials follow the endpoint: the constructor switches them on only
' for a localhost endpoint on port 1024 or above, and the Url setter switches them off again when
' the address moves away from such a host, unless a caller has set them directly. Callback fields
' and Completed events, paired by name with the service's operations, serve the event-based
' asynchronous call pattern, and CancelAsync lets a caller stop a pending call by its user state.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://gws.racing.example/")>  _
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the completion delegate for one remote operation. SendOrPostCallback is the type
        ''' the asynchronous pattern uses to post a finished result back through the caller's
        ''' synchronization context, and the fields below follow the same pattern, one per operation
        ''' name.
        ''' </summary>
        Private initializeGameServerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private notifyProgramOpenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private notifyCycleDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private notifyRaceOfficialOperationCompleted As System.Threading.SendOrPostCallback
        
        Private notifyRunnerChangeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private notifyScratchedRunnerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private notifyStartBettingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private notifyStopBettingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateRaceTimesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private notifyRunnerStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private notifyWillPaysOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFlagsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetSkipCycleDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTerminalsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadTrackMapOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadExrOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadPoolsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ResetCommunityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ResetProgramOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBalanceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBetDatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBetsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PlaceBetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBetStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetLogallOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AdjustAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetupGWSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ByPassInedaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetORGpasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetBaseRateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetPotsRateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetTaxRateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateVenueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddVenueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCommunityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTrackMapOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewTerminalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetAxsControlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAxsControlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTracksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRacesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetScratchesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRunnersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRunnerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetToteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTerminalRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPoolsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ClearJobRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetTerminalFlagOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCashOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCmyRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrgRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVideoListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFilePathOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRaceResultOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRaceProgramOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEditTransactionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVenueStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDateSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVenueSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTransactionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCashReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDayReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the credentials choice counts as deliberate, either because a caller used the
        ''' UseDefaultCredentials property or because the endpoint was not local at construction.
        ''' While it is False, the Url setter may clear default credentials that the constructor
        ''' turned on for a local endpoint.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter. When no URL has been set yet, the
            ' setter's first test fails, so the value is simply stored and credentials are left
            ' alone.
            Me.Url = My.MySettings.Default.TermComs_wsSOLVARA_Service1
            ' Local means localhost on port 1024 or higher. A settings value pointing at localhost
            ' port 8080 takes this branch, while one on a remote host, or on localhost with the
            ' default port 80, takes the Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must follow the line above, because the shadowed UseDefaultCredentials setter
                ' has just set the flag to True. Resetting it to False records that credentials
                ' were chosen automatically, so a later move to a remote URL can undo them.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A remote endpoint leaves default credentials at the base class value and marks
                ' the choice as fixed, so later Url changes never clear credentials that a caller
                ' sets.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the endpoint can also adjust credentials. Code
        ''' holding a reference typed as the base class bypasses this setter and gets the base
        ''' behavior.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three tests must hold: the current URL is local, credentials were turned on
                ' automatically, and the new URL is not local. Moving from localhost port 8080 to
                ' a remote host clears default credentials; moving between two local ports, or
                ' changing the URL after any direct set of UseDefaultCredentials, leaves them as
                ' they are.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays False. Going
                    ' through Me.UseDefaultCredentials would mark the choice as made by a caller.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The check above reads MyBase.Url before this assignment, so it compares the old
                ' address with the new one.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that any direct assignment marks the credentials choice as explicit, which
        ''' stops the Url setter from overriding it afterwards. As with Url, a reference typed as
        ''' the base class reaches the base property and skips the flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event initializeGameServerCompleted As initializeGameServerCompletedEventHandler
        
        '''<remarks/>
        Public Event notifyProgramOpenCompleted As notifyProgramOpenCompletedEventHandler
        
        '''<remarks/>
        Public Event notifyCycleDataCompleted As notifyCycleDataCompletedEventHandler
        
        '''<remarks/>
        Public Event notifyRaceOfficialCompleted As notifyRaceOfficialCompletedEventHandler
        
        '''<remarks/>
        Public Event notifyRunnerChangeCompleted As notifyRunnerChangeCompletedEventHandler
        
        '''<remarks/>
        Public Event notifyScratchedRunnerCompleted As notifyScratchedRunnerCompletedEventHandler
        
        '''<remarks/>
        Public Event notifyStartBettingCompleted As notifyStartBettingCompletedEventHandler
        
        '''<remarks/>
        Public Event notifyStopBettingCompleted As notifyStopBettingCompletedEventHandler
        
        '''<remarks/>
        Public Event updateRaceTimesCompleted As updateRaceTimesCompletedEventHandler
        
        '''<remarks/>
        Public Event notifyRunnerStatusCompleted As notifyRunnerStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event notifyWillPaysCompleted As notifyWillPaysCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFlagsCompleted As GetFlagsCompletedEventHandler
        
        '''<remarks/>
        Public Event SetSkipCycleDataCompleted As SetSkipCycleDataCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTerminalsCompleted As GetTerminalsCompletedEventHandler
        
        '''<remarks/>
        Public Event LoadTrackMapCompleted As LoadTrackMapCompletedEventHandler
        
        '''<remarks/>
        Public Event LoadExrCompleted As LoadExrCompletedEventHandler
        
        '''<remarks/>
        Public Event LoadPoolsListCompleted As LoadPoolsListCompletedEventHandler
        
        '''<remarks/>
        Public Event ResetCommunityCompleted As ResetCommunityCompletedEventHandler
        
        '''<remarks/>
        Public Event ResetProgramCompleted As ResetProgramCompletedEventHandler
        
        '''<remarks/>
        Public Event GetLIDCompleted As GetLIDCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBalanceCompleted As GetBalanceCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBetDatesCompleted As GetBetDatesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBetsCompleted As GetBetsCompletedEventHandler
        
        '''<remarks/>
        Public Event PlaceBetCompleted As PlaceBetCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBetStatusCompleted As GetBetStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event SetLogallCompleted As SetLogallCompletedEventHandler
        
        '''<remarks/>
        Public Event AdjustAccountCompleted As AdjustAccountCompletedEventHandler
        
        '''<remarks/>
        Public Event SetupGWSCompleted As SetupGWSCompletedEventHandler
        
        '''<remarks/>
        Public Event ByPassInedaCompleted As ByPassInedaCompletedEventHandler
        
        '''<remarks/>
        Public Event SetORGpasswordCompleted As SetORGpasswordCompletedEventHandler
        
        '''<remarks/>
        Public Event SetBaseRateCompleted As SetBaseRateCompletedEventHandler
        
        '''<remarks/>
        Public Event SetPotsRateCompleted As SetPotsRateCompletedEventHandler
        
        '''<remarks/>
        Public Event SetTaxRateCompleted As SetTaxRateCompletedEventHandler
        
        '''<remarks/>
        Public Event SendMessageCompleted As SendMessageCompletedEventHandler
        
        '''<remarks/>
        Public Event AddGroupCompleted As AddGroupCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateVenueCompleted As UpdateVenueCompletedEventHandler
        
        '''<remarks/>
        Public Event AddVenueCompleted As AddVenueCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCommunityCompleted As GetCommunityCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTrackMapCompleted As GetTrackMapCompletedEventHandler
        
        '''<remarks/>
        Public Event NewTerminalCompleted As NewTerminalCompletedEventHandler
        
        '''<remarks/>
        Public Event SetAxsControlCompleted As SetAxsControlCompletedEventHandler
        
        ''' <summary>
        ''' Completed events, paired by name with the callback fields. A caller subscribes to one to
        ''' receive the outcome of the matching asynchronous operation, and each event is declared
        ''' with its own handler delegate type.
        ''' </summary>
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
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Passes the token to the base class, which cancels the pending asynchronous call
            ' started with the same user state object. A call started with a different state
            ' object is not affected.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address counts as local for the credentials logic in the constructor
        ''' and in the Url setter.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing address returns False before reaching the Uri constructor, which would
            ' otherwise throw for Nothing.
            If ((url Is Nothing) OrElse (url Is String.Empty)) Then
                Return False
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed address.
            ' Such a value therefore stops the constructor or the Url setter with an exception
            ' instead of returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions are needed: the host must equal localhost in any letter case, and
            ' the port must be 1024 or higher. The port comes from the address or, when none is
            ' given, from the scheme default, so localhost over http with no port yields 80 and
            ' returns False, while localhost with port 8080 returns True. Only the host name is
            ' compared, so a numeric loopback address does not match.
            If ((wsUri.Port >= 1024) AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return True
            End If
            Return False
        End Function
    End Class
    
End Namespace
