''' <summary>Jobs 22 to 24: finding wagers, editing and recording them, and their race results.</summary>
Public Class WagerTests
    ''' <summary>
    ''' Each search opens a calendar, and every test answers it with this range of 1 to 3 December.
    ''' </summary>
    Private ReadOnly range() As Date = {#12/1/2026#, #12/3/2026#}

    ''' <summary>Signs in to Douglas Bets and finds its wagers of 1 to 3 December.</summary>
    Private Sub FindWagers()
        Choose(Main.lstOrg, "Douglas Bets")
        ' This click opens the date calendar, which takes one queued date answer.
        Main.btnGetWagerDate.PerformClick()
    End Sub

    Private Function Wagers() As String()
        Return Main.lstWagers.Items.Cast(Of String).ToArray
    End Function

    <Fact>
    Public Sub FindsWagersByTrackAndClearsTheFilter()
        Dim bel, all, none As String(), count As String
        ' There are three ranges for the three searches, then a bare Answer() dismisses the
        ' message raised by the non-numeric race.
        Answer(dates:=range) : Answer(dates:=range) : Answer(dates:=range) : Answer()
        Act(Sub()
                ' Lower-case "bel" still matches the Belmont Park (BEL) wagers, so case is ignored
                ' for the track.
                Main.txtTidx.Text = "bel"
                FindWagers()
                bel = Wagers()
                count = Main.labCount.Text
                Main.btnClearTid.PerformClick()
                ' With the track cleared, the same range yields all 12 wagers.
                Main.btnGetWagerDate.PerformClick()
                all = Wagers()
                Main.txtRacx.Text = "two"
                ' "two" is not a number, so a message is shown and the list is left empty instead
                ' of being searched.
                Main.btnGetWagerDate.PerformClick()
                none = Wagers()
                Main.btnClearRace.PerformClick()
            End Sub)
        Assert.Equal({"S100203", "S100211", "S100215", "S100216", "S100217"}, bel)
        Assert.Equal("5", count)
        Assert.Equal(12, all.Length)
        Assert.Empty(none)
        ' The message is logged as its title followed by its lines, joined by "||".
        Assert.Equal("FIND BETS||RACE two|IS NOT A NUMBER", Seen.Last)
    End Sub

    <Fact>
    Public Sub OnlyOneStatusFilterIsSentActiveBeforeResolvedBeforeSettled()
        Dim found As New List(Of Integer)
        Answer(dates:=range) : Answer(dates:=range) : Answer(dates:=range)
        Act(Sub()
                Main.chkSettled.Checked = True
                FindWagers()
                found.Add(Main.lstWagers.Items.Count)
                ' Resolved outranks Settled, so only the resolved filter is sent and 7 wagers
                ' appear.
                Main.chkResolved.Checked = True
                Main.btnGetWagerDate.PerformClick()
                found.Add(Main.lstWagers.Items.Count)
                ' Active outranks both, and no active wagers fall in this range, giving 0.
                Main.chkActive.Checked = True
                Main.btnGetWagerDate.PerformClick()
                found.Add(Main.lstWagers.Items.Count)
                Main.chkActive.Checked = False : Main.chkResolved.Checked = False : Main.chkSettled.Checked = False
            End Sub)
        ' The counts are not sums of the checked boxes, because only the highest-ranked status is
        ' ever sent.
        Assert.Equal({5, 7, 0}, found)
    End Sub

    <Fact>
    Public Sub SetsTheStatusAndRecordsThePayout()
        Dim shown As New List(Of String)
        Answer(dates:=range) : Answer(dates:=range)
        Act(Sub()
                FindWagers()
                ' Selecting an id loads that wager into the labels; S100211 starts as LOST
                ' RESOLVED.
                Main.lstWagers.SelectedItem = "S100211"
                shown.Add(Main.labSts.Text & " " & Main.labFlg.Text)
                ' Settled changes only the status flag in labFlg, while the outcome in labSts
                ' stays LOST until Won is pressed.
                Main.btnSettled.PerformClick()
                shown.Add(Main.labSts.Text & " " & Main.labFlg.Text)
                Main.btnWon.PerformClick()
                shown.Add(Main.labSts.Text & " " & Main.labFlg.Text)
                Main.txtPay.Text = "12.5"
                ' Update stores the payout of 12.5. After searching again, labCdt shows today's
                ' date as yyyy-MM-dd, so the record date comes from the save.
                Main.btnUpdate.PerformClick()
                Main.btnGetWagerDate.PerformClick()
                Main.lstWagers.SelectedItem = "S100211"
                shown.Add(Main.labSts.Text & " " & Main.labFlg.Text & " " & Main.txtPay.Text & " " & Main.labCdt.Text)
                Main.btnLost.PerformClick()
                shown.Add(Main.labSts.Text & " " & Main.labFlg.Text)
                Main.btnResolved.PerformClick()
                ' Active resets the outcome as well, giving ACTIVE ACTIVE, whereas Resolved and
                ' Settled leave the outcome alone.
                Main.btnActive.PerformClick()
                shown.Add(Main.labSts.Text & " " & Main.labFlg.Text)
            End Sub)
        Assert.Equal({"LOST RESOLVED", "LOST SETTLED", "WON SETTLED", "WON SETTLED 12.5 " & Today.ToString("yyyy-MM-dd"), "LOST SETTLED", "ACTIVE ACTIVE"}, shown)
    End Sub

    <Fact>
    Public Sub CancellingAWagerAsksFirstAndZeroesItsAmounts()
        Dim shown As New List(Of String)
        ' The first range is for the search, ok False declines the first confirmation, Answer()
        ' accepts the second, and the last range is for the re-search.
        Answer(dates:=range) : Answer(ok:=False) : Answer() : Answer(dates:=range)
        Act(Sub()
                FindWagers()
                Main.lstWagers.SelectedItem = "S100202"
                Main.btnCancel.PerformClick()
                ' The confirmation comes on Update: declining it leaves the payout at 64.29, and
                ' accepting the next one zeroes it.
                Main.btnUpdate.PerformClick()
                shown.Add(Main.txtPay.Text)
                Main.btnUpdate.PerformClick()
                shown.Add(Main.txtPay.Text)
                Main.btnGetWagerDate.PerformClick()
                Main.lstWagers.SelectedItem = "S100202"
                ' After searching again, the stored wager reads CANCEL with amount and payout both
                ' 0.
                shown.Add(Main.labSts.Text & " " & Main.labAmt.Text & " " & Main.txtPay.Text)
            End Sub)
        Assert.Equal({"64.29", "0", "CANCEL 0 0"}, shown)
        ' Index 1 is used because entry 0 is the search calendar.
        Assert.Equal("THIS WILL CANCEL THE BET||IT IS NON-REVERSIBLE||DO YOU WISHH TO CONTINUE?", Seen(1))
    End Sub

    <Fact>
    Public Sub ShowsAndHidesTheRaceResultOfTheChosenWager()
        Dim shown As New List(Of String)
        Answer(dates:=range) : Answer(dates:={#12/7/2026#, #12/7/2026#}) : Answer()
        Act(Sub()
                ' The form's private result window is reached through Field, and its single
                ' ListView holds one row per finishing line.
                Dim rst As TermResult = Field(Of TermResult)("rst")
                Dim lv As ListView = rst.Controls.OfType(Of ListView).First
                FindWagers()
                Main.lstWagers.SelectedItem = "S100203"
                Main.btnResult.PerformClick()
                shown.Add(rst.Visible & " " & rst.Controls("labRace").Text.Replace(vbCrLf, " / "))
                shown.Add(String.Join(" ", lv.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(i) i.Text)))
                ' A second click on the same wager hides the window again, so the button toggles
                ' it.
                Main.btnResult.PerformClick()
                shown.Add(rst.Visible.ToString)
                Main.lstWagers.SelectedItem = "S100211"
                ' Selecting another wager and clicking shows that wager's race, 2 December with
                ' three rows.
                Main.btnResult.PerformClick()
                shown.Add(rst.Visible & " " & rst.Controls("labRace").Text.Replace(vbCrLf, " / ") & " " & lv.Items.Count)
                rst.Close()
                shown.Add(rst.Visible.ToString)
                Main.btnResult.PerformClick()
                Choose(Main.lstOrg, "Ramsey Tote")
                Main.btnGetWagerDate.PerformClick()
                Main.lstWagers.SelectedItem = "S100222"
                ' S100222 has no stored result for YON race 4 on 7 December, so a message is
                ' shown, answered by the last queued Answer().
                Main.btnResult.PerformClick()
            End Sub)
        Assert.Equal({"True Belmont Park (BEL)  2026-12-01  Evening  RACE 2 / Thoroughbred",
                      "1 Harbour Light 12.31 7.39 4.92 WIN Win 1 2.00 12.31",
                      "False",
                      "True Belmont Park (BEL)  2026-12-02  Evening  RACE 2 / Thoroughbred 3",
                      "False"}, shown)
        Assert.Equal("GET RESULT||no result for YON 2026-12-07 race 4", Seen.Last)
    End Sub
End Class
