''' <summary>
''' Holds state shared across the program: service objects, public fields, a sport lookup table and
''' a set of preloaded fonts, plus small text helpers. Main fills the sport table, sets the
''' application path and date format, and starts the TermComsMain form only when no other process
''' with the same name is running. GetSport reads that table, so it relies on Main having run first;
''' SportIndex returns the matching table position from the same letter codes. The other helpers
''' turn numbers into English words, capitalise words, expand single-letter codes and pad decimal
''' strings to two places.
''' </summary>
Module TermComsMod

    Public wsd As New wsSOLVARA.Service1
    Public wsx As New wsAXS.Service1
    Public cy As New wsSOLVARA.Community
    Public tx As New wsSOLVARA.Transactions
    Public qa As New Qax
    Public AppPath As String

    Private tidA As New ArrayList
    Private dbcA As New ArrayList
    Private tc1A As New ArrayList
    Private trkA As New ArrayList
    Private sptA As New ArrayList
    Private sigA As New ArrayList
    Private natA As New ArrayList
    Private tpsA As New ArrayList
    Private tplA As New ArrayList

    Public hub As String, pwd As String, lid As Long, sid As Long, cmy As String, org As String, grp As String, ven As String, exc As String, exr As Double, exx As Double, tid As String, sig As String, rac As Integer, ser As String, flg As Integer, cdx As Integer, odx As Integer, gdx As Integer, vdx As Integer, sdx As Integer, sDt As String, eDt As String, dat As String, ans As Boolean, VenChanged As Boolean, pdx As Integer, npools As Integer, InResultMode As Boolean, SignedIn As Boolean, InLocale As Boolean

    Public NoPreview As Boolean

    ''' <summary>
    ''' Main sizes this to indexes 0 to 4 but fills only 1 to 4, so lookups loop from 1 and slot 0
    ''' stays empty.
    ''' </summary>
    Public sp() As sportinfo
    Structure sportinfo
        Dim sdx As Integer
        Dim spt As String
        Dim vsp As String
    End Structure

    ''' <summary>
    ''' Each font is built once when the module is first used, and every form reads the same
    ''' instance.
    ''' </summary>
    Public f4r As New Font("Arial", 4, FontStyle.Regular)
    Public f4b As New Font("Arial", 4, FontStyle.Bold)
    Public f5r As New Font("Arial", 5, FontStyle.Regular)
    Public f5b As New Font("Arial", 5, FontStyle.Bold)
    Public f6r As New Font("Arial", 6, FontStyle.Regular)
    Public f6b As New Font("Arial", 6, FontStyle.Bold)
    Public f7r As New Font("Arial", 7, FontStyle.Regular)
    Public f7b As New Font("Arial", 7, FontStyle.Bold)
    Public f7i As New Font("Arial", 6, FontStyle.Italic)
    Public f8r As New Font("Arial", 8, FontStyle.Regular)
    Public f8b As New Font("Arial", 8, FontStyle.Bold)
    Public f8i As New Font("Arial", 8, FontStyle.Italic)
    Public f9r As New Font("Arial", 9, FontStyle.Regular)
    Public f9b As New Font("Arial", 9, FontStyle.Bold)
    Public f9i As New Font("Arial", 9, FontStyle.Italic)
    Public f10r As New Font("Arial", 10, FontStyle.Regular)
    Public f10b As New Font("Arial", 10, FontStyle.Bold)
    Public f12r As New Font("Arial", 12, FontStyle.Regular)
    Public f12b As New Font("Arial", 12, FontStyle.Bold)
    Public f14r As New Font("Arial", 14, FontStyle.Regular)
    Public f14b As New Font("Arial", 14, FontStyle.Bold)
    Public f16r As New Font("Arial", 16, FontStyle.Regular)
    Public f16b As New Font("Arial", 16, FontStyle.Bold)
    Public f18r As New Font("Arial", 18, FontStyle.Regular)
    Public f18b As New Font("Arial", 18, FontStyle.Bold)
    Public f24b As New Font("Arial", 24, FontStyle.Bold)
    Public f32b As New Font("Arial", 32, FontStyle.Bold)

    <STAThread()> _
    Sub Main()
        ' The trailing backslash lets callers append a file name directly.
        AppPath = Application.StartupPath & "\"
        qa.dateFormat = "yyyy-MM-dd"
        ' The letter codes set here must stay in step with SportIndex, which returns these same
        ' positions.
        ReDim sp(4)
        sp(1).sdx = 1 : sp(1).spt = "G" : sp(1).vsp = "Greyhound"
        sp(2).sdx = 2 : sp(2).spt = "T" : sp(2).vsp = "Thoroughbred"
        sp(3).sdx = 3 : sp(3).spt = "H" : sp(3).vsp = "Harness"
        sp(4).sdx = 4 : sp(4).spt = "J" : sp(4).vsp = "Jai Alai"
        ' When another copy is already running, Main returns without showing any form, which ends
        ' this process.
        If OneApp() Then
            Dim wctx As New ApplicationContext(New TermComsMain)
            Application.Run(wctx)
        End If
    End Sub

    Private Function OneApp() As Boolean
        Dim cName As String = Process.GetCurrentProcess.ProcessName
        ' The count includes this process itself, so more than one means another process with the
        ' same name exists.
        Dim cProc As Integer = Process.GetProcessesByName(cName).Length
        If cProc > 1 Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Maps a sport letter to its full name, case-insensitively; an unknown letter comes back
    ''' uppercased rather than empty.
    ''' </summary>
    Public Function GetSport(ByVal a As String) As String
        Dim rStr As String = a.ToUpper
        Dim x As Integer
        For x = 1 To 4
            If a.ToUpper = sp(x).spt Then
                rStr = sp(x).vsp
                Exit For
            End If
        Next
        Return rStr
    End Function

    ''' <summary>
    ''' Returns 1 to 4 for the known letters, matching the sp indexes, and 0 for anything else,
    ''' since d keeps its default.
    ''' </summary>
    Public Function SportIndex(ByVal a As String) As Integer
        Dim d As Integer
        Select Case a.ToUpper
            Case "G" : d = 1
            Case "T" : d = 2
            Case "H" : d = 3
            Case "J" : d = 4
        End Select
        Return d
    End Function

    Public Function Ordinal(ByVal n As Integer) As String
        Dim nx() As String, rt As String = "", nl As Integer = 0
        ReDim nx(20)
        nx(1) = "First" : nx(2) = "Second" : nx(3) = "Third" : nx(4) = "Fourth" : nx(5) = "Fifth"
        nx(6) = "Sixth" : nx(7) = "Seventh" : nx(8) = "Eighth" : nx(9) = "Ninth" : nx(10) = "Tenth"
        nx(11) = "Eleventh" : nx(12) = "Twelfth" : nx(13) = "Thirteenth" : nx(14) = "Fourteenth"
        nx(15) = "Fifteenth"
        nx(16) = "Sixteenth" : nx(17) = "Seventeenth" : nx(18) = "Eighteenth" : nx(19) = "Nineteenth"
        ' Units digit for compound forms. For example, 47 gives nl 7 and then "Forty" & "Seventh"
        ' = "FortySeventh", with no separator.
        nl = (n Mod 10)
        ' Cases are tested in order, so an exact ten such as 20 fails Is < 20 and reaches its own
        ' case. A value above 100 matches nothing and returns an empty string.
        Select Case n
            Case Is < 20 : rt = nx(n)
            Case 20 : rt = "Twentieth"
            Case Is < 30 : rt = "Twenty" & nx(nl)
            Case 30 : rt = "Thirtieth"
            Case Is < 40 : rt = "Thirty" & nx(nl)
            Case 40 : rt = "Fortieth"
            Case Is < 50 : rt = "Forty" & nx(nl)
            Case 50 : rt = "Fiftieth"
            Case Is < 60 : rt = "Fifty" & nx(nl)
            Case 60 : rt = "Sixtieth"
            Case Is < 70 : rt = "Sixty" & nx(nl)
            Case 70 : rt = "Seventieth"
            Case Is < 80 : rt = "Seventy" & nx(nl)
            Case 80 : rt = "Eightieth"
            Case Is < 90 : rt = "Eighty" & nx(nl)
            Case 90 : rt = "Ninetieth"
            Case Is < 100 : rt = "Ninety" & nx(nl)
            Case 100 : rt = "Hundredth"
        End Select
        Return rt
    End Function

    Public Function Cardinal(ByVal n As Integer) As String
        Dim nx(20) As String, rt As String, v As String = "", nl As Integer = 0
        ' This is a space rather than empty, so exact tens come back with a trailing space; for
        ' example, 30 gives "Thirty ".
        nx(0) = " "
        nx(1) = "One" : nx(2) = "Two" : nx(3) = "Three" : nx(4) = "Four" : nx(5) = "Five"
        nx(6) = "Six" : nx(7) = "Seven" : nx(8) = "Eight" : nx(9) = "Nine" : nx(10) = "Ten"
        nx(11) = "Eleven" : nx(12) = "Twelve" : nx(13) = "Thirteen" : nx(14) = "Fourteen"
        nx(15) = "Fifteen" : nx(16) = "Sixteen" : nx(17) = "Seventeen"
        nx(18) = "Eighteen" : nx(19) = "Nineteen"
        If n < 20 Then
            rt = nx(n)
        Else
            ' For example, 45 gives nl 5 and v "Forty", so the result is "FortyFive".
            nl = (n Mod 10)
            Select Case n
                Case Is < 30 : v = "Twenty"
                Case Is < 40 : v = "Thirty"
                Case Is < 50 : v = "Forty"
                Case Is < 60 : v = "Fifty"
                Case Is < 70 : v = "Sixty"
                Case Is < 80 : v = "Seventy"
                Case Is < 90 : v = "Eighty"
                Case Is < 100 : v = "Ninety"
            End Select
            Return v & nx(nl)
        End If
        Return rt
    End Function

    Public Function TrackName(ByVal a As String) As String
        Return ""
    End Function

    Public Function Capinit(ByVal origText As String) As String
        ' Splitting on single spaces keeps empty entries for repeated spaces, so Join restores the
        ' original spacing; for example, "NEW  york" becomes "New  York".
        Dim words() As String = Split(origText, " ")
        For wordCounter As Integer = 0 To words.Length() - 1
            If words(wordCounter).Length > 0 Then
                words(wordCounter) = UCase(Left(words(wordCounter), 1)) & LCase(Mid(words(wordCounter), 2))
            End If
        Next
        Capinit = Join(words, " ")
    End Function

    ''' <summary>
    ''' Expands a single-letter code. The match is case-sensitive, and an unmatched code is returned
    ''' as given.
    ''' </summary>
    Public Function Vsig(ByVal a As String) As String
        If a = "E" Then Return "Evening"
        If a = "A" Then Return "Afternoon"
        If a = "X" Then Return "Special"
        Return a
    End Function

    ''' <summary>
    ''' Forces exactly two digits after the point by padding or cutting, never rounding. For
    ''' example, "5" gives "5.00", "5.5" gives "5.50", "5.567" gives "5.56", and an empty string
    ''' gives "00.00".
    ''' </summary>
    Public Function EditDouble(ByVal d As String) As String
        Dim a As String = d.ToString
        If a = "" Then
            a = "00.00"
        Else
            Dim x As Integer = a.IndexOf(".")    ' find the decimal point
            If x = -1 Then                      ' if no decimal point then
                a &= ".00"
            Else
                Dim l As Integer = Len(a)
                ' l - x counts the point plus the digits after it, so 3 means exactly two
                ' decimals. For "5.5", l is 3 and x is 1, giving 2, so one zero is added.
                If (l - x) < 3 Then
                    a &= "0"
                ElseIf (l - x) > 3 Then
                    a = a.Substring(0, x + 3)
                End If
            End If
        End If
        Return a
    End Function

End Module
