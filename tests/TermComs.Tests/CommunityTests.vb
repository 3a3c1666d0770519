''' <summary>Jobs 2 to 15: browsing and editing the community, the hub commands and the rates.</summary>
Public Class CommunityTests
    <Fact>
    Public Sub BrowsesOrganisationGroupAndVenue()
        Dim groups, venues, fields As String(), currency, rate As String
        ' Act runs this lambda on the program's UI thread and waits for it, so the form is read
        ' there into locals and checked afterwards. No reply is queued, so any dialog would be
        ' cancelled and noted as UNEXPECTED.
        Act(Sub()
                Choose(Main.lstOrg, "Douglas Bets")
                groups = Main.lstGrp.Items.Cast(Of String).ToArray
                currency = Main.labCurrency.Text
                rate = Main.btnBaseRate.Text
                Choose(Main.lstGrp, "Harbour")
                venues = Main.lstVen.Items.Cast(Of String).ToArray
                Choose(Main.lstVen, "Sea Terminal")
                ' Skip(1) leaves out the first entry of Main.b, and the thirteen texts left are
                ' compared in order.
                fields = Main.b.Skip(1).Select(Function(t) t.Text).ToArray
            End Sub)
        Assert.Equal({"Harbour", "Promenade"}, groups)
        Assert.Equal("GBP", currency)
        Assert.Equal("Base 0.79000", rate)
        Assert.Equal({"Harbour Inn", "Sea Terminal"}, venues)
        Assert.Equal({"210002", "Douglas Bets", "Harbour", "Sea Terminal", "A", "655.65", "68.11", "A210002", "0002", "0", "Open 10-23", "Sea Terminal terminal", "1"}, fields)
    End Sub

    <Fact>
    Public Sub RefreshClearsTheChoiceAndRereadsTheCommunity()
        Dim before, after As Integer, label As String
        Act(Sub()
                Choose(Main.lstOrg, "Ramsey Tote")
                before = Main.lstGrp.Items.Count
                ' Zeroes ngp on org(1) in TermComsMod.cy. The count after the btnCmy click must
                ' still equal the one before, so the refresh has to reread the community rather
                ' than keep the edited copy.
                TermComsMod.cy.org(1).ngp = 0
                Main.btnCmy.PerformClick()
                Choose(Main.lstOrg, "Ramsey Tote")
                after = Main.lstGrp.Items.Count
                ' This click clears the choice, so the label keeps only the community with ORG,
                ' GRP and VEN blank. Seen stays empty because no dialog opened.
                Main.btnCmy.PerformClick()
                label = Main.labOrg.Text
            End Sub)
        Assert.Equal(1, before)
        Assert.Equal(1, after)
        Assert.Equal("CMY : SOLVARA" & vbCrLf & "ORG : " & vbCrLf & "GRP : " & vbCrLf & "VEN : ", label)
        Assert.Empty(Seen)
    End Sub

    <Fact>
    Public Sub SavesAnEditedVenue()
        Dim red, saved As Color, venues As String()
        ' The one reply acknowledges the NOT SAVED message from the first save. Seen.Single
        ' expects no other dialog.
        Answer()
        Act(Sub()
                Choose(Main.lstOrg, "Douglas Bets")
                Choose(Main.lstGrp, "Harbour")
                Choose(Main.lstVen, "Harbour Inn")
                Main.b4.Text = "Harbour Hotel"
                Dim balance As String = Main.b6.Text
                ' A balance that is not a number makes the first save fail and turns the button
                ' red. The old text is put back before the second save, which must succeed.
                Main.b6.Text = "lots"
                Main.btnSave.PerformClick()
                Main.b6.Text = balance
                red = Main.btnSave.BackColor
                Main.btnSave.PerformClick()
                saved = Main.btnSave.BackColor
                ' Choosing again after the refresh reads the venues back, so the new name shows
                ' only if the save reached the hub Act started.
                Main.btnCmy.PerformClick()
                Choose(Main.lstOrg, "Douglas Bets")
                Choose(Main.lstGrp, "Harbour")
                venues = Main.lstVen.Items.Cast(Of String).ToArray
            End Sub)
        Assert.Equal(Color.Red, red)
        Assert.Equal(Color.DarkSlateGray, saved)
        Assert.Equal({"Harbour Hotel", "Sea Terminal"}, venues)
        Assert.StartsWith("UPDATE VENUE||NOT SAVED||", Seen.Single)
    End Sub

    <Fact>
    Public Sub AddsAGroupButNotAnExistingOneNorWithoutOrganisation()
        Dim groups As String()
        ' Replies in dialog order: acknowledge NEED ORGANIZATION, name castletown bay, then name
        ' HARBOUR and acknowledge its refusal.
        Answer()
        Answer("castletown bay")
        Answer("HARBOUR") : Answer()
        Act(Sub()
                Main.btnAddGroup.PerformClick()
                Choose(Main.lstOrg, "Douglas Bets")
                Main.btnAddGroup.PerformClick()
                groups = Main.lstGrp.Items.Cast(Of String).ToArray
                Main.btnAddGroup.PerformClick()
            End Sub)
        ' castletown bay comes back as Castletown Bay after the existing groups. HARBOUR is
        ' refused against Harbour, so the check ignores case. Seen(3) follows the two name
        ' prompts.
        Assert.Equal({"Harbour", "Promenade", "Castletown Bay"}, groups)
        Assert.Equal("ADD GROUP||NEED ORGANIZATION", Seen(0))
        Assert.Equal("ADD GROUP||HARBOUR| EXISTING NAME", Seen(3))
    End Sub

    <Fact>
    Public Sub AddsAVenueToTheGroup()
        Dim venues As String(), newLid As String
        Act(Sub()
                Choose(Main.lstOrg, "Ramsey Tote")
                Choose(Main.lstGrp, "Quay")
                Main.btnAddVenue.PerformClick()
                venues = Main.lstVen.Items.Cast(Of String).ToArray
                newLid = Main.b1.Text
            End Sub)
        Assert.Equal({"Quay Bar", "Mooragh", "NewVenue"}, venues)
        ' The text of b1 after the add must be six digits with no leading zero.
        Assert.Matches("^[1-9][0-9]{5}$", newLid)
    End Sub

    <Fact>
    Public Sub AdjustsAnAccountOnlyWithAVenueAndTheOrganisationsPassword()
        ' Seven dialogs, Seen(0) to Seen(6), come in this order: NEEDS VENUE; the password wrong
        ' and its refusal; the password douglas; the amount 25.5; the confirmation; the new
        ' balance.
        Answer()
        Answer("wrong") : Answer()
        Answer("douglas") : Answer("25.5") : Answer() : Answer()
        Act(Sub()
                Choose(Main.lstOrg, "Douglas Bets")
                Main.btnCredit.PerformClick()
                Choose(Main.lstGrp, "Promenade")
                Choose(Main.lstVen, "Villa Marina")
                Main.btnCredit.PerformClick()
                Main.btnCredit.PerformClick()
            End Sub)
        Assert.Equal("||ACCOUNT ADJUST||NEEDS VENUE", Seen(0))
        Assert.Equal("||SOLVARA:Douglas Bets:Villa Marina||ACCOUNT ADJUST||INCORRECT PASSWORD", Seen(2))
        Assert.Equal("||ACCOUNT ADJUST||CONFIRM ||Villa Marina Add GBP25.5", Seen(5))
        Assert.Equal("||SOLVARA:Douglas Bets:Villa Marina||ACCOUNT ADJUST||Balance = GBP600.62", Seen(6))
    End Sub

    <Fact>
    Public Sub TogglesTheInedaBypassOnTheHub()
        Dim colour As Color, onHub As Boolean
        Act(Sub()
                ' The first click should colour the button and set InedaBypass as GetFlags reads
                ' it. The second must clear it, checked after Act returns.
                Main.btnineda.PerformClick()
                colour = Main.btnineda.BackColor
                onHub = wsd.GetFlags.InedaBypass
                Main.btnineda.PerformClick()
            End Sub)
        Assert.Equal(Color.LightGreen, colour)
        Assert.True(onHub)
        Assert.False(wsd.GetFlags.InedaBypass)
    End Sub

    <Fact>
    Public Sub ResetsTheCommunityAndATrackProgram()
        Dim tid As String
        ' Each reset asks once. The second message adds WHE, the part before the tab that the list
        ' choice put in txtTid.
        Answer() : Answer()
        Act(Sub()
                Main.btnResetCMY.PerformClick()
                Choose(Main.lstTID, "WHE" & vbTab & "Wheeling Downs")
                tid = Main.txtTid.Text
                Main.btnResetProgram.PerformClick()
            End Sub)
        Assert.Equal("WHE", tid)
        Assert.Equal({"RESET||DO YOU WANT TO||EXECUTE A SYSTEM RESET||COMMUNITY = SOLVARA ?",
                      "RESET||DO YOU WANT TO||EXECUTE A SYSTEM RESET||COMMUNITY = SOLVARA|TRACK ID = WHE ?"}, Seen)
    End Sub

    <Fact>
    Public Sub NotifiesTheRaceOfficialOfARaceOnTheProgram()
        ' Each click opens a request and its outcome, so the outcomes are Seen(1) and Seen(3).
        Answer() : Answer() : Answer() : Answer()
        Act(Sub()
                Main.txtTid.Text = "BEL"
                Main.txtRace.Text = "3"
                Main.btnRof.PerformClick()
                Main.txtRace.Text = "12"
                Main.btnRof.PerformClick()
            End Sub)
        Assert.Equal("NOTIFY RACE OFFICIAL||SOLVARA-BEL-3||success", Seen(1))
        Assert.Equal("NOTIFY RACE OFFICIAL||SOLVARA-BEL-12||race 12 not on the Belmont Park program", Seen(3))
    End Sub

    <Fact>
    Public Sub SendsAMessageToTheChosenGroup()
        ' The first reply is the typed message. Its prompt names the community, organisation and
        ' group, each after a tab. The second reply acknowledges SENT.
        Answer("Closing at ten") : Answer()
        Act(Sub()
                Choose(Main.lstOrg, "Ramsey Tote")
                Choose(Main.lstGrp, "Quay")
                Main.btnSendMessage.PerformClick()
            End Sub)
        Assert.Equal({"SEND MESSAGE TO:-|CMY:" & vbTab & "SOLVARA|ORG:" & vbTab & "Ramsey Tote|GRP:" & vbTab & "Quay||MESSAGE READS...|",
                      "SEND MESSAGE||Closing at ten|SENT"}, Seen)
    End Sub

    <Fact>
    Public Sub SetsTheRatesAndRefusesText()
        Dim texts As New List(Of String)
        ' In click order, these replies set pots 0.85, base 0.8 and tax 0.06, then try abc for tax
        ' and acknowledge its NOT CHANGED message, Seen(4).
        Answer("0.85") : Answer("0.8") : Answer("0.06") : Answer("abc") : Answer()
        Act(Sub()
                Choose(Main.lstOrg, "Ramsey Tote")
                Main.btnPotsRate.PerformClick()
                Main.btnBaseRate.PerformClick()
                Main.btnTaxRate.PerformClick()
                Main.btnTaxRate.PerformClick()
                texts.AddRange({Main.btnPotsRate.Text, Main.btnBaseRate.Text, Main.btnTaxRate.Text})
                Main.btnCmy.PerformClick()
                Choose(Main.lstOrg, "Ramsey Tote")
                texts.AddRange({Main.btnPotsRate.Text, Main.btnBaseRate.Text, Main.btnTaxRate.Text})
            End Sub)
        ' Five decimals are shown, and abc leaves tax at 0.06000. The same texts after the refresh
        ' show the rates came back from the hub.
        Assert.Equal({"Pots 0.85000", "Base 0.80000", "Tax 0.06000", "Pots 0.85000", "Base 0.80000", "Tax 0.06000"}, texts)
        Assert.StartsWith("||TAX FACTOR|NOT CHANGED||EX:-|", Seen(4))
    End Sub

    <Fact>
    Public Sub ResetsTheGwsHeader()
        ' The first dialog asks, and the second, Seen(1), reports RESET.
        Answer() : Answer()
        Act(Sub() Main.btnGWS.PerformClick())
        Assert.Equal("||GWS HEADER:-||RESET", Seen(1))
    End Sub
End Class
