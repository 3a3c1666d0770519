Imports System.Net
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program as a user runs it: TermComsMod.Main on its own UI thread, against a SolvaraHub
''' stand-in in this process, its Qax dialogs answered from a timer in the order the test queued
''' the replies. A dialog with no reply queued is cancelled and noted as UNEXPECTED.
''' </summary>
Friend Module Program
    Friend Main As TermComsMain
    Friend ReadOnly Seen As New List(Of String)
    Friend SignInSeen As List(Of String)
    Private ReadOnly replies As New Queue(Of Object())

    ''' <summary>Starts the program once, signing in with the given access strings.</summary>
    Friend Sub Start()
        If Main IsNot Nothing Then Exit Sub
        NewHub()
        Dim queued As Object()() = replies.ToArray
        replies.Clear()
        Answer("IOM/SOLVARA/WRONG") : Answer() : Answer("IOM/NONE/X") : Answer() : Answer("T")
        Array.ForEach(queued, AddressOf replies.Enqueue)
        Dim ui As New Thread(Sub()
                                 Dim tm As New Windows.Forms.Timer With {.Interval = 50}
                                 AddHandler tm.Tick, AddressOf Tick
                                 tm.Start()
                                 TermComsMod.Main()
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        For i As Integer = 1 To 600
            If Main IsNot Nothing AndAlso SignedIn Then Exit For
            Thread.Sleep(50)
        Next
        SignInSeen = Seen.ToList
    End Sub

    ''' <summary>A fresh hub, from hub.xml, on a new port; the web proxy points at it.</summary>
    Friend Function NewHub() As Integer
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim hub As New SolvaraHub.Hub(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "hub.xml"))
        Dim t As New Thread(Sub() SolvaraHub.HubProgram.Serve(port, hub))
        t.IsBackground = True
        t.Start()
        For i As Integer = 1 To 100
            Try
                Using c As New Sockets.TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As Sockets.SocketException
                Thread.Sleep(50)
            End Try
        Next
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
        Return port
    End Function

    ''' <summary>Queues the reply to the next dialog: its text, its button (Ok or Cancel; Nothing closes it as the system does), the dates picked on its calendar.</summary>
    Friend Sub Answer(Optional ByVal text As String = Nothing, Optional ByVal ok As Boolean? = True, Optional ByVal dates() As Date = Nothing)
        SyncLock replies
            replies.Enqueue(New Object() {text, ok, dates})
        End SyncLock
    End Sub

    ''' <summary>
    ''' Runs the action on the UI thread, as clicks would, against a new hub after a refresh of the
    ''' community (btnCmy), with Seen emptied; every queued reply must be used.
    ''' </summary>
    Friend Sub Act(ByVal action As Action)
        Start()
        NewHub()
        Seen.Clear()
        Dim ar As IAsyncResult = Main.BeginInvoke(Sub()
                                                      Main.btnCmy.PerformClick()
                                                      action()
                                                  End Sub)
        If Not ar.AsyncWaitHandle.WaitOne(120000) Then Throw New TimeoutException("the program did not come back")
        Main.EndInvoke(ar)
        SyncLock replies
            Dim unused As Integer = replies.Count
            replies.Clear()
            Assert.Equal(0, unused)
        End SyncLock
    End Sub

    ''' <summary>A click on a list, as the user makes it.</summary>
    Friend Sub Choose(ByVal list As ListBox, ByVal item As String)
        list.SelectedIndex = list.FindStringExact(item)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list, {EventArgs.Empty})
    End Sub

    ''' <summary>A private field of the main form: pnt, the reports, or rst, the race result window.</summary>
    Friend Function Field(Of T)(ByVal name As String) As T
        Return CType(GetType(TermComsMain).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Main), T)
    End Function

    ''' <summary>The lines the last report laid out, cells joined by " | ".</summary>
    Friend Function Report() As List(Of String)
        Return Field(Of TermComsPrint)("pnt").lines.Select(Function(l) String.Join(" | ", l.cells)).ToList
    End Function

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If TypeOf f Is TermComsMain Then Main = CType(f, TermComsMain)
            If Not f.Visible Then Continue For
            If TypeOf f Is PrintPreviewDialog Then
                Dim ppc As PrintPreviewControl = CType(f, PrintPreviewDialog).PrintPreviewControl
                ppc.Refresh()
                Dim pages() As Printing.PreviewPageInfo = CType(GetType(PrintPreviewControl).GetField("page_infos", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(ppc), Printing.PreviewPageInfo())
                Seen.Add("PREVIEW " & ppc.Document.DocumentName & " " & If(pages Is Nothing, 0, pages.Length) & " PAGES")
                f.Close()
                Continue For
            End If
            If f.Controls.Find("btnOk", False).Length = 0 Then Continue For
            Dim r() As Object = {Nothing, False, Nothing}
            SyncLock replies
                If replies.Count > 0 Then r = replies.Dequeue Else Seen.Add("UNEXPECTED")
            End SyncLock
            Dim cal As RosCalendar.rosCalendar = f.Controls.OfType(Of RosCalendar.rosCalendar).First
            If f.Controls("txtIn").Visible Then
                Seen.Add(f.Controls("txtIn").Text.Replace(vbCr, "").Replace(vbLf, "|"))
            ElseIf cal.Visible Then
                Seen.Add("CALENDAR " & cal.msg)
            End If
            If r(0) IsNot Nothing Then f.Controls("txtOut").Text = CStr(r(0))
            If r(2) IsNot Nothing Then
                Dim mc As MonthCalendar = cal.Controls.OfType(Of MonthCalendar).First
                For Each d As Date In CType(r(2), Date())
                    mc.SetDate(d)
                    GetType(MonthCalendar).GetMethod("OnDateSelected", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(mc, {New DateRangeEventArgs(d, d)})
                Next
            End If
            If r(1) Is Nothing Then f.Close() Else CType(f.Controls(If(CBool(r(1)), "btnOk", "btnCancel")), Button).PerformClick()
        Next
    End Sub
End Module
