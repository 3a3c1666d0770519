' Drives an operator console form: button and list handlers route into private routines that
' prompt through the qa dialog object, call the wsd web service, and then refresh labels or print
' through pnt. The current selection lives in shared form fields (cmy, org, grp, ven, lid, tid,
' odx) that the list click handlers set, and several routines exit early when the field they need
' is empty. Bet editing runs in a fixed order: GetBets fills tx and lstWagers and resets stx to
' -1. Selecting a row sets stx and shows that bet, the status buttons change the in-memory record
' and flg, and UpdateTrx sends the selected record to the server. The date-ranged reports store
' the chosen range in sDt and eDt before they call the printer.
Partial Public Class TermComsMain
    Inherits System.Windows.Forms.Form

#Region " DISPLAY "


    ''' <summary>
    ''' Does nothing until a community is chosen. The prompt lists only the non-empty org, group and
    ''' venue parts, and when the operator confirms, the typed text comes back through qa.TextOut.
    ''' </summary>
    Private Sub SendMessage()
        If cmy = "" Then
            Exit Sub
        End If
        Dim aMessage As String
        Dim info As String = "SEND MESSAGE TO:-|CMY:\" + cmy
        If org <> "" Then info += "|ORG:\" + org
        If grp <> "" Then info += "|GRP:\" + grp
        If ven <> "" Then info += "|VEN:\" + ven
        If qa.Answer(info + "||MESSAGE READS...|", Qax.Presets.textOKCancel, "", 0, 0, 408, 496) Then
            aMessage = qa.TextOut
            Try
                ' The server replies with a status string, and only the exact text "success"
                ' counts as sent; any other reply is shown to the operator as the error.
                ' Exceptions from the call land in the catch below.
                Dim result As String = wsd.SendMessage(lid, org, grp, aMessage)
                If result = "success" Then
                    ans = qa.Answer("SEND MESSAGE||" + aMessage + "|SENT", Qax.Presets.onlyOK, "", 0, 0, 408, 496)
                Else
                    ans = qa.Answer("SEND MESSAGE ERROR||" + aMessage + "|NOT SENT|" + result, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
                End If
            Catch ex As Exception
                ans = qa.Answer("SEND MESSAGE ERROR|NOT SENT|" + ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Edits the pots rate of the organization at index odx, so odx must already point at org's
    ''' entry. The current value is offered to four decimals; for example, 1.5 shows as 1.5000.
    ''' </summary>
    Private Sub SetPotsRate()
        If org = "" Then Exit Sub
        Dim result As String
        Try
            If qa.Answer("||RESET||POTS EXCHANGE RATE:-|" + cy.org(odx).exo.ToString("0.0000"), Qax.Presets.textOKCancel, "", 0, 0, 408, 496) Then
                ' Double.Parse follows the current culture and throws on text that is not a
                ' number, which the catch reports as not changed.
                Dim aVal As Double = Double.Parse(qa.TextOut)
                result = wsd.SetPotsRate(org, aVal)
                ' This service call reports success as "complete", while the base and tax setters
                ' expect "success". The cached value is updated only after the server accepts it.
                If result = "complete" Then
                    ' The cache holds the value as a Single, so a figure like 1.23456789 keeps
                    ' only about seven significant digits.
                    cy.org(odx).exo = CSng(aVal)
                    DisplayRates()
                Else
                    ans = qa.Answer("||POTS EXCHANGE RATE|NOT CHANGED||EX:-|" + result, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
                End If
            End If
        Catch ex As Exception
            ans = qa.Answer("||POTS EXCHANGE RATE|NOT CHANGED||EX:-|" + ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as SetPotsRate, applied to the base rate field exr: prompt with the current value,
    ''' parse it, send it, and on "success" update the cached organization and redraw the rates.
    ''' </summary>
    Private Sub SetBaseRate()
        If org = "" Then Exit Sub
        Dim result As String
        Try
            If qa.Answer("||RESET||BASE EXCHANGE RATE:-|" + cy.org(odx).exr.ToString("0.0000"), Qax.Presets.textOKCancel, "", 0, 0, 408, 496) Then
                Dim aVal As Double = Double.Parse(qa.TextOut)
                result = wsd.SetBaseRate(org, aVal)
                If result = "success" Then
                    cy.org(odx).exr = CSng(aVal)
                    DisplayRates()
                Else
                    ans = qa.Answer("||BASE EXCHANGE RATE|NOT CHANGED||EX:-|" + result, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
                End If
            End If
        Catch ex As Exception
            ans = qa.Answer("||BASE EXCHANGE RATE|NOT CHANGED||EX:-|" + ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow again for the tax factor field exx, sent through SetTaxRate; a refused or failed
    ''' change leaves the cached value untouched.
    ''' </summary>
    Private Sub SetTaxFactor()
        If org = "" Then Exit Sub
        Dim result As String
        Try
            If qa.Answer("||RESET||TAX FACTOR:-|" + cy.org(odx).exx.ToString("0.0000"), Qax.Presets.textOKCancel, "", 0, 0, 408, 496) Then
                Dim aVal As Double = Double.Parse(qa.TextOut)
                result = wsd.SetTaxRate(org, aVal)
                If result = "success" Then
                    cy.org(odx).exx = CSng(aVal)
                    DisplayRates()
                Else
                    ans = qa.Answer("||TAX FACTOR|NOT CHANGED||EX:-|" + result, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
                End If
            End If
        Catch ex As Exception
            ans = qa.Answer("||TAX FACTOR|NOT CHANGED||EX:-|" + ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End Try
    End Sub
    ''' <summary>
    ''' Asks only for confirmation, not for text. The current cmy is sent as it stands, with no
    ''' check that a community has been chosen.
    ''' </summary>
    Private Sub SetHeader()
        Try
            If qa.Answer("||RESET GWS HEADER||This routine will:-|Reset GWS Heder|Load TrackMap|Load Base Exchange Rates|Load Pools|Retrieve AXS control", Qax.Presets.textOKCancel, "", 0, 0, 408, 496) Then
                Dim result As String = wsd.SetupGWS(cmy)
                If result = "success" Then
                    ans = qa.Answer("||GWS HEADER:-||RESET", Qax.Presets.onlyOK, "", 0, 0, 408, 496)
                Else
                    ans = qa.Answer("||GWS HEADER:-||NOT RESET||EX:-|" + result, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
                End If
            End If
        Catch ex As Exception
            ans = qa.Answer("||GWS HEADER:-||NOT RESET||EX:-|" + ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End Try
    End Sub

    ''' <summary>
    ''' Cancelling the date dialog prints nothing and leaves sDt and eDt at their earlier values. On
    ''' OK, the range is stored in those form fields before the print call.
    ''' </summary>
    Private Sub TransactionPrint()
        If Not qa.Answer("Transactions", Qax.Presets.twoDatesOK, "", 0, 0, 408, 496) Then Exit Sub
        sDt = qa.sDate : eDt = qa.eDate
        pnt.printTransactions()
    End Sub
    ''' <summary>
    ''' Prints straight away, with no date prompt.
    ''' </summary>
    Private Sub VenueListPrint()
        pnt.printVenueList()
    End Sub
    Private Sub DateSummaryPrint()
        If Not qa.Answer("Transactions", Qax.Presets.twoDatesOK, "", 0, 0, 408, 496) Then Exit Sub
        sDt = qa.sDate : eDt = qa.eDate
        pnt.printTransactionDate()
    End Sub
    ''' <summary>
    ''' A cash report needs a venue, marked by a non-zero lid. The chkWithList state is passed
    ''' through as the print call's only argument.
    ''' </summary>
    Private Sub CashReportPrint()
        If lid = 0 Then
            ans = qa.Answer("CASH REPORT||REQUIRES A VENUE!", Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            Exit Sub
        End If
        If Not qa.Answer("Cash Report", Qax.Presets.twoDatesOK, "", 0, 0, 408, 496) Then Exit Sub
        sDt = qa.sDate : eDt = qa.eDate
        pnt.printCashReport(chkWithList.Checked)
    End Sub
    Private Sub DayReportPrint()
        If Not qa.Answer("Transactions", Qax.Presets.twoDatesOK, "", 0, 0, 408, 496) Then Exit Sub
        sDt = qa.sDate : eDt = qa.eDate
        pnt.printDayReport()
    End Sub
    Private Sub VenueSummaryPrint()
        If Not qa.Answer("Transactions", Qax.Presets.twoDatesOK, "", 0, 0, 408, 496) Then Exit Sub
        sDt = qa.sDate : eDt = qa.eDate
        pnt.printTransactionVenue()
    End Sub

    ''' <summary>
    ''' Searches every organization, group and venue in cy for a venue whose lid equals x. The loops
    ''' run up to nog, ngp and nvn inclusively, so those values act as last indexes, not counts.
    ''' Exit For leaves only the innermost loop, so the result flag is checked again at each outer
    ''' level to stop the whole search at the first match.
    ''' </summary>
    Private Function LidExists(ByVal x As Long) As Boolean
        Dim ox, gx As Integer
        Dim result As Boolean = False
        For ox = 0 To cy.nog
            For gx = 0 To cy.org(ox).ngp
                For vx As Integer = 0 To cy.org(ox).grp(gx).nvn
                    If cy.org(ox).grp(gx).ven(vx).lid = x Then
                        result = True
                        Exit For
                    End If
                Next
                If result Then Exit For
            Next
            If result Then Exit For
        Next
        Return result
    End Function

    ''' <summary>
    ''' Draws random ids until one is not already used by a venue. NextDouble times 999999 gives 0
    ''' up to just under 999999, and anything under 100000 is raised by 100000. Example: 0.05 gives
    ''' 49999.95, raised to 149999.95, which CLng rounds to 150000. The same rounded value is both
    ''' checked and returned.
    ''' </summary>
    Private Function NextLid() As Long
        Dim newLid As Double = 0
        Dim found As Boolean = False
        Dim rnd As New Random
        Do Until found
            newLid = rnd.NextDouble * 999999
            If newLid < 100000 Then newLid += 100000
            If Not LidExists(CLng(newLid)) Then
                found = True
            End If
        Loop
        Return CLng(newLid)
    End Function

    ''' <summary>
    ''' Asks for a date range, reads the filter boxes, fetches the matching transactions and lists
    ''' their serials. An empty race box means race 0. A non-numeric race aborts before any server
    ''' call, but only after the list and the bet labels have been cleared.
    ''' </summary>
    Private Sub GetBets()
        Dim bsp As Integer

        If Not qa.Answer("Date Range", Qax.Presets.twoDatesOK, "", 0, 0, 408, 496) Then Exit Sub
        sDt = qa.sDate : eDt = qa.eDate
        ClearBet()
        lstWagers.Items.Clear()
        labT.Text = "BETS:- " + cmy + ":" + org + " " + grp + " " + ven + " " + sDt + " X " + eDt
        labCount.Text = ""
        tid = txtTidx.Text.Trim
        sig = txtSigx.Text.Trim()
        If txtRacx.Text.Trim = "" Then
            rac = 0
        ElseIf Not IsNumeric(txtRacx.Text) Then
            ans = qa.Answer("FIND BETS||RACE " + txtRacx.Text + "|IS NOT A NUMBER", Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            Exit Sub
        Else
            rac = CInt(txtRacx.Text)
        End If
        ' Only one status filter is sent. Active takes precedence over resolved, and resolved over
        ' settled; with none checked, 0 is sent.
        If chkActive.Checked Then
            bsp = 1
        ElseIf chkResolved.Checked Then
            bsp = 2
        ElseIf chkSettled.Checked Then
            bsp = 3
        Else
            bsp = 0
        End If
        ' The returned tx is kept for later use, and its positions match the lstWagers indexes,
        ' which is how stx finds a record.
        tx = wsd.GetEditTransactions(lid, org, grp, sDt, eDt, tid, sig, rac, bsp)
        lstWagers.BeginUpdate()
        For x As Integer = 0 To tx.ntx - 1
            lstWagers.Items.Add(tx.trx(x).ser)
        Next
        lstWagers.EndUpdate()
        labCount.Text = tx.ntx.ToString
        ' Setting stx to -1 marks that no bet is selected, so SetStatus does nothing until a row
        ' is picked.
        stx = -1
    End Sub
    ''' <summary>
    ''' Blanks the bet detail labels and the pay and refund boxes. labFlg is not among them.
    ''' </summary>
    Public Sub ClearBet()
        labTid.Text = Nothing
        labTrk.Text = Nothing
        labVen.Text = Nothing
        labDat.Text = Nothing
        labSig.Text = Nothing
        labRac.Text = Nothing
        labDol.Text = Nothing
        labTps.Text = Nothing
        labTxt.Text = Nothing
        labExr.Text = Nothing
        labAmt.Text = Nothing
        labCdt.Text = Nothing
        labSts.Text = Nothing
        txtPay.Text = Nothing
        txtRfd.Text = Nothing
    End Sub
    Private Sub GetRaceResult()
        Try
            ' The mode flips before the server is asked, so each press alternates between showing
            ' and hiding the result window. The button colour marks the current mode, and a result
            ' that is not shown turns the mode back off.
            InResultMode = Not InResultMode
            If InResultMode Then
                btnResult.BackColor = System.Drawing.Color.RosyBrown
                ' stx must point at a listed bet. With none selected, stx is -1, the indexing
                ' throws, and the catch below turns the mode back off.
                Dim aResult As wsSOLVARA.RaceResult = wsd.GetRaceResult(tx.trx(stx).tid, tx.trx(stx).dat, tx.trx(stx).rac)
                If aResult.exm <> "success" Then
                    InResultMode = False : btnResult.BackColor = System.Drawing.Color.Green
                    ans = qa.Answer("GET RESULT||" + aResult.exm, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
                    Exit Sub
                End If
                rst.Show()
                rst.DisplayAresult(aResult)
            Else
                btnResult.BackColor = System.Drawing.Color.Green
                rst.Hide()
            End If
        Catch ex As Exception
            InResultMode = False : btnResult.BackColor = System.Drawing.Color.Green
            ans = qa.Answer("GET RESULT FAILED||" + tid + " Race " + rac.ToString + "||" + ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a new transaction record from the selected bet and sends it to the server. Serial,
    ''' date, status, amount and flag come from the in-memory record, so a status chosen with the
    ''' buttons is sent here.
    ''' </summary>
    Private Sub UpdateTrx()
        Try
            Dim aTrx As New wsSOLVARA.transactioninfo
            aTrx.dat = tx.trx(stx).dat
            aTrx.ser = tx.trx(stx).ser
            aTrx.sts = tx.trx(stx).sts
            aTrx.amt = tx.trx(stx).amt
            ' After confirmation, a CANCEL status zeroes the amount, refund and payout. Declining
            ' exits without sending anything.
            If aTrx.sts.ToUpper = "CANCEL" Then
                If qa.Answer("THIS WILL CANCEL THE BET||IT IS NON-REVERSIBLE||DO YOU WISHH TO CONTINUE?", Qax.Presets.textOKCancel, "", 0, 0, 408, 496) Then
                    aTrx.amt = 0 : aTrx.rfd = 0 : aTrx.pay = 0
                    txtPay.Text = "0"
                    txtRfd.Text = "0"
                Else
                    Exit Sub
                End If
            Else
                ' Pay and refund are parsed from the text boxes. A value of zero or less is not
                ' copied, so that field keeps whatever the new object started with. Text that is
                ' not a number throws and is reported as not recorded.
                Dim aVal As Double = Double.Parse(txtPay.Text)
                If aVal > 0 Then aTrx.pay = aVal
                aVal = Double.Parse(txtRfd.Text)
                If aVal > 0 Then aTrx.rfd = aVal
            End If
            ' The change is stamped with the local date and time, on a 24-hour clock.
            aTrx.cdt = Today.ToString("yyyy-MM-dd")
            aTrx.ctm = TimeOfDay.ToString("HH:mm")
            aTrx.flg = tx.trx(stx).flg
            ' The venue id and name go out as ldx and vns, copied from the lid and ven of the
            ' selected bet.
            aTrx.ldx = tx.trx(stx).lid
            aTrx.vns = tx.trx(stx).ven
            ' Only this outgoing copy carries the new pay and refund; the entries in tx keep their
            ' earlier amounts.
            Dim result As String = wsd.UpdateTransaction(aTrx)
            If result <> "success" Then
                ans = qa.Answer("OOPS! BET EDIT||CHANGES WERE NOT RECORDED!||" + result, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            End If

        Catch ex As Exception
            ans = qa.Answer("OOPS! BET EDIT||CHANGES WERE NOT RECORDED!||" + ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End Try

    End Sub

    ''' <summary>
    ''' Changes the selected bet in memory only; nothing reaches the server until UpdateTrx. ACTIVE
    ''' sets flag 1, while RESOLVED and SETTLED set flags 2 and 3 without touching the status text.
    ''' LOST, REFUND and CANCEL set the status and flag 3, and WON sets the status and keeps the
    ''' current flg. The flag is then written back to the record and the bet is redrawn.
    ''' </summary>
    Private Sub SetStatus(ByVal a As String)
        If stx < 0 Then Exit Sub
        Select Case a
            Case "ACTIVE"
                tx.trx(stx).sts = a
                flg = 1
            Case "RESOLVED"
                flg = 2
            Case "SETTLED"
                flg = 3
            Case "LOST"
                tx.trx(stx).sts = a
                flg = 3
            Case "WON"
                tx.trx(stx).sts = a
            Case "REFUND"
                tx.trx(stx).sts = a
                flg = 3
            Case "CANCEL"
                tx.trx(stx).sts = a
                flg = 3
        End Select
        tx.trx(stx).flg = flg
        DisplayBet()
    End Sub

    Private Sub SelectBet()
        stx = lstWagers.SelectedIndex
        ' Clearing the list for a new search reports no selection.
        If stx < 0 Then Exit Sub
        DisplayBet()
    End Sub

    ''' <summary>
    ''' Needs stx at a valid index. The record's flag is copied into the shared flg field, which
    ''' SetStatus reuses; for example, WON keeps this flag.
    ''' </summary>
    Private Sub DisplayBet()
        Dim wgr As wsSOLVARA.transactioninfo
        ClearBet()
        wgr = tx.trx(stx)
        flg = wgr.flg

        labTrk.Text = wgr.trk
        labVen.Text = wgr.ven
        labTid.Text = wgr.tid
        labDat.Text = wgr.dat
        labSig.Text = wgr.sig
        labRac.Text = wgr.rac.ToString
        labDol.Text = CStr(wgr.dol)
        labTps.Text = wgr.tps
        labTxt.Text = wgr.txt
        labExr.Text = wgr.exr.ToString
        labAmt.Text = CStr(wgr.amt)
        labCdt.Text = wgr.cdt
        labSts.Text = wgr.sts.ToUpper
        ' Pay and refund go into editable boxes, from which UpdateTrx reads them back.
        txtPay.Text = wgr.pay.ToString
        txtRfd.Text = wgr.rfd.ToString
        DisplayFlag()
    End Sub

    ''' <summary>
    ''' A flag outside 1 to 3 leaves labFlg showing its earlier text, since ClearBet does not blank
    ''' it.
    ''' </summary>
    Private Sub DisplayFlag()
        Select Case flg
            Case 1
                labFlg.Text = "ACTIVE"
            Case 2
                labFlg.Text = "RESOLVED"
            Case 3
                labFlg.Text = "SETTLED"
        End Select
    End Sub


    Private Sub lstOrg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstOrg.Click
        org = lstOrg.Text
        SelectOrganization()
    End Sub

    Private Sub lstGrp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGrp.Click
        grp = lstGrp.Text
        SelectGroup()
    End Sub

    Private Sub lstVen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstVen.Click
        ven = lstVen.Text
        SelectVenue()
    End Sub

    Private Sub lstTID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTID.Click
        ' The first three characters of the selected item become tid, so every item must be at
        ' least three characters long or Substring throws.
        tid = lstTID.Text.Substring(0, 3)
        SelectTid()
    End Sub

    ''' <summary>
    ''' The controls b1 to b13 share these handlers. Each control's Tag holds its index into the b
    ''' array, from 1 to 13, and CInt needs that Tag to be a whole number.
    ''' </summary>
    Private Sub b1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1.GotFocus, b2.GotFocus, b3.GotFocus, b4.GotFocus, b5.GotFocus, b6.GotFocus, b7.GotFocus, b8.GotFocus, b9.GotFocus, b10.GotFocus, b11.GotFocus, b12.GotFocus, b13.GotFocus
        Dim aTag As Integer = CInt(DirectCast(sender, Control).Tag)
        b(aTag).BackColor = System.Drawing.Color.White
        b(aTag).ForeColor = System.Drawing.Color.Black
    End Sub
    Private Sub b1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1.LostFocus, b2.LostFocus, b3.LostFocus, b4.LostFocus, b5.LostFocus, b6.LostFocus, b7.LostFocus, b8.LostFocus, b9.LostFocus, b10.LostFocus, b11.LostFocus, b12.LostFocus, b13.LostFocus
        Dim aTag As Integer = CInt(DirectCast(sender, Control).Tag)
        b(aTag).BackColor = System.Drawing.Color.DarkSlateGray
        b(aTag).ForeColor = System.Drawing.Color.White
    End Sub

    ''' <summary>
    ''' Enter, character 39 and character 40 step to the next control, wrapping from 13 to 1.
    ''' Characters 37 and 38 step back, wrapping from 1 to 13. Example: stepping back from tag 1
    ''' gives 0, which wraps to b(13).
    ''' </summary>
    Private Sub b1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles b1.KeyPress, b2.KeyPress, b3.KeyPress, b4.KeyPress, b5.KeyPress, b6.KeyPress, b7.KeyPress, b8.KeyPress, b9.KeyPress, b10.KeyPress, b11.KeyPress, b12.KeyPress, b13.KeyPress
        Dim aTag As Integer = CInt(DirectCast(sender, Control).Tag)
        Select Case e.KeyChar
            Case ControlChars.Cr
                If aTag < 13 Then
                    b(aTag + 1).Focus()
                Else
                    b(1).Focus()
                End If
            Case Chr(39), Chr(40)
                aTag += 1
                If aTag > 13 Then
                    b(1).Focus()
                Else
                    b(aTag).Focus()
                End If
            Case Chr(37), Chr(38)
                aTag -= 1
                If aTag > 0 Then
                    b(aTag).Focus()
                Else
                    b(13).Focus()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Any text change in the thirteen controls marks the venue as changed and turns Save red.
    ''' DoEvents lets the colour change paint at once.
    ''' </summary>
    Private Sub b1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1.TextChanged, b2.TextChanged, b3.TextChanged, b4.TextChanged, b5.TextChanged, b6.TextChanged, b7.TextChanged, b8.TextChanged, b9.TextChanged, b10.TextChanged, b11.TextChanged, b12.TextChanged, b13.TextChanged
        btnSave.BackColor = System.Drawing.Color.Red
        VenChanged = True
        System.Windows.Forms.Application.DoEvents()
    End Sub

#End Region

    Private Sub btnCmy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCmy.Click
        SelectCommunity()
    End Sub

    Private Sub btnSendMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendMessage.Click
        SendMessage()
    End Sub

    Private Sub btnAddGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddGroup.Click
        AddNewGroup()
    End Sub

    Private Sub btnAddVenue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddVenue.Click
        AddNewVenue()
    End Sub

    Private Sub btnTransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransactions.Click
        TransactionPrint()
    End Sub

    Private Sub btnVenueList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVenueList.Click
        VenueListPrint()
    End Sub

    Private Sub btnDateSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDateSummary.Click
        DateSummaryPrint()
    End Sub

    Private Sub btnCashReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCashReport.Click
        CashReportPrint()
    End Sub

    Private Sub btnDayReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDayReport.Click
        DayReportPrint()
    End Sub

    Private Sub btnTraansactionsVenue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTraansactionsVenue.Click
        VenueSummaryPrint()
    End Sub

    Private Sub btnRof_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRof.Click
        Raceofficial()
    End Sub

    Private Sub btnResetCmy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetCMY.Click
        ResetCmy()
    End Sub

    Private Sub btnResetProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetProgram.Click
        ResetTid()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        UpdateVenue()
    End Sub

    ''' <summary>
    ''' End stops the whole application immediately, without running the form's closing events.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        End
    End Sub

#Region " COMMISSION "


    Private Sub btnCredit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCredit.Click
        CreditAccount()
    End Sub
#End Region

    Private Sub btnineda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnineda.Click
        BypassIneda()
    End Sub

#Region "REACTIVE DIRECT ACCESS"
    Private Sub btnGetWagerDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetWagerDate.Click
        GetBets()
    End Sub

    Private Sub btnClearSig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSig.Click
        txtSigx.Text = ""
    End Sub

    Private Sub btnClearTid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearTid.Click
        txtTidx.Text = ""
    End Sub

    Private Sub btnClearRace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearRace.Click
        txtRacx.Text = ""
    End Sub

    ''' <summary>
    ''' Each status button only passes a label to SetStatus; the bet reaches the server only through
    ''' btnUpdate.
    ''' </summary>
    Private Sub btnResolved_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResolved.Click
        SetStatus("RESOLVED")
    End Sub

    Private Sub btnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActive.Click
        SetStatus("ACTIVE")
    End Sub

    Private Sub btnWon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWon.Click
        SetStatus("WON")
    End Sub
    Private Sub btnRefund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefund.Click
        SetStatus("REFUND")
    End Sub
    Private Sub btnLost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLost.Click
        SetStatus("LOST")
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        SetStatus("CANCEL")
    End Sub
    Private Sub btnSettled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSettled.Click
        SetStatus("SETTLED")
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        UpdateTrx()
    End Sub

    Private Sub btnResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResult.Click
        GetRaceResult()
    End Sub

    ''' <summary>
    ''' Each change of the selected row redraws the bet from tx, which replaces any unsaved text in
    ''' the pay and refund boxes.
    ''' </summary>
    Private Sub lstWagers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstWagers.SelectedIndexChanged
        SelectBet()
    End Sub

#End Region

    Private Sub btnLocale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocale.Click
        SetLocale()
    End Sub

    ''' <summary>
    ''' Each rate button acts on the organization picked in lstOrg and does nothing while none is
    ''' chosen.
    ''' </summary>
    Private Sub btnPotsRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPotsRate.Click
        SetPotsRate()
    End Sub

    Private Sub btnBaseRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseRate.Click
        SetBaseRate()
    End Sub

    Private Sub btnTaxRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTaxRate.Click
        SetTaxFactor()
    End Sub

    Private Sub btnGWS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGWS.Click
        SetHeader()
    End Sub
End Class
