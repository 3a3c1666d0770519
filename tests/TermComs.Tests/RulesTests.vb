''' <summary>The rules of TermComsMod that stand alone, and the Qax dialog's presets and answers.</summary>
Public Class RulesTests
    <Fact>
    Public Sub SportCodesIgnoreCaseAndUnknownOnesFallThrough()
        Start()
        ' SportIndex ignores case: "g", "T", "h" and "J" give 1 to 4, and the unknown "Q" falls
        ' through to 0.
        Assert.Equal({1, 2, 3, 4, 0}, {"g", "T", "h", "J", "Q"}.Select(AddressOf SportIndex))
        ' GetSport names known codes whatever their case, and an unknown code comes back
        ' upper-cased, so "q" yields "Q".
        Assert.Equal({"Thoroughbred", "Jai Alai", "Q"}, {"t", "J", "q"}.Select(AddressOf GetSport))
    End Sub

    <Fact>
    Public Sub CapinitCapitalisesEachWordAndKeepsTheSpacing()
        ' Only letter case changes: the double space between the first two words survives.
        Assert.Equal("New  York City", Capinit("NEW  york cITY"))
    End Sub

    <Fact>
    Public Sub VsigNamesTheSignalsCaseSensitively()
        ' Matching is case-sensitive: "E" and "A" are named, the unmatched "X" becomes "Special",
        ' and lower-case "e" comes back unchanged.
        Assert.Equal({"Evening", "Afternoon", "Special", "e"}, {"E", "A", "X", "e"}.Select(AddressOf Vsig))
    End Sub

    <Fact>
    Public Sub EditDoublePadsOrCutsToTwoDecimals()
        ' Results always carry two decimals: "3.5" is padded and "3.14159" cut to "3.14". An empty
        ' input gives "00.00", and a minus sign is kept.
        Assert.Equal({"7.00", "3.50", "3.14", "00.00", "-1.20"}, {"7", "3.5", "3.14159", "", "-1.2"}.Select(AddressOf EditDouble))
    End Sub

    <Fact>
    Public Sub DatePresetsShowTheCalendarAndTakeThePickedDates()
        Dim ok, cancelled As Boolean
        ' Replies are used in order: this range answers the first dialog, and the single date with
        ' ok False answers the second.
        Answer(dates:={#12/2/2026#, #12/9/2026#})
        Answer(dates:={#12/5/2026#}, ok:=False)
        Act(Sub()
                ok = qa.Answer("Date Range", Qax.Presets.twoDatesOK)
                cancelled = Not qa.Answer("One date", Qax.Presets.oneDate)
            End Sub)
        Assert.True(ok)
        Assert.True(cancelled)
        Assert.Equal({"CALENDAR Date Range", "CALENDAR One date"}, Seen)
        ' The cancelled one-date dialog still stores its date in sDate. It leaves eDate at
        ' 2026-12-09 from the first range, so the two fields come from different dialogs.
        Assert.Equal("2026-12-05", qa.sDate)
        Assert.Equal("2026-12-09", qa.eDate)
    End Sub

    <Fact>
    Public Sub TextPresetsReturnTheTypedTextAndTheButtonPressed()
        Dim yes, no, closed As Boolean, texts As New List(Of String)
        Answer("  Harbour  ")
        ' A reply with no button, which reads as the window being closed, makes yesNo return False
        ' just as No would.
        Answer(ok:=Nothing)
        Answer("secret", ok:=False)
        Act(Sub()
                yes = qa.Answer("a|b\c", Qax.Presets.textOKCancel)
                texts.Add(qa.TextOut)
                closed = qa.Answer("reset?", Qax.Presets.yesNo)
                no = qa.Answer("password", Qax.Presets.LoginOK)
                texts.Add(qa.TextOut)
            End Sub)
        Assert.True(yes)
        Assert.False(closed)
        Assert.False(no)
        ' TextOut trims the spaces around "Harbour", and after the login is cancelled it still
        ' holds the typed "secret".
        Assert.Equal({"Harbour", "secret"}, texts)
        ' In the shown prompt the backslash becomes a tab while the pipe stays; calendar presets
        ' are logged with a "CALENDAR " prefix instead.
        Assert.Equal({"a|b" & vbTab & "c", "reset?", "password"}, Seen)
    End Sub
End Class
