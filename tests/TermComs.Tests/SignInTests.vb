''' <summary>
''' Signs in at start-up through two failed attempts, a password mismatch for SOLVARA and then an
''' unknown community, before the third access-string prompt succeeds. It then checks that the title
''' names SOLVARA and that two organisations and four tracks are loaded.
''' </summary>
Public Class SignInTests
    <Fact>
    Public Sub SignsInAfterAMismatchAndAnUnknownCommunity()
        Start()
        Assert.Equal({"||||ENTER||COMMUNITY ACCESS STRING", "COMMUNITY PASSWORD!||MISMATCH!//FOR SOLVARA", _
                      "||||ENTER||COMMUNITY ACCESS STRING", "COMMUNITY NOT FOUND!||NONE", "||||ENTER||COMMUNITY ACCESS STRING"}, SignInSeen)
        Dim orgs As String() = Nothing, tracks As Integer
        Act(Sub()
                orgs = Main.lstOrg.Items.Cast(Of String).ToArray
                tracks = Main.lstTID.Items.Count
            End Sub)
        Assert.Equal("WASP Community:-SOLVARA", Main.Text)
        Assert.Equal({"Douglas Bets", "Ramsey Tote"}, orgs)
        Assert.Equal(4, tracks)
    End Sub
End Class
