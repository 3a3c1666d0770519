''' <summary>
''' The race result window. The main form's Result button shows and hides it, so the close box
''' only hides it too: a closed form could not be shown again.
''' </summary>
Public Class TermResult

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shows the nre rows of the result, replacing what an earlier call showed.
    ''' </summary>
    Public Sub DisplayAresult(ByVal r As wsSOLVARA.RaceResult)
        lvResult.Items.Clear()
        If r.nre > 0 Then
            With r.res(0)
                labRace.Text = .trk & " (" & .tid & ")  " & .dat & "  " & Vsig(.sig) & "  RACE " & .rac.ToString & vbCrLf & GetSport(.spt)
            End With
        End If
        For cnt As Integer = 0 To r.nre - 1
            With r.res(cnt)
                lvResult.Items.Add(New ListViewItem(New String() {.fin.ToString, .nam, EditDouble(.win), EditDouble(.plc), EditDouble(.shw), _
                    .tps, .tpl, .txt, EditDouble(.dol), EditDouble(.pay)}))
            End With
        Next
    End Sub

    Private Sub TermResult_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Hide()
        End If
    End Sub
End Class
