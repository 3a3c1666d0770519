Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/UpdateTransaction", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateTransaction(ByVal t As transactioninfo) As String
            ' Invoke looks up the SOAP description registered for the method named here,
            ' serializes the transactioninfo as the single child of the wrapped request element,
            ' and blocks until the reply arrives. A server fault is thrown as a SoapException and
            ' a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("UpdateTransaction", New Object() {t})
            ' The reply is read as plain text, so any status it carries has to be parsed by the
            ' caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginUpdateTransaction(ByVal t As transactioninfo, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request starts without blocking. The callback, if given, runs on a worker thread
            ' once the reply is in, and the returned IAsyncResult must later go to
            ' EndUpdateTransaction to collect the string or the error.
            Return Me.BeginInvoke("UpdateTransaction", New Object() {t}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUpdateTransaction(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the request is still running and rethrows any error raised during
            ' it, so failures of a Begin call surface here and not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results(0) holds the service's return value. A nil return element comes back as
            ' Nothing, not as an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateTransactionAsync(ByVal t As transactioninfo)
            ' Passing Nothing as userState lets calls overlap. None of them can then be cancelled
            ' on its own through CancelAsync, and the completion event carries no state to tell
            ' them apart.
            Me.UpdateTransactionAsync(t, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateTransactionAsync(ByVal t As transactioninfo, ByVal userState As Object)
            ' The completion delegate is built only on the first call and kept in a field of this
            ' proxy instance, so every later UpdateTransactionAsync call routes its reply through
            ' the same handler.
            If (Me.UpdateTransactionOperationCompleted Is Nothing) Then
                Me.UpdateTransactionOperationCompleted = AddressOf Me.OnUpdateTransactionOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context and returns at once. A
            ' non-Nothing userState equal to that of a call still pending on this instance makes
            ' it throw; for example, two overlapping calls that both pass "u1" fail on the second.
            Me.InvokeAsync("UpdateTransaction", New Object() {t}, Me.UpdateTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of every UpdateTransactionAsync request, whether it succeeded,
        ''' failed or was cancelled, and turns the base class's generic arguments into the
        ''' operation's own event.
        ''' </summary>
        Private Sub OnUpdateTransactionOperationCompleted(ByVal arg As Object)
            ' UpdateTransactionCompletedEvent is the delegate field behind the event and is
            ' Nothing while no handler is attached. In that case the reply, including any error,
            ' is discarded here.
            If (Not (Me.UpdateTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged, so a handler
                ' must check Error and Cancelled before it reads the string result.
                RaiseEvent UpdateTransactionCompleted(Me, New UpdateTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetEditTransactions", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEditTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tid As String, ByVal sig As String, ByVal rac As Integer, ByVal flg As Integer) As Transactions
            ' Nine values travel in this fixed order: lid, org, grp, sdt, edt, tid, sig, rac, flg.
            ' Reordering the parameters here without changing the service would silently misassign
            ' them.
            Dim results() As Object = Me.Invoke("GetEditTransactions", New Object() {lid, org, grp, sdt, edt, tid, sig, rac, flg})
            ' The reply element is deserialized into a new Transactions instance. results(0) is
            ' that object, or Nothing when the reply element is nil.
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Function BeginGetEditTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tid As String, ByVal sig As String, ByVal rac As Integer, ByVal flg As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This array must list the same nine values in the same order as the one in
            ' GetEditTransactions, because both build the request by position from that method's
            ' SOAP description.
            Return Me.BeginInvoke("GetEditTransactions", New Object() {lid, org, grp, sdt, edt, tid, sig, rac, flg}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetEditTransactions(ByVal asyncResult As System.IAsyncResult) As Transactions
            ' Pair this only with an IAsyncResult from BeginGetEditTransactions. A result from
            ' another operation leaves a value of a different type in results(0), and the cast
            ' below then fails.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetEditTransactionsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tid As String, ByVal sig As String, ByVal rac As Integer, ByVal flg As Integer)
            ' Forwards with Nothing as userState, so calls made through this overload can overlap
            ' but cannot be told apart or cancelled one by one.
            Me.GetEditTransactionsAsync(lid, org, grp, sdt, edt, tid, sig, rac, flg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetEditTransactionsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tid As String, ByVal sig As String, ByVal rac As Integer, ByVal flg As Integer, ByVal userState As Object)
            ' Checking for Nothing first means AddressOf runs only once per proxy. Afterwards all
            ' GetEditTransactionsAsync calls share one delegate and are distinguished only by
            ' userState.
            If (Me.GetEditTransactionsOperationCompleted Is Nothing) Then
                Me.GetEditTransactionsOperationCompleted = AddressOf Me.OnGetEditTransactionsOperationCompleted
            End If
            ' Each value is boxed as its declared type: lid as Long, the five strings as String,
            ' rac and flg as Integer. These match the types the serializer expects for
            ' GetEditTransactions' parameters.
            Me.InvokeAsync("GetEditTransactions", New Object() {lid, org, grp, sdt, edt, tid, sig, rac, flg}, Me.GetEditTransactionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per GetEditTransactionsAsync call when the request completes or is cancelled.
        ''' </summary>
        Private Sub OnGetEditTransactionsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the reply is dropped without building event arguments, so
            ' handlers have to be attached before the call starts.
            If (Not (Me.GetEditTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetEditTransactionsCompletedEventArgs wraps the whole Results array. The handler
                ' obtains the Transactions value from it only after it has confirmed that Error is
                ' Nothing and Cancelled is False.
                RaiseEvent GetEditTransactionsCompleted(Me, New GetEditTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetVenueStatus", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVenueStatus(ByVal dat As String, ByVal org As String, ByVal grp As String, ByVal exr As Single) As VenueStatus
            ' exr is a Single, so values are sent with about seven significant digits.
            Dim results() As Object = Me.Invoke("GetVenueStatus", New Object() {dat, org, grp, exr})
            ' results(0) is the deserialized VenueStatus, or Nothing if the reply element is nil.
            Return CType(results(0),VenueStatus)
        End Function
        
        '''<remarks/>
        Public Function BeginGetVenueStatus(ByVal dat As String, ByVal org As String, ByVal grp As String, ByVal exr As Single, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Whatever is passed as asyncState comes back through the AsyncState property of the
            ' IAsyncResult, which lets a shared callback find the context of the call it belongs
            ' to.
            Return Me.BeginInvoke("GetVenueStatus", New Object() {dat, org, grp, exr}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetVenueStatus(ByVal asyncResult As System.IAsyncResult) As VenueStatus
            ' Called before the request finishes, EndInvoke blocks the calling thread. Called from
            ' inside the callback, it returns straight away, because the callback runs only after
            ' completion.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),VenueStatus)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVenueStatusAsync(ByVal dat As String, ByVal org As String, ByVal grp As String, ByVal exr As Single)
            ' Nothing as userState: this call cannot be targeted by CancelAsync, and its
            ' completion event cannot be matched to a particular request.
            Me.GetVenueStatusAsync(dat, org, grp, exr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVenueStatusAsync(ByVal dat As String, ByVal org As String, ByVal grp As String, ByVal exr As Single, ByVal userState As Object)
            ' The delegate is created only when still Nothing, so repeated GetVenueStatusAsync
            ' calls do not allocate a new one.
            If (Me.GetVenueStatusOperationCompleted Is Nothing) Then
                Me.GetVenueStatusOperationCompleted = AddressOf Me.OnGetVenueStatusOperationCompleted
            End If
            ' Values are matched to parameters by position: dat, org, grp, exr. Swapping dat and
            ' org, both Strings, compiles and sends without any error on this side.
            Me.InvokeAsync("GetVenueStatus", New Object() {dat, org, grp, exr}, Me.GetVenueStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the base class's completion arguments into the GetVenueStatusCompleted event.
        ''' </summary>
        Private Sub OnGetVenueStatusOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event, and a failed or cancelled call then passes unnoticed.
            If (Not (Me.GetVenueStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is True only when the request was cancelled through CancelAsync with
                ' this call's userState. Results should not be read in that case.
                RaiseEvent GetVenueStatusCompleted(Me, New GetVenueStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetDateSummary", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDateSummary(ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean) As DateSummary
            ' The dates go over the wire as strings. Their format is whatever the service expects,
            ' because no conversion happens on this side.
            Dim results() As Object = Me.Invoke("GetDateSummary", New Object() {org, grp, sdt, edt, InLocale})
            ' A new DateSummary is returned for each call, or Nothing when the reply element is
            ' nil.
            Return CType(results(0),DateSummary)
        End Function
        
        '''<remarks/>
        Public Function BeginGetDateSummary(ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five values in the same order as the synchronous GetDateSummary, followed by
            ' the callback and the state object for the asynchronous pattern.
            Return Me.BeginInvoke("GetDateSummary", New Object() {org, grp, sdt, edt, InLocale}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetDateSummary(ByVal asyncResult As System.IAsyncResult) As DateSummary
            ' Any SoapException or WebException raised by the request is rethrown here, so the try
            ' block belongs around this call and not around BeginGetDateSummary.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DateSummary)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetDateSummaryAsync(ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean)
            ' Supplies Nothing as userState and delegates to the full overload.
            Me.GetDateSummaryAsync(org, grp, sdt, edt, InLocale, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDateSummaryAsync(ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal userState As Object)
            ' Created once and kept in a field, the delegate lets all GetDateSummaryAsync calls
            ' share one completion handler.
            If (Me.GetDateSummaryOperationCompleted Is Nothing) Then
                Me.GetDateSummaryOperationCompleted = AddressOf Me.OnGetDateSummaryOperationCompleted
            End If
            ' InLocale is sent as an xsd:boolean, i.e. the text true or false. sdt and edt travel
            ' as they are, with no date formatting applied here.
            Me.InvokeAsync("GetDateSummary", New Object() {org, grp, sdt, edt, InLocale}, Me.GetDateSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDateSummaryOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached. Otherwise the
            ' outcome of the call is lost.
            If (Not (Me.GetDateSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply, any error, the cancelled flag and userState are handed through, so
                ' handlers can tell overlapping GetDateSummaryAsync calls apart by userState.
                RaiseEvent GetDateSummaryCompleted(Me, New GetDateSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetVenueSummary", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVenueSummary(ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean) As VenueSummary
            ' Takes the same five parameters in the same order as GetDateSummary, so an argument
            ' list built for one serves the other. Only the SOAPAction and the reply type differ.
            Dim results() As Object = Me.Invoke("GetVenueSummary", New Object() {org, grp, sdt, edt, InLocale})
            ' results(0) becomes a VenueSummary, or Nothing for a nil reply element.
            Return CType(results(0),VenueSummary)
        End Function
        
        '''<remarks/>
        Public Function BeginGetVenueSummary(ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback runs on a worker thread, not on the thread that called Begin, so it
            ' must not update Windows Forms controls directly.
            Return Me.BeginInvoke("GetVenueSummary", New Object() {org, grp, sdt, edt, InLocale}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetVenueSummary(ByVal asyncResult As System.IAsyncResult) As VenueSummary
            ' Must receive the IAsyncResult returned by BeginGetVenueSummary. EndInvoke waits for
            ' completion and rethrows any error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),VenueSummary)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVenueSummaryAsync(ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean)
            ' This overload gives no userState, so CancelAsync cannot pick out a call made through
            ' it.
            Me.GetVenueSummaryAsync(org, grp, sdt, edt, InLocale, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVenueSummaryAsync(ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal userState As Object)
            ' The delegate field stays Nothing until the first asynchronous call and is reused for
            ' every call after it.
            If (Me.GetVenueSummaryOperationCompleted Is Nothing) Then
                Me.GetVenueSummaryOperationCompleted = AddressOf Me.OnGetVenueSummaryOperationCompleted
            End If
            ' A duplicate non-Nothing userState among pending calls on this instance makes
            ' InvokeAsync throw before any request is sent.
            Me.InvokeAsync("GetVenueSummary", New Object() {org, grp, sdt, edt, InLocale}, Me.GetVenueSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVenueSummaryOperationCompleted(ByVal arg As Object)
            ' Without a handler the result is dropped here, along with any error it carries.
            If (Not (Me.GetVenueSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler must inspect Error and Cancelled before it reads the VenueSummary from
                ' these arguments.
                RaiseEvent GetVenueSummaryCompleted(Me, New GetVenueSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTransactions", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As Transactions
            ' lid comes first, followed by the org, grp, sdt and edt of the summary calls.
            ' Compared with GetEditTransactions, the last four values tid, sig, rac and flg are
            ' not sent.
            Dim results() As Object = Me.Invoke("GetTransactions", New Object() {lid, org, grp, sdt, edt})
            ' results(0) is a Transactions instance, or Nothing when the reply element is nil.
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Function BeginGetTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The five values must keep the order lid, org, grp, sdt, edt, as in GetTransactions,
            ' because they are serialized by position.
            Return Me.BeginInvoke("GetTransactions", New Object() {lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetTransactions(ByVal asyncResult As System.IAsyncResult) As Transactions
            ' EndInvoke blocks until the request ends and rethrows any fault raised during it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTransactionsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards with Nothing as userState, so overlapping calls through this overload
            ' cannot be cancelled individually.
            Me.GetTransactionsAsync(lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTransactionsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Only the first GetTransactionsAsync call assigns this delegate. Later calls reuse
            ' it.
            If (Me.GetTransactionsOperationCompleted Is Nothing) Then
                Me.GetTransactionsOperationCompleted = AddressOf Me.OnGetTransactionsOperationCompleted
            End If
            ' The call returns immediately. Its completion is posted through the synchronization
            ' context captured here, and userState is what CancelAsync uses to find it.
            Me.InvokeAsync("GetTransactions", New Object() {lid, org, grp, sdt, edt}, Me.GetTransactionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransactionsOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the completed call produces no event and no error is
            ' seen.
            If (Not (Me.GetTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged, and the
                ' Transactions value is read from Results.
                RaiseEvent GetTransactionsCompleted(Me, New GetTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetCashReport", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCashReport(ByVal lid As Long, ByVal sdt As String, ByVal edt As String) As Transactions
            ' GetCashReport returns the same Transactions type as GetTransactions, so the same
            ' handling code can read both results.
            Dim results() As Object = Me.Invoke("GetCashReport", New Object() {lid, sdt, edt})
            ' results(0) is the deserialized Transactions, or Nothing if the reply element is nil.
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Function BeginGetCashReport(ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Three values in the order lid, sdt, edt. org and grp are not part of this
            ' operation's request.
            Return Me.BeginInvoke("GetCashReport", New Object() {lid, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetCashReport(ByVal asyncResult As System.IAsyncResult) As Transactions
            ' Pair this only with an IAsyncResult from BeginGetCashReport. Errors from the request
            ' are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCashReportAsync(ByVal lid As Long, ByVal sdt As String, ByVal edt As String)
            ' Nothing is passed as userState, so the completion event cannot identify which of
            ' several overlapping calls it belongs to.
            Me.GetCashReportAsync(lid, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCashReportAsync(ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' The completion delegate is set once per proxy instance and then shared by every
            ' GetCashReportAsync call.
            If (Me.GetCashReportOperationCompleted Is Nothing) Then
                Me.GetCashReportOperationCompleted = AddressOf Me.OnGetCashReportOperationCompleted
            End If
            ' Throws if a non-Nothing userState equals that of a call still pending on this
            ' instance.
            Me.InvokeAsync("GetCashReport", New Object() {lid, sdt, edt}, Me.GetCashReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCashReportOperationCompleted(ByVal arg As Object)
            ' Completion without a subscriber is dropped silently, errors included.
            If (Not (Me.GetCashReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error and Cancelled before they read the Transactions
                ' result.
                RaiseEvent GetCashReportCompleted(Me, New GetCashReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetDayReport", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDayReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean) As DayReport
            ' Six values in the order lid, org, grp, sdt, edt, InLocale, combining the lid of
            ' GetTransactions with the InLocale flag of the summary calls.
            Dim results() As Object = Me.Invoke("GetDayReport", New Object() {lid, org, grp, sdt, edt, InLocale})
            ' The cast throws InvalidCastException if the reply's first element is not a
            ' DayReport. A missing element becomes Nothing, so callers should check for Nothing.
            Return CType(results(0),DayReport)
        End Function
        
        '''<remarks/>
        Public Function BeginGetDayReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback runs on a worker thread once the reply arrives, and asyncState comes
            ' back through the AsyncState property of the IAsyncResult.
            Return Me.BeginInvoke("GetDayReport", New Object() {lid, org, grp, sdt, edt, InLocale}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetDayReport(ByVal asyncResult As System.IAsyncResult) As DayReport
            ' Blocks if the request is still running and rethrows any SoapException or
            ' WebException it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A nil reply element gives Nothing, so callers should check for Nothing before they
            ' use the DayReport.
            Return CType(results(0),DayReport)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetDayReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean)
            ' This overload supplies Nothing as userState, so the call cannot be cancelled on its
            ' own.
            Me.GetDayReportAsync(lid, org, grp, sdt, edt, InLocale, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDayReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal userState As Object)
            ' The delegate is assigned on first use and reused for every later GetDayReportAsync
            ' call.
            If (Me.GetDayReportOperationCompleted Is Nothing) Then
                Me.GetDayReportOperationCompleted = AddressOf Me.OnGetDayReportOperationCompleted
            End If
            ' InvokeAsync returns at once, and the reply is delivered through
            ' OnGetDayReportOperationCompleted on the synchronization context captured at this
            ' point.
            Me.InvokeAsync("GetDayReport", New Object() {lid, org, grp, sdt, edt, InLocale}, Me.GetDayReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDayReportOperationCompleted(ByVal arg As Object)
            ' No attached handler means the reply is discarded, along with any error or
            ' cancellation.
            If (Not (Me.GetDayReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DayReport result, any error, the cancelled flag and userState are passed on
                ' as received.
                RaiseEvent GetDayReportCompleted(Me, New GetDayReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
