Partial Public Class TermComsMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Locale mode starts on, so the first SelectCommunity call flips it off through SetLocale.
    ''' </summary>
    Private Sub TermComsMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InLocale = True
        GetCmy() 'get community access keys and collect cmy

    End Sub
    ''' <summary>
    ''' Repeats the sign-in prompt until a community is found and its password matches. It then
    ''' fills the organisation and track lists, reads the server flags and marks SignedIn.
    ''' Cancelling the prompt, or any exception, ends the process.
    ''' </summary>
    Public Sub GetCmy()
        Dim st() As String
        ' An index of -1 means nothing is chosen at that level, and the selection routines test
        ' for it.
        odx = -1
        gdx = -1
        vdx = -1
        stx = -1
        qa.Left = 2000
        qa.Top = 2000

        SignedIn = False
        Try
            Do
                ' A False answer means the prompt was not accepted, and End stops the application
                ' at once.
                If Not qa.Answer("||||ENTER||COMMUNITY ACCESS STRING", Qax.Presets.LoginOK, "", 200, 100, 408, 496) Then
                    End
                End If
                ' Input is split on "/". The one-letter entries below set hub, community and
                ' password together. Any other entry needs all three parts, so "abc/xyz/pw" gives
                ' hub ABC, cmy XYZ and pwd PW.
                st = qa.TextOut.Split("/"c)
                Select Case st(0).ToUpper
                    Case "T"
                        hub = "IOM"
                        cmy = "SOLVARA"
                        pwd = "SOLVARA"
                    Case "L"
                        hub = "IOM"
                        cmy = "GTL"
                        pwd = "GTL"
                    Case "E"
                        hub = "IOM"
                        cmy = "PLE"
                        pwd = "PLE"
                    Case "D"
                        hub = "IOM"
                        cmy = "COD"
                        pwd = "COD"
                    Case Else
                        ' Continue Do jumps to the Loop Until test, and SignedIn is still False
                        ' there, so the prompt is shown again.
                        If st.Length < 3 Then Continue Do
                        hub = st(0).ToUpper
                        cmy = st(1).ToUpper
                        pwd = st(2).ToUpper
                End Select
                ' The service address is built from the community name, so each community talks to
                ' its own endpoint through the same proxy object.
                wsd.Url = "http://" & cmy & ".wasphub.example/ws" & cmy & ".asmx"
                labURL.Text = wsd.Url
                cy = wsd.GetCommunity(cmy)
                If cy.exm = "success" Then
                    ' Both sides are upper-cased, so the password check ignores case.
                    If cy.pwd.ToUpper = pwd Then
                        DisplayOrg()    'display organizations
                        tk = wsd.GetTracks(0)
                        ' Each track entry shows its id, a tab and the track name. lstTID_Click
                        ' later reads the id back as the first three characters.
                        For cnt As Integer = 0 To (tk.nts - 1)
                            lstTID.Items.Add(tk.trk(cnt).tid & vbTab & tk.trk(cnt).trk)
                        Next
                        GetFlags()
                        Me.Text = "WASP Community:-" & cmy
                        SignedIn = True
                        DisplaySelected()
                    Else
                        ans = qa.Answer("COMMUNITY PASSWORD!||MISMATCH!//FOR " & cmy, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
                    End If
                Else
                    ans = qa.Answer("COMMUNITY NOT FOUND!||" & cmy, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
                End If
            Loop Until SignedIn
        Catch ex As Exception
            ans = qa.Answer("COMMUNITY NOT FOUND!||" & cmy, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            End
        End Try

    End Sub
    ''' <summary>
    ''' Reloads the community from the server and resets every selection level. The track list is
    ''' refilled from the tk fetched at sign-in.
    ''' </summary>
    Public Sub SelectCommunity()
        Try
            cy = wsd.GetCommunity(cmy)
            ' This runs before odx is reset below, and it turns locale mode off whenever it was
            ' on.
            If InLocale Then SetLocale()
            lstOrg.Items.Clear()
            lstGrp.Items.Clear()
            lstVen.Items.Clear()
            lstTID.Items.Clear()

            org = ""
            grp = ""
            ven = ""
            odx = -1
            gdx = -1
            vdx = -1
            txtTid.Text = ""
            txtRace.Text = ""
            lid = 0
            sid = 0
            ClearVenue()
            DisplaySelected()
            DisplayOrg()    'display organizations
            For cnt As Integer = 0 To (tk.nts - 1)
                lstTID.Items.Add(tk.trk(cnt).tid & vbTab & tk.trk(cnt).trk)
            Next

        Catch ex As Exception
            ans = qa.Answer("COMMUNITY NOT FOUND!||" & cmy, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Clears the group and venue levels, then loads the chosen organisation's currency and rates.
    ''' An org name that GetOdx cannot find gives -1, and the array access below throws into the
    ''' catch, which leaves silently.
    ''' </summary>
    Private Sub SelectOrganization()
        Try
            lstGrp.Items.Clear()
            lstVen.Items.Clear()
            grp = ""
            ven = ""
            gdx = -1
            vdx = -1
            lid = 0
            sid = 0
            ClearVenue()
            DisplaySelected()

            If org = "" Then Exit Sub
            odx = GetOdx(org)   '-->>> get organization index
            exc = cy.org(odx).exc
            exr = cy.org(odx).exr
            labCurrency.Text = exc
            ' When locale mode is off this turns it back on, because odx is now valid and
            ' SetLocale keeps it on.
            If Not InLocale Then SetLocale()
            DisplayGrp()    'display groups
            DisplayRates()  'display fin rates
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub SelectGroup()
        lstVen.Items.Clear()
        lid = 0
        sid = 0
        ven = ""
        vdx = -1
        ClearVenue()
        ' The click handler has already set grp, and this reads the same list text again.
        grp = lstGrp.Text
        DisplaySelected()
        If grp = "" Then Exit Sub
        gdx = GetGdx(grp)   'get group index
        DisplayVen()

    End Sub
    ''' <summary>
    ''' Fills the thirteen edit boxes from the cached venue. The number in each b index matches the
    ''' box's Tag, as the focus and key handlers expect.
    ''' </summary>
    Private Sub SelectVenue()
        DisplaySelected()
        If ven = "" Then Exit Sub
        vdx = GetVdx(ven)
        ' ClearVenue runs after vdx is found, so a failed lookup never leaves old values showing.
        ClearVenue()
        With cy.org(odx).grp(gdx).ven(vdx)
            lid = .lid
            ' sid is the venue id that CreditAccount later sends for account adjustments.
            sid = lid
            b(1).Text = .lid.ToString
            b(2).Text = .org
            b(3).Text = .grp
            b(4).Text = .ven
            b(5).Text = .typ
            b(6).Text = .bal.ToString
            b(7).Text = .csh.ToString
            b(8).Text = .acc
            b(9).Text = .pin
            b(10).Text = .job.ToString
            b(11).Text = .tx1
            b(12).Text = .tx2
            b(13).Text = .flg.ToString
        End With
        ' Setting the box texts raises TextChanged, which marks the venue as changed. These two
        ' lines undo that, so a freshly loaded venue does not count as edited.
        btnSave.BackColor = Color.DarkSlateGray
        VenChanged = False
        Application.DoEvents()
    End Sub

    Private Sub SelectTid()
        txtTid.Text = tid
        txtTidx.Text = tid
    End Sub

    ''' <summary>
    ''' Clearing the boxes also raises TextChanged on each box, so the flag and the Save colour are
    ''' reset after the loop.
    ''' </summary>
    Private Sub ClearVenue()
        For cnt As Integer = 1 To 13
            b(cnt).Text = ""
        Next
        btnSave.BackColor = Color.DarkSlateGray
        VenChanged = False
    End Sub

    ''' <summary>
    ''' Flips locale mode, but forces it off while no organisation is chosen. On. The button is red
    ''' while the mode is off and slate while it is on.
    ''' </summary>
    Private Sub SetLocale()
        InLocale = Not InLocale
        If odx < 0 Then InLocale = False
        If Not InLocale Then
            btnLocale.BackColor = Color.Red
            btnLocale.ForeColor = Color.Black
        Else
            btnLocale.BackColor = Color.DarkSlateGray
            btnLocale.ForeColor = Color.White
        End If

    End Sub

    Public Sub FTPsend(ByVal aSource As String, ByVal aTarget As String)

    End Sub
    ''' <summary>
    ''' Needs odx to point at a cached organisation. Rates show five decimals, so 1.5 appears as
    ''' "Base 1.50000".
    ''' </summary>
    Public Sub DisplayRates()
        btnBaseRate.Text = "Base " & cy.org(odx).exr.ToString("0.00000")
        btnPotsRate.Text = "Pots " & cy.org(odx).exo.ToString("0.00000")
        btnTaxRate.Text = "Tax " & cy.org(odx).exx.ToString("0.00000")

    End Sub
    Private Sub DisplayOrg()
        lstOrg.Items.Clear()
        For cnt = 0 To cy.nog - 1
            lstOrg.Items.Add(cy.org(cnt).org)
        Next
        ' No item is left selected, so the user must click again to choose one.
        lstOrg.SelectedIndex = -1
    End Sub
    Private Sub DisplayGrp()
        lstGrp.Items.Clear()
        For cnt = 0 To cy.org(odx).ngp - 1
            lstGrp.Items.Add(cy.org(odx).grp(cnt).grp)
        Next
        lstGrp.SelectedIndex = -1
    End Sub
    Private Sub DisplayVen()
        lstVen.Items.Clear()
        For cnt As Integer = 0 To (cy.org(odx).grp(gdx).nvn - 1)
            lstVen.Items.Add(cy.org(odx).grp(gdx).ven(cnt).ven)
        Next
        lstVen.SelectedIndex = -1
    End Sub
    ''' <summary>
    ''' Builds a four-line summary of the current community, organisation, group and venue. Empty
    ''' levels show only their label.
    ''' </summary>
    Private Sub DisplaySelected()
        labOrg.Text = "CMY : " & cmy
        labOrg.Text &= vbCrLf & "ORG : " & org
        labOrg.Text &= vbCrLf & "GRP : " & grp
        labOrg.Text &= vbCrLf & "VEN : " & ven
    End Sub
    ''' <summary>
    ''' Finds a name by case-insensitive linear search and returns the first match, or -1 when none
    ''' is found.
    ''' </summary>
    Private Function GetOdx(ByVal name As String) As Integer
        Dim cnt As Integer
        GetOdx = -1
        For cnt = 0 To (cy.nog - 1)
            If cy.org(cnt).org.ToUpper = name.ToUpper Then
                GetOdx = cnt
                Exit For
            End If
        Next
    End Function
    ''' <summary>
    ''' Searches only the groups of the organisation at odx, so odx must already be valid.
    ''' </summary>
    Private Function GetGdx(ByVal name As String) As Integer
        Dim cnt As Integer
        GetGdx = -1
        For cnt = 0 To (cy.org(odx).ngp - 1)
            If cy.org(odx).grp(cnt).grp.ToUpper = name.ToUpper Then
                GetGdx = cnt
                Exit For
            End If
        Next
    End Function
    ''' <summary>
    ''' Searches the venues of the group at odx and gdx, so both indexes must be set first.
    ''' </summary>
    Private Function GetVdx(ByVal name As String) As Integer
        Dim cnt As Integer
        GetVdx = -1
        For cnt = 0 To (cy.org(odx).grp(gdx).nvn - 1)
            If cy.org(odx).grp(gdx).ven(cnt).ven.ToUpper = name.ToUpper Then
                GetVdx = cnt
                Exit For
            End If
        Next
    End Function
    ''' <summary>
    ''' Does nothing unless a box was edited. Every box is parsed before anything is sent, so a bad
    ''' number in any numeric box stops the whole save with a message.
    ''' </summary>
    Private Sub UpdateVenue()
        Dim v As New wsSOLVARA.Venue
        If VenChanged = False Then Exit Sub
        Try
            v.lid = Long.Parse(b(1).Text)
            v.org = b(2).Text.Trim
            v.grp = b(3).Text.Trim
            v.ven = b(4).Text.Trim
            v.typ = b(5).Text.Trim
            v.bal = Double.Parse(b(6).Text)
            v.csh = Double.Parse(b(7).Text)
            v.acc = b(8).Text.Trim
            v.pin = b(9).Text.Trim
            v.job = Integer.Parse(b(10).Text)
            v.tx1 = b(11).Text.Trim
            v.tx2 = b(12).Text.Trim
            v.flg = Integer.Parse(b(13).Text)
        Catch ex As Exception
            ans = qa.Answer("UPDATE VENUE||NOT SAVED||" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            Exit Sub
        End Try

        ' The cached venue changes only after the server answers "success". Otherwise the server's
        ' reply is shown and the cache is left as it was.
        Dim s As String = wsd.UpdateVenue(v)
        If s = "success" Then
            'update venue in memory
            With cy.org(odx).grp(gdx).ven(vdx)
                .lid = v.lid
                .org = v.org
                .grp = v.grp
                .ven = v.ven
                .typ = v.typ
                .bal = v.bal
                .csh = v.csh
                .acc = v.acc
                .pin = v.pin
                .job = v.job
                .tx1 = v.tx1
                .tx2 = v.tx2
                .flg = v.flg
            End With
            btnSave.BackColor = Color.DarkSlateGray
            VenChanged = False
            Application.DoEvents()
            ' The list is redrawn because the venue's name may have been edited.
            DisplayVen()
        Else : ans = qa.Answer(s, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End If

    End Sub

    ''' <summary>
    ''' Adds a group under the chosen organisation after checking the cached names for a
    ''' case-insensitive duplicate. On success it reloads the whole community so that the new group
    ''' shows.
    ''' </summary>
    Private Sub AddNewGroup()
        Dim gp1 As String
        If org = "" Then
            ans = qa.Answer("ADD GROUP||NEED ORGANIZATION", Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            Exit Sub
        End If

        Try
            If qa.Answer("||ADD NEW GROUP|TO " & org & " ORGANIZATION||Enter the Group Name", Qax.Presets.textOKCancel, "", 0, 0, 408, 496) Then
                ' The stored name goes through Capinit and Trim, but the duplicate check below
                ' uses the raw typed text.
                gp1 = Capinit(qa.TextOut).Trim
                If GetGdx(qa.TextOut) = -1 Then
                    Dim s As String = wsd.AddGroup(org, gp1, cmy.ToLower)
                    If s = "success" Then
                        cy = wsd.GetCommunity(cmy)
                        DisplayGrp()
                    Else : ans = qa.Answer("OOPOS!!!||ADD GROUP||" & qa.TextOut & "||" & s, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
                    End If
                Else : ans = qa.Answer("ADD GROUP||" & qa.TextOut & "| EXISTING NAME", Qax.Presets.onlyOK, "", 0, 0, 408, 496)
                End If
            End If
        Catch ex As Exception
            ans = qa.Answer("OOPOS!!!||ADD GROUP||" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End Try

    End Sub
    ''' <summary>
    ''' Asks the server to create a venue with placeholder values under the current organisation and
    ''' group, then reloads the community and selects the new entry by name.
    ''' </summary>
    Private Sub AddNewVenue()
        Dim ven1 As wsSOLVARA.Venue
        If odx < 0 Or gdx < 0 Then
            ans = qa.Answer("||||Organization||and||Group||needed", Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            Exit Sub
        End If
        ClearVenue()
        ven1 = New wsSOLVARA.Venue
        ven1.lid = 0
        ven1.org = cy.org(odx).org
        ven1.grp = cy.org(odx).grp(gdx).grp
        ven1.ven = "NewVenue"
        ven1.typ = "A"
        ven1.bal = 0
        ven1.csh = 0
        ven1.acc = " "
        ven1.pin = " "
        ven1.job = 0
        ven1.tx1 = " "
        ven1.tx2 = " "
        ven1.flg = 0
        ' The server's reply replaces ven1, carrying the assigned lid and the exm status.
        ven1 = wsd.NewTerminal(ven1)
        If ven1.exm = "success" Then
            lid = ven1.lid
            ven = ven1.ven
            cy = wsd.GetCommunity(cmy)
            vdx = cy.org(odx).grp(gdx).nvn
            DisplayVen()
            ' SelectVenue works out vdx again from ven through GetVdx, which takes the first venue
            ' with that name.
            SelectVenue()
        Else : btnSave.BackColor = Color.LightGreen
            VenChanged = False
            b(1).Text = "ADD FAILED"

        End If
    End Sub
    ''' <summary>
    ''' Adjusts the selected venue's balance after three prompts: the organisation's password, a
    ''' signed amount and a confirmation. Leaving the amount blank, entering zero or cancelling at
    ''' any step sends nothing.
    ''' </summary>
    Private Sub CreditAccount()
        Dim x As Double
        Dim txm As String
        Dim typ As String = ""
        If lid = 0 Then
            ans = qa.Answer("||ACCOUNT ADJUST||NEEDS VENUE", Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            Exit Sub
        End If
        Try
            If qa.Answer("||" & cmy & ":" & org & ":" & ven & "||ACCOUNT ADJUST||ENTER PASSWORD", Qax.Presets.LoginOK, "", 0, 0, 408, 496) Then
                If cy.org(odx).pwd.ToUpper <> qa.TextOut.ToUpper Then
                    ans = qa.Answer("||" & cmy & ":" & org & ":" & ven & "||ACCOUNT ADJUST||INCORRECT PASSWORD", Qax.Presets.onlyOK, "", 0, 0, 408, 496)
                    Exit Sub
                End If

                If qa.Answer("||" & cmy & ":" & org & ":" & ven & "||ACCOUNT ADJUST||ENTER AMOUNT " & cy.org(odx).exc, Qax.Presets.textOKCancel, "", 0, 0, 408, 496) Then
                    If qa.TextOut.Trim = "" Then Exit Sub
                    ' CDbl throws on text that is not a number, and the catch below reports it.
                    x = CDbl(qa.TextOut)
                    If x = 0 Then Exit Sub
                    ' The sign only picks the word shown. An entry of -25 reads "Subtract" and is
                    ' still sent as -25.
                    If x < 0 Then typ = "Subtract"
                    If x > 0 Then typ = "Add"
                Else : Exit Sub
                End If

                If qa.Answer("||ACCOUNT ADJUST||CONFIRM ||" & ven & " " & typ & " " & cy.org(odx).exc & x.ToString, Qax.Presets.onlyOKCancel, "", 0, 0, 408, 496) Then
                    txm = wsd.AdjustAccount(sid, x, "Hub Op")
                    ' The service's reply is shown as the new balance, after the currency code.
                    ans = qa.Answer("||" & cmy & ":" & org & ":" & ven & "||ACCOUNT ADJUST||Balance = " & cy.org(odx).exc & txm, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
                End If

            End If

        Catch ex As Exception
            ans = qa.Answer("||ACCOUNT ADJUST||NOT CONFIRMED!||" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
        End Try
    End Sub

    ''' <summary>
    ''' Flips the bypass flag locally and passes the new value to the server. The button is light
    ''' green while it is on.
    ''' </summary>
    Private Sub BypassIneda()
        If cmy = "" Then Exit Sub
        InedaBypass = Not InedaBypass
        wsd.ByPassIneda(InedaBypass)
        If InedaBypass Then
            btnineda.BackColor = Color.LightGreen
            btnineda.ForeColor = Color.Black
        Else
            btnineda.BackColor = Color.DarkSlateGray
            btnineda.ForeColor = Color.White
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads the server's flags at sign-in so the bypass button starts in the server's state.
    ''' Exceptions are swallowed, so a failed call leaves the button as it was.
    ''' </summary>
    Private Sub GetFlags()

        Try
            sw = wsd.GetFlags
            InedaBypass = sw.InedaBypass
            If InedaBypass Then
                btnineda.BackColor = Color.LightGreen
                btnineda.ForeColor = Color.Black
            Else
                btnineda.BackColor = Color.DarkSlateGray
                btnineda.ForeColor = Color.White
            End If
            Application.DoEvents()


        Catch ex As Exception

        End Try
    End Sub


    Private Sub ResetCmy()
        If cmy = "" Then Exit Sub
        If qa.Answer("RESET||DO YOU WANT TO||" _
            & "EXECUTE A SYSTEM RESET||" _
            & "COMMUNITY = " & cmy & " ?", Qax.Presets.onlyOKCancel, "", 0, 0, 408, 496) Then
            ' DoEvents repaints the button before the blocking service call, so the green colour
            ' is visible while the reset runs.
            btnResetCMY.BackColor = Color.LightGreen
            Application.DoEvents()
            Try
                wsd.ResetCommunity(cmy)
            Catch ex As Exception
                ans = qa.Answer("||ex:-WARNING||SYSTEM RESET||NOT CONFIRMED" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            End Try
            btnResetCMY.BackColor = Color.DarkSlateGray
            Application.DoEvents()
        End If

    End Sub

    Private Sub ResetTid()
        ' The terminal id is taken from the text box in upper case, not from the last list click.
        tid = txtTid.Text.ToUpper
        If cmy = "" Or tid = "" Then Exit Sub
        If qa.Answer("RESET||DO YOU WANT TO||" _
            & "EXECUTE A SYSTEM RESET||" _
            & "COMMUNITY = " & cmy & "|" _
            & "TRACK ID = " & tid & " ?", Qax.Presets.onlyOKCancel, "", 0, 0, 408, 496) Then
            btnResetProgram.BackColor = Color.LightGreen
            Application.DoEvents()
            Try
                wsd.ResetProgram(tid)
            Catch ex As Exception
                ans = qa.Answer("||ex:-WARNING||SYSTEM RESET||NOT CONFIRMED" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            End Try
            btnResetProgram.BackColor = Color.DarkSlateGray
            Application.DoEvents()
        End If


    End Sub

    ''' <summary>
    ''' Sends a notice for the track and race typed in the boxes. CInt throws on a race that is not
    ''' a number, and the catch reports it.
    ''' </summary>
    Private Sub Raceofficial()
        Dim s As String
        Dim tidx As String
        Dim racex As String
        tidx = txtTid.Text
        racex = txtRace.Text
        If tidx = "" Or racex = "" Then Exit Sub
        If qa.Answer("NOTIFICATION||DO YOU WANT TO||" _
         & "EXECUTE A||NOTIFY RACE OFFICIAL?", Qax.Presets.onlyOKCancel, "", 0, 0, 408, 496) Then

            btnRof.BackColor = Color.LightGreen
            Try
                s = wsd.notifyRaceOfficial(cmy, tidx, CInt(racex))
                ans = qa.Answer("NOTIFY RACE OFFICIAL||" & cmy & "-" & tidx & "-" & racex & "||" & s, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            Catch ex As Exception
                ans = qa.Answer("NOTIFY RACE OFFICIAL||NOT CONFIRMED" & ex.Message, Qax.Presets.onlyOK, "", 0, 0, 408, 496)
            End Try
            btnRof.BackColor = Color.DarkSlateGray

        End If

    End Sub


End Class
