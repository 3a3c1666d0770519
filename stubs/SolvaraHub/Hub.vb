' Stand-in for the SOLVARA hub (see HubProgram.vb): the service's methods, as the program
' calls them, over the community, tracks, wagers and race results read from hub.xml.
Imports System.IO
Imports System.Xml.Serialization

''' <summary>The hub's starting data, as hub.xml holds it.</summary>
<XmlRoot([Namespace]:=HubProgram.Ns), XmlType([Namespace]:=HubProgram.Ns)>
Public Class HubData
    Public Community As Community
    Public Tracks As Tracks
    Public Flags As WaspFlags
    Public Wagers As transactioninfo()
    Public Results As RaceResult()
End Class

''' <summary>Each Public method is a SOAP method of the service, by the same name.</summary>
Public Class Hub
    Friend PathCommunity As String
    Private ReadOnly d As HubData
    Private ReadOnly rnd As New Random

    Public Sub New(ByVal dataFile As String)
        Using f As FileStream = File.OpenRead(dataFile)
            d = CType(New XmlSerializer(GetType(HubData)).Deserialize(f), HubData)
        End Using
    End Sub

    Public Function GetCommunity(ByVal cmy As String) As Community
        If cmy.ToUpper <> d.Community.cmy Or PathCommunity <> d.Community.cmy Then
            Return New Community With {.exm = "community " & cmy & " not found"}
        End If
        d.Community.exm = "success"
        Return d.Community
    End Function

    Public Function GetTracks(ByVal lid As Long) As Tracks
        Return d.Tracks
    End Function

    Public Function GetFlags() As WaspFlags
        Return d.Flags
    End Function

    Public Function UpdateVenue(ByVal vn As Venue) As String
        Dim v As veninfo = FindVenue(vn.lid)
        If v Is Nothing Then Return "venue " & vn.lid & " not found"
        v.org = vn.org : v.grp = vn.grp : v.ven = vn.ven : v.typ = vn.typ : v.bal = vn.bal : v.csh = vn.csh
        v.acc = vn.acc : v.pin = vn.pin : v.job = vn.job : v.tx1 = vn.tx1 : v.tx2 = vn.tx2 : v.flg = vn.flg
        Return "success"
    End Function

    Public Function AddGroup(ByVal org As String, ByVal grp As String, ByVal pwd As String) As String
        Dim o As orginfo = FindOrg(org)
        If o Is Nothing Then Return "organisation " & org & " not found"
        If FindGroup(o, grp) IsNot Nothing Then Return "group " & grp & " exists"
        o.grp = o.grp.Concat({New grpinfo With {.org = o.org, .grp = grp, .pwd = pwd, .ven = {}}}).ToArray
        o.ngp = o.grp.Length
        Return "success"
    End Function

    Public Function NewTerminal(ByVal vn As Venue) As Venue
        Dim g As grpinfo = FindGroup(FindOrg(vn.org), vn.grp)
        If g Is Nothing Then Return New Venue With {.exm = "group " & vn.org & "/" & vn.grp & " not found"}
        Do
            vn.lid = rnd.Next(100000, 1000000)
        Loop Until FindVenue(vn.lid) Is Nothing
        g.ven = g.ven.Concat({New veninfo With {.lid = vn.lid, .org = vn.org, .grp = vn.grp, .ven = vn.ven, .typ = vn.typ,
            .bal = vn.bal, .csh = vn.csh, .acc = vn.acc, .pin = vn.pin, .job = vn.job, .tx1 = vn.tx1, .tx2 = vn.tx2, .flg = vn.flg}}).ToArray
        g.nvn = g.ven.Length
        vn.exm = "success"
        Return vn
    End Function

    Public Function AdjustAccount(ByVal lid As Long, ByVal amt As Double, ByVal whi As String) As String
        Dim v As veninfo = FindVenue(lid)
        If v Is Nothing Then Return "venue " & lid & " not found"
        v.bal += amt
        Return v.bal.ToString
    End Function

    Public Function ByPassIneda(ByVal isw As Boolean) As String
        d.Flags.InedaBypass = isw
        Return "success"
    End Function

    Public Function SetupGWS(ByVal cm As String) As String
        If cm.ToUpper <> d.Community.cmy Then Return "community " & cm & " not found"
        d.Flags.GWSsetup = True : d.Flags.TrkMapLoaded = True : d.Flags.ExrLoaded = True : d.Flags.PoolsLoaded = True
        Return "success"
    End Function

    Public Function ResetCommunity(ByVal toteID As String) As String
        Return If(toteID.ToUpper = d.Community.cmy, "success", "community " & toteID & " not found")
    End Function

    Public Function ResetProgram(ByVal tid As String) As String
        Return If(FindTrack(tid) IsNot Nothing, "success", "track " & tid & " not found")
    End Function

    Public Function notifyRaceOfficial(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer) As String
        If ToteID.ToUpper <> d.Community.cmy Then Return "community " & ToteID & " not found"
        Dim t As tracksinfo = FindTrack(programName)
        If t Is Nothing Then Return "track " & programName & " not found"
        If race < 1 Or race > t.nrs Then Return "race " & race & " not on the " & t.trk & " program"
        Return "success"
    End Function

    Public Function SendMessage(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal txt As String) As String
        Dim o As orginfo = FindOrg(org)
        If org <> "" And o Is Nothing Then Return "organisation " & org & " not found"
        If grp <> "" AndAlso FindGroup(o, grp) Is Nothing Then Return "group " & grp & " not found"
        If lid <> 0 And FindVenue(lid) Is Nothing Then Return "venue " & lid & " not found"
        Return "success"
    End Function

    Public Function SetBaseRate(ByVal org As String, ByVal exr As Double) As String
        Dim o As orginfo = FindOrg(org)
        If o Is Nothing Then Return "organisation " & org & " not found"
        o.exr = CSng(exr)
        Return "success"
    End Function

    Public Function SetPotsRate(ByVal org As String, ByVal exo As Double) As String
        Dim o As orginfo = FindOrg(org)
        If o Is Nothing Then Return "organisation " & org & " not found"
        o.exo = CSng(exo)
        Return "complete"
    End Function

    Public Function SetTaxRate(ByVal org As String, ByVal exx As Double) As String
        Dim o As orginfo = FindOrg(org)
        If o Is Nothing Then Return "organisation " & org & " not found"
        o.exx = CSng(exx)
        Return "success"
    End Function

    Public Function GetEditTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tid As String, ByVal sig As String, ByVal rac As Integer, ByVal flg As Integer) As Transactions
        Return ToTransactions(lid, org, grp, From t In Wagers(lid, org, grp, sdt, edt)
                                              Where (tid = "" OrElse t.tid = tid.ToUpper) And (sig = "" OrElse t.sig = sig.ToUpper) And
                                                    (rac = 0 OrElse t.rac = rac) And (flg = 0 OrElse t.flg = flg))
    End Function

    Public Function UpdateTransaction(ByVal t As transactioninfo) As String
        Dim w As transactioninfo = d.Wagers.FirstOrDefault(Function(x) x.ser = t.ser)
        If w Is Nothing Then Return "wager " & t.ser & " not found"
        w.sts = t.sts : w.amt = t.amt : w.pay = t.pay : w.rfd = t.rfd : w.cdt = t.cdt : w.ctm = t.ctm : w.flg = t.flg
        Return "success"
    End Function

    Public Function GetRaceResult(ByVal tid As String, ByVal dat As String, ByVal rac As Integer) As RaceResult
        Dim r As RaceResult = d.Results.FirstOrDefault(Function(x) x.res(0).tid = tid And x.res(0).dat = dat And x.res(0).rac = rac)
        If r Is Nothing Then Return New RaceResult With {.exm = "no result for " & tid & " " & dat & " race " & rac}
        r.exm = "success"
        r.nre = r.res.Length
        Return r
    End Function

    Public Function GetTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As Transactions
        Return ToTransactions(lid, org, grp, Wagers(lid, org, grp, sdt, edt))
    End Function

    Public Function GetCashReport(ByVal lid As Long, ByVal sdt As String, ByVal edt As String) As Transactions
        Return ToTransactions(lid, "", "", Wagers(lid, "", "", sdt, edt))
    End Function

    Public Function GetVenueStatus(ByVal dat As String, ByVal org As String, ByVal grp As String, ByVal exr As Single) As VenueStatus
        Dim r As New VenueStatus With {.exm = "success", .cmy = d.Community.cmy, .org = org, .grp = grp}
        Dim rows As New List(Of venuestatusinfo)
        For Each v As veninfo In Venues(org, grp)
            Dim ws = Wagers(v.lid, "", "", "", dat).ToList
            Dim value = Function(f As Integer) ws.Where(Function(t) f = 0 Or t.flg = f).Sum(Function(t) Math.Round(t.dol * exr, 2))
            rows.Add(New venuestatusinfo With {.lid = v.lid, .ven = v.ven, .bal = v.bal, .csh = v.csh, .cnt = ws.Count, .tot = value(0),
                .cna = ws.Where(Function(t) t.flg = 1).Count, .act = value(1), .cnr = ws.Where(Function(t) t.flg = 2).Count, .res = value(2),
                .cns = ws.Where(Function(t) t.flg = 3).Count, .sld = value(3)})
        Next
        r.ven = rows.ToArray
        r.nvn = rows.Count
        Return r
    End Function

    Public Function GetDateSummary(ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean) As DateSummary
        Dim ws = Wagers(0, org, grp, sdt, edt).ToList
        Dim rows = (From t In ws Group By t.dat Into g = Group Order By dat
                    Select New DateSummaryinfo With {.dat = dat, .cnt = g.Count, .amt = Stake(g, InLocale), .pay = Payout(g, InLocale), .avg = Stake(g, InLocale) / g.Count}).ToArray
        Return New DateSummary With {.exm = "success", .nvn = rows.Length, .trx = rows, .cnt = ws.Count, .amt = Stake(ws, InLocale),
            .pay = Payout(ws, InLocale), .avg = If(ws.Count = 0, 0, Stake(ws, InLocale) / ws.Count)}
    End Function

    Public Function GetVenueSummary(ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean) As VenueSummary
        Dim ws = Wagers(0, org, grp, sdt, edt).ToList
        Dim rows = (From t In ws Group By t.ven Into g = Group Order By ven
                    Select New VenueSummaryinfo With {.ven = ven, .cnt = g.Count, .amt = Stake(g, InLocale), .pay = Payout(g, InLocale), .avg = Stake(g, InLocale) / g.Count}).ToArray
        Return New VenueSummary With {.exm = "success", .nvn = rows.Length, .trx = rows, .cnt = ws.Count, .amt = Stake(ws, InLocale),
            .pay = Payout(ws, InLocale), .avg = If(ws.Count = 0, 0, Stake(ws, InLocale) / ws.Count)}
    End Function

    Public Function GetDayReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean) As DayReport
        Dim ws = Wagers(lid, org, grp, sdt, edt).ToList
        Dim part = Function(f As Integer) ws.Where(Function(t) t.flg = f).ToList
        Dim r As New DayReport With {.exm = "success",
            .cntT = ws.Count, .amtT = Stake(ws, InLocale), .payT = Payout(ws, InLocale),
            .cntA = part(1).Count, .amtA = Stake(part(1), InLocale), .payA = Payout(part(1), InLocale),
            .cntR = part(2).Count, .amtR = Stake(part(2), InLocale), .payR = Payout(part(2), InLocale),
            .cntS = part(3).Count, .amtS = Stake(part(3), InLocale), .payS = Payout(part(3), InLocale)}
        r.spt = (From t In ws Group By t.spt Into g = Group Order By spt
                 Select New sptinfo With {.spt = spt, .cnt = g.Count, .amt = Stake(g, InLocale), .pay = Payout(g, InLocale), .avg = CSng(Stake(g, InLocale) / g.Count)}).ToArray
        r.tps = (From t In ws Group By t.tps Into g = Group Order By tps
                 Select New tpsinfo With {.tps = tps, .cnt = g.Count, .amt = Stake(g, InLocale), .pay = Payout(g, InLocale), .avg = CSng(Stake(g, InLocale) / g.Count)}).ToArray
        r.tid = (From t In ws Group By t.tid Into g = Group Order By tid
                 Select New tidinfo With {.tid = tid, .cnt = g.Count, .amt = Stake(g, InLocale), .pay = Payout(g, InLocale), .avg = CSng(Stake(g, InLocale) / g.Count)}).ToArray
        r.cspt = r.spt.Length : r.ctps = r.tps.Length : r.ctid = r.tid.Length
        Return r
    End Function

    ''' <summary>Stakes in the organisation's currency (amt), or else in the base one (dol).</summary>
    Private Function Stake(ByVal ws As IEnumerable(Of transactioninfo), ByVal inLocale As Boolean) As Double
        Return ws.Sum(Function(t) If(inLocale, t.amt, t.dol))
    End Function

    ''' <summary>Payouts and refunds; they are kept in the organisation's currency, at the wager's rate exr.</summary>
    Private Function Payout(ByVal ws As IEnumerable(Of transactioninfo), ByVal inLocale As Boolean) As Double
        Return ws.Sum(Function(t) If(inLocale, t.pay + t.rfd, (t.pay + t.rfd) / t.exr))
    End Function

    ''' <summary>The wagers from sdt to edt (yyyy-MM-dd, either may be empty), narrowed by each of lid, org and grp that is set.</summary>
    Private Function Wagers(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As IEnumerable(Of transactioninfo)
        Return From t In d.Wagers
               Where (lid = 0 OrElse t.lid = lid) And (org = "" OrElse t.org.ToUpper = org.ToUpper) And (grp = "" OrElse t.grp.ToUpper = grp.ToUpper) And
                     (sdt = "" OrElse String.CompareOrdinal(t.dat, sdt) >= 0) And (edt = "" OrElse String.CompareOrdinal(t.dat, edt) <= 0)
               Order By t.dat, t.ser
    End Function

    Private Function ToTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal ws As IEnumerable(Of transactioninfo)) As Transactions
        Dim v As veninfo = FindVenue(lid)
        Dim r As New Transactions With {.exm = "success", .cmy = d.Community.cmy, .org = org, .grp = grp, .lid = lid, .trx = ws.ToArray}
        If v IsNot Nothing Then r.ven = v.ven : r.org = v.org : r.grp = v.grp
        r.ntx = r.trx.Length
        Return r
    End Function

    Private Function Venues(ByVal org As String, ByVal grp As String) As IEnumerable(Of veninfo)
        Return From o In d.Community.org From g In o.grp From v In g.ven
               Where (org = "" OrElse o.org.ToUpper = org.ToUpper) And (grp = "" OrElse g.grp.ToUpper = grp.ToUpper) Select v
    End Function

    Private Function FindVenue(ByVal lid As Long) As veninfo
        Return Venues("", "").FirstOrDefault(Function(v) v.lid = lid)
    End Function

    Private Function FindOrg(ByVal org As String) As orginfo
        Return d.Community.org.FirstOrDefault(Function(o) o.org.ToUpper = org.ToUpper)
    End Function

    Private Function FindGroup(ByVal o As orginfo, ByVal grp As String) As grpinfo
        If o Is Nothing Then Return Nothing
        Return o.grp.FirstOrDefault(Function(g) g.grp.ToUpper = grp.ToUpper)
    End Function

    Private Function FindTrack(ByVal tid As String) As tracksinfo
        Return d.Tracks.trk.FirstOrDefault(Function(t) t.tid = tid.ToUpper)
    End Function
End Class
