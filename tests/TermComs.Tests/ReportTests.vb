''' <summary>Jobs 15 to 21: the six reports, each after its date dialog, in a print preview that shows its page.</summary>
Public Class ReportTests
    ''' <summary>
    ''' Tick picks these dates on the calendar one after the other, and the reports show them as
    ''' 2026-12-01 to 2026-12-03.
    ''' </summary>
    Private ReadOnly range() As Date = {#12/1/2026#, #12/3/2026#}

    ''' <summary>
    ''' Queues the calendar reply unless the report has no date dialog, then chooses Douglas Bets
    ''' and clicks. The last dialog must be a one-page preview, and the report's lines are returned.
    ''' </summary>
    Private Function Run(ByVal button As Func(Of Button), Optional ByVal dates As Boolean = True) As List(Of String)
        If dates Then Answer(dates:=range)
        Act(Sub()
                Choose(Main.lstOrg, "Douglas Bets")
                button().PerformClick()
            End Sub)
        Assert.Matches("^PREVIEW .* 1 PAGES$", Seen.Last)
        Return Report()
    End Function

    <Fact>
    Public Sub TransactionsListEachWagerAndTheTotals()
        Dim r As List(Of String) = Run(Function() Main.btnTransactions)
        Assert.Equal({"CALENDAR Transactions", "PREVIEW TRANSACTIONS 1 PAGES"}, Seen)
        ' The first seven lines are the heading. Group and Venue are blank because only the
        ' organisation was chosen.
        Assert.Equal({"TRANSACTIONS", "Community | SOLVARA", "Organisation | Douglas Bets", "Group | ", "Venue | ", "Dates | 2026-12-01 to 2026-12-03", "Currency | GBP"}, r.Take(7))
        Assert.Contains("2026-12-01 | S100202 | Harbour Inn | Wheeling Downs | 1 | PLC | 5 | 15.80 | 64.29 | 0.00 | Won", r)
        Assert.Equal("TOTALS | 12 wagers |  |  |  |  |  | 168.27 | 128.64 | 0.00", r.Last)
    End Sub

    <Fact>
    Public Sub VenueListGivesEachVenuesBalancesAndWagersByStatus()
        ' False, because the venue list opens no calendar, so no dates are queued.
        Dim r As List(Of String) = Run(Function() Main.btnVenueList, False)
        Assert.Contains("210001 | Harbour Inn | 426.68 | 87.71 | 34.76 | 6 | 2 | 7.90 | 3 | 18.96 | 1 | 7.90", r)
        Assert.Equal("TOTALS | 3 venues | 1657.45 | 297.24 | 248.85 | 18 | 3 | 47.40 | 7 | 71.89 | 8 | 129.56", r.Last)
    End Sub

    <Fact>
    Public Sub DateSummaryGivesADayALineInTheChosenCurrency()
        Dim r As List(Of String) = Run(Function() Main.btnDateSummary)
        Assert.Contains("2026-12-01 | 4 | 58.46 | 77.53 | 14.61", r)
        Assert.Equal("TOTALS | 12 | 168.27 | 128.64 | 14.02", r.Last)
        Dim red As Color
        Answer(dates:=range)
        Act(Sub()
                Choose(Main.lstOrg, "Douglas Bets")
                Main.btnLocale.PerformClick()
                red = Main.btnLocale.BackColor
                Main.btnDateSummary.PerformClick()
            End Sub)
        r = Report()
        Assert.Equal("PREVIEW DATE SUMMARY 1 PAGES", Seen.Last)
        Assert.Equal(Color.Red, red)
        Assert.Contains("Currency | US$", r)
        ' 213.00 is 168.27 divided by 0.79, the base rate the community tests expect for Douglas
        ' Bets. The other totals change by about the same factor.
        Assert.Equal("TOTALS | 12 | 213.00 | 162.83 | 17.75", r.Last)
    End Sub

    <Fact>
    Public Sub CashReportNeedsAVenueAndTotalsItsWagers()
        ' The one reply acknowledges the refusal when no venue is chosen.
        Answer()
        Act(Sub() Main.btnCashReport.PerformClick())
        Assert.Equal({"CASH REPORT||REQUIRES A VENUE!"}, Seen)
        Answer(dates:=range)
        Act(Sub()
                Choose(Main.lstOrg, "Douglas Bets")
                Choose(Main.lstGrp, "Harbour")
                Choose(Main.lstVen, "Sea Terminal")
                Main.chkWithList.Checked = True
                Main.btnCashReport.PerformClick()
            End Sub)
        Dim r As List(Of String) = Report()
        Assert.Equal("PREVIEW CASH REPORT 1 PAGES", Seen.Last)
        Assert.Contains("2026-12-02 | S100211 | Sea Terminal | Belmont Park | 2 | PLC | 4 | 3.95 | 0.00 | 0.00 | Lost", r)
        ' Net is stakes less payouts and refunds: 5.53 minus 6.77 minus 0.00 gives -1.24.
        Assert.Equal({"Wagers | 2", "Stakes | 5.53", "Payouts | 6.77", "Refunds | 0.00", "Net | -1.24"}, r.Skip(r.Count - 5))
    End Sub

    <Fact>
    Public Sub DayReportTotalsByStatusSportPoolAndTrack()
        Dim r As List(Of String) = Run(Function() Main.btnDayReport)
        ' The status lines add up to All: 7 plus 5 is 12 wagers, 71.89 plus 96.38 is 168.27, and
        ' 107.86 plus 20.78 is 128.64.
        Assert.Equal({"All | 12 | 168.27 | 128.64", "Active | 0 | 0.00 | 0.00", "Resolved | 7 | 71.89 | 107.86", "Settled | 5 | 96.38 | 20.78"}, r.Skip(9).Take(4))
        Assert.Contains("Greyhound | 4 | 58.46 | 70.76 | 14.61", r)
        Assert.Contains("TRI | 6 | 60.04 | 43.57 | 10.00", r)
        Assert.Equal("WHE | 4 | 58.46 | 70.76 | 14.61", r.Last)
    End Sub

    <Fact>
    Public Sub VenueSummaryGivesAVenueALine()
        Dim r As List(Of String) = Run(Function() Main.btnTraansactionsVenue)
        Assert.Contains("Harbour Inn | 4 | 26.86 | 78.46 | 6.71", r)
        ' These are the same totals the date summary expects, split here by venue instead of by
        ' day.
        Assert.Equal("TOTALS | 12 | 168.27 | 128.64 | 14.02", r.Last)
    End Sub
End Class
