Imports System.Drawing.Printing

''' <summary>
''' The six reports. Each asks the hub for its data with the module's state (org, grp, lid, sDt,
''' eDt, InLocale, ...), lays out its lines, then shows them in a print preview, or prints them on
''' the default printer when NoPreview is set.
''' </summary>
Public Class TermComsPrint
    Private WithEvents doc As New PrintDocument
    ''' <summary>The laid-out report: a font and cells a line, each cell starting at its stop.</summary>
    Friend lines As New List(Of ReportLine)
    ''' <summary>
    ''' Index of the first line not yet drawn. It persists across PrintPage calls so each page
    ''' resumes where the last one stopped, and BeginPrint resets it.
    ''' </summary>
    Private nextLine As Integer

    ''' <summary>
    ''' stops and cells pair by index: cell i starts at stops(i). cells may be shorter than stops,
    ''' as in the day report's four-cell rows, but never longer, because PrintPage reads stops(i)
    ''' for every cell.
    ''' </summary>
    Friend Structure ReportLine
        Dim fnt As Font
        Dim stops() As Integer
        Dim cells() As String
    End Structure

    ''' <summary>
    ''' Each array gives the x offsets of its columns from the left margin. trxStops has 11 entries
    ''' to match the 11 transaction columns. sumStops has 5 for the name, count, stakes, payouts and
    ''' average columns of the summary reports.
    ''' </summary>
    Private ReadOnly trxStops() As Integer = {0, 65, 117, 192, 287, 317, 347, 402, 452, 502, 552}
    Private ReadOnly sumStops() As Integer = {0, 200, 290, 400, 510}

    Public Sub printTransactions()
        Try
            Dim r As wsSOLVARA.Transactions = wsd.GetTransactions(lid, org, grp, sDt, eDt)
            ' On any reply other than "success", Replied has already told the user, so nothing is
            ' laid out or printed.
            If Not Replied("TRANSACTIONS", r.exm) Then Exit Sub
            ' Heading clears lines, so it must run before any other Add for this report.
            Heading("TRANSACTIONS", True, exc)
            TransactionList(r)
            Preview()
        Catch ex As Exception
            ' Any exception from the service call, the layout or printing ends here, with the
            ' title, "REPORT FAILED" and the exception text joined by "||".
            ans = qa.Answer("TRANSACTIONS||REPORT FAILED||" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End Try
    End Sub

    Public Sub printVenueList()
        Try
            ' The venue list is for today only, so its heading omits the date range.
            Dim r As wsSOLVARA.VenueStatus = wsd.GetVenueStatus(Today.ToString("yyyy-MM-dd"), org, grp, exr)
            If Not Replied("VENUE LIST", r.exm) Then Exit Sub
            Heading("VENUE LIST " & Today.ToString("yyyy-MM-dd"), False, exc)
            ' Twelve stops for the twelve cells of each row.
            Dim stops() As Integer = {0, 50, 160, 215, 265, 315, 355, 385, 435, 465, 520, 550}
            Add(f8b, stops, "Id", "Venue", "Balance", "Cash", "Total", "Count", "Act", "Active", "Res", "Resolved", "Set", "Settled")
            ' Running totals for the ten columns after Id and Venue, in column order: t(0) is
            ' Balance and t(9) is Settled. Counts are summed as Double too, so 3 + 4 prints as
            ' "7".
            Dim t(9) As Double
            ' The row count comes from nvn, not from the length of ven.
            For cnt As Integer = 0 To r.nvn - 1
                With r.ven(cnt)
                    Add(f8r, stops, .lid.ToString, .ven, EditDouble(.bal.ToString), EditDouble(.csh.ToString), EditDouble(.tot.ToString), _
                        .cnt.ToString, .cna.ToString, EditDouble(.act.ToString), .cnr.ToString, EditDouble(.res.ToString), .cns.ToString, EditDouble(.sld.ToString))
                    t(0) += .bal : t(1) += .csh : t(2) += .tot : t(3) += .cnt : t(4) += .cna : t(5) += .act : t(6) += .cnr : t(7) += .res : t(8) += .cns : t(9) += .sld
                End With
            Next
            ' The second cell reads "N venues". It is not numeric, so it prints left-aligned at
            ' its stop.
            Add(f8b, stops, "TOTALS", r.nvn.ToString & " venues", EditDouble(t(0).ToString), EditDouble(t(1).ToString), EditDouble(t(2).ToString), _
                t(3).ToString, t(4).ToString, EditDouble(t(5).ToString), t(6).ToString, EditDouble(t(7).ToString), t(8).ToString, EditDouble(t(9).ToString))
            Preview()
        Catch ex As Exception
            ans = qa.Answer("VENUE LIST||REPORT FAILED||" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End Try
    End Sub

    Public Sub printTransactionDate()
        Try
            Dim r As wsSOLVARA.DateSummary = wsd.GetDateSummary(org, grp, sDt, eDt, InLocale)
            If Not Replied("DATE SUMMARY", r.exm) Then Exit Sub
            Heading("DATE SUMMARY", True, Currency())
            Add(f8b, sumStops, "Date", "Count", "Stakes", "Payouts", "Average")
            For cnt As Integer = 0 To r.nvn - 1
                With r.trx(cnt)
                    SummaryRow(f8r, .dat, .cnt, .amt, .pay, .avg.ToString)
                End With
            Next
            SummaryRow(f8b, "TOTALS", r.cnt, r.amt, r.pay, r.avg.ToString)
            Preview()
        Catch ex As Exception
            ans = qa.Answer("DATE SUMMARY||REPORT FAILED||" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End Try
    End Sub

    Public Sub printCashReport(ByVal withList As Boolean)
        Try
            ' Unlike GetTransactions, this call takes only the venue id and dates, not org or grp.
            Dim r As wsSOLVARA.Transactions = wsd.GetCashReport(lid, sDt, eDt)
            If Not Replied("CASH REPORT", r.exm) Then Exit Sub
            Heading("CASH REPORT", True, exc)
            If withList Then TransactionList(r)
            ' These totals are summed here independently of TransactionList, so the summary
            ' appears even when withList is False. For example, stakes 100, payouts 60 and refunds
            ' 10 give a Net of 30.
            Dim amt, pay, rfd As Double
            For cnt As Integer = 0 To r.ntx - 1
                amt += r.trx(cnt).amt : pay += r.trx(cnt).pay : rfd += r.trx(cnt).rfd
            Next
            Dim stops() As Integer = {0, 200}
            Add(f10b, stops, "Wagers", r.ntx.ToString)
            Add(f10b, stops, "Stakes", EditDouble(amt.ToString))
            Add(f10b, stops, "Payouts", EditDouble(pay.ToString))
            Add(f10b, stops, "Refunds", EditDouble(rfd.ToString))
            Add(f10b, stops, "Net", EditDouble((amt - pay - rfd).ToString))
            Preview()
        Catch ex As Exception
            ans = qa.Answer("CASH REPORT||REPORT FAILED||" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End Try
    End Sub

    Public Sub printDayReport()
        Try
            Dim r As wsSOLVARA.DayReport = wsd.GetDayReport(lid, org, grp, sDt, eDt, InLocale)
            If Not Replied("DAY REPORT", r.exm) Then Exit Sub
            Heading("DAY REPORT", True, Currency())
            ' The header has four cells against sumStops' five, so the Average column stays empty
            ' for the status rows below.
            Add(f8b, sumStops, "Wagers", "Count", "Stakes", "Payouts")
            Add(f8r, sumStops, "All", r.cntT.ToString, EditDouble(r.amtT.ToString), EditDouble(r.payT.ToString))
            Add(f8r, sumStops, "Active", r.cntA.ToString, EditDouble(r.amtA.ToString), EditDouble(r.payA.ToString))
            Add(f8r, sumStops, "Resolved", r.cntR.ToString, EditDouble(r.amtR.ToString), EditDouble(r.payR.ToString))
            Add(f8r, sumStops, "Settled", r.cntS.ToString, EditDouble(r.amtS.ToString), EditDouble(r.payS.ToString))
            Add(f8b, sumStops, "By sport", "Count", "Stakes", "Payouts", "Average")
            ' Each of the three breakdowns loops on its own count field: cspt, ctps or ctid.
            For cnt As Integer = 0 To r.cspt - 1
                With r.spt(cnt)
                    SummaryRow(f8r, GetSport(.spt), .cnt, .amt, .pay, .avg.ToString)
                End With
            Next
            Add(f8b, sumStops, "By pool", "Count", "Stakes", "Payouts", "Average")
            For cnt As Integer = 0 To r.ctps - 1
                With r.tps(cnt)
                    SummaryRow(f8r, .tps, .cnt, .amt, .pay, .avg.ToString)
                End With
            Next
            Add(f8b, sumStops, "By track", "Count", "Stakes", "Payouts", "Average")
            For cnt As Integer = 0 To r.ctid - 1
                With r.tid(cnt)
                    SummaryRow(f8r, .tid, .cnt, .amt, .pay, .avg.ToString)
                End With
            Next
            Preview()
        Catch ex As Exception
            ans = qa.Answer("DAY REPORT||REPORT FAILED||" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End Try
    End Sub

    Public Sub printTransactionVenue()
        Try
            Dim r As wsSOLVARA.VenueSummary = wsd.GetVenueSummary(org, grp, sDt, eDt, InLocale)
            If Not Replied("VENUE SUMMARY", r.exm) Then Exit Sub
            Heading("VENUE SUMMARY", True, Currency())
            Add(f8b, sumStops, "Venue", "Count", "Stakes", "Payouts", "Average")
            For cnt As Integer = 0 To r.nvn - 1
                With r.trx(cnt)
                    SummaryRow(f8r, .ven, .cnt, .amt, .pay, .avg.ToString)
                End With
            Next
            SummaryRow(f8b, "TOTALS", r.cnt, r.amt, r.pay, r.avg.ToString)
            Preview()
        Catch ex As Exception
            ans = qa.Answer("VENUE SUMMARY||REPORT FAILED||" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End Try
    End Sub

    ''' <summary>A line a wager, then the totals; the transactions and the cash report share it.</summary>
    Private Sub TransactionList(ByVal r As wsSOLVARA.Transactions)
        Dim amt, pay, rfd As Double
        ' Eleven headers for trxStops' eleven stops.
        Add(f8b, trxStops, "Date", "Serial", "Venue", "Track", "Race", "Pool", "Selection", "Stake", "Pay", "Refund", "Status")
        For cnt As Integer = 0 To r.ntx - 1
            With r.trx(cnt)
                Add(f8r, trxStops, .dat, .ser, .ven, .trk, .rac.ToString, .tps, .txt, EditDouble(.amt.ToString), EditDouble(.pay.ToString), EditDouble(.rfd.ToString), .sts)
                amt += .amt : pay += .pay : rfd += .rfd
            End With
        Next
        ' The five empty cells hold the Venue to Selection columns, so the three sums land under
        ' Stake, Pay and Refund. Status gets no cell.
        Add(f8b, trxStops, "TOTALS", r.ntx.ToString & " wagers", "", "", "", "", "", EditDouble(amt.ToString), EditDouble(pay.ToString), EditDouble(rfd.ToString))
    End Sub

    ''' <summary>
    ''' avg arrives as a string because every caller passes .avg.ToString. Only amt and pay are
    ''' formatted from Double here.
    ''' </summary>
    Private Sub SummaryRow(ByVal fnt As Font, ByVal name As String, ByVal cnt As Integer, ByVal amt As Double, ByVal pay As Double, ByVal avg As String)
        Add(fnt, sumStops, name, cnt.ToString, EditDouble(amt.ToString), EditDouble(pay.ToString), EditDouble(avg))
    End Sub

    ''' <summary>
    ''' Only the exact text "success" counts as a usable reply. Anything else is shown to the user
    ''' as the reason.
    ''' </summary>
    Private Function Replied(ByVal title As String, ByVal exm As String) As Boolean
        If exm = "success" Then Return True
        ans = qa.Answer(title & "||NOT AVAILABLE||" & exm, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        Return False
    End Function

    ''' <summary>
    ''' This matches the InLocale flag sent to the server, which decides the currency the summaries
    ''' come back in.
    ''' </summary>
    Private Function Currency() As String
        If InLocale Then Return exc
        Return "US$"
    End Function

    ''' <summary>
    ''' Every report starts with this block, so lines(0).cells(0) is always the title, which Preview
    ''' depends on.
    ''' </summary>
    Private Sub Heading(ByVal title As String, ByVal withDates As Boolean, ByVal cur As String)
        Dim stops() As Integer = {0, 120}
        lines.Clear()
        Add(f12b, stops, title)
        Add(f10b, stops, "Community", cmy)
        Add(f10b, stops, "Organisation", org)
        Add(f10b, stops, "Group", grp)
        Add(f10b, stops, "Venue", ven)
        If withDates Then Add(f10b, stops, "Dates", sDt & " to " & eDt)
        Add(f10b, stops, "Currency", cur)
        ' A single empty cell still takes a line's height, leaving a gap before the report body.
        Add(f8r, stops, "")
    End Sub

    ''' <summary>
    ''' The stops array is stored by reference. Lines added with trxStops or sumStops share one
    ''' array, so changing it later would move every such line.
    ''' </summary>
    Private Sub Add(ByVal fnt As Font, ByVal stops() As Integer, ByVal ParamArray cells() As String)
        lines.Add(New ReportLine With {.fnt = fnt, .stops = stops, .cells = cells})
    End Sub

    Private Sub Preview()
        ' A new document each time: Mono's preview keeps the print controller it finds on a document.
        doc = New PrintDocument
        ' This relies on Heading having filled lines first. An empty list would throw here.
        doc.DocumentName = lines(0).cells(0)
        If NoPreview Then
            ' Prints straight to the default printer, raising BeginPrint and then PrintPage until
            ' HasMorePages is False.
            doc.Print()
        Else
            Using dlg As New PrintPreviewDialog
                dlg.Document = doc
                dlg.Size = New Size(900, 980)
                ' The dialog blocks until it is closed. It renders the pages through the same
                ' BeginPrint and PrintPage handlers.
                dlg.ShowDialog()
            End Using
        End If
    End Sub

    Private Sub doc_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles doc.BeginPrint
        ' Without this reset, a second run over the same lines, such as printing from the preview,
        ' would start after the last line and produce an empty page.
        nextLine = 0
    End Sub

    ''' <summary>
    ''' Draws the lines that fit on the page. A number ends where the next cell starts, other text
    ''' starts at its stop.
    ''' </summary>
    Private Sub doc_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles doc.PrintPage
        Dim y As Single = e.MarginBounds.Top
        Dim right As New StringFormat With {.Alignment = StringAlignment.Far}
        Do While nextLine < lines.Count
            With lines(nextLine)
                ' The line height is the font's height plus 2 units of spacing.
                Dim h As Single = .fnt.GetHeight(e.Graphics) + 2
                ' The line that does not fit is not counted, so nextLine still points at it and it
                ' opens the next page.
                If y + h > e.MarginBounds.Bottom Then
                    e.HasMorePages = True
                    Exit Sub
                End If
                For cnt As Integer = 0 To .cells.Length - 1
                    Dim x As Single = e.MarginBounds.Left + .stops(cnt)
                    ' The first cell of a line is never right-aligned, even if it is numeric.
                    If IsNumeric(.cells(cnt)) And cnt > 0 Then
                        ' A number's right edge sits 8 units before the next stop, or 60 past its
                        ' own stop in the last column. For example, Stake at stop 402 ends at 444,
                        ' and in the cash report's {0, 200} layout a value ends at 260.
                        Dim x2 As Single = e.MarginBounds.Left + If(cnt < .stops.Length - 1, .stops(cnt + 1) - 8, .stops(cnt) + 60)
                        e.Graphics.DrawString(.cells(cnt), .fnt, Brushes.Black, x2, y, right)
                    Else
                        e.Graphics.DrawString(.cells(cnt), .fnt, Brushes.Black, x, y)
                    End If
                Next
                y += h
            End With
            nextLine += 1
        Loop
        ' All lines are drawn, so this is the last page.
        e.HasMorePages = False
    End Sub
End Class
