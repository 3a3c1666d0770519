Partial Public Class TermResult
    Inherits System.Windows.Forms.Form

    Friend WithEvents labRace As System.Windows.Forms.Label
    Friend WithEvents lvResult As System.Windows.Forms.ListView

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.labRace = New System.Windows.Forms.Label
        Me.lvResult = New System.Windows.Forms.ListView
        Me.SuspendLayout()
        '
        'labRace
        '
        Me.labRace.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labRace.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.labRace.ForeColor = System.Drawing.Color.White
        Me.labRace.Location = New System.Drawing.Point(8, 8)
        Me.labRace.Name = "labRace"
        Me.labRace.Size = New System.Drawing.Size(776, 48)
        Me.labRace.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvResult
        '
        Me.lvResult.Columns.Add("Fin", 40)
        Me.lvResult.Columns.Add("Runner", 150)
        Me.lvResult.Columns.Add("Win", 65, System.Windows.Forms.HorizontalAlignment.Right)
        Me.lvResult.Columns.Add("Place", 65, System.Windows.Forms.HorizontalAlignment.Right)
        Me.lvResult.Columns.Add("Show", 65, System.Windows.Forms.HorizontalAlignment.Right)
        Me.lvResult.Columns.Add("Pool", 50)
        Me.lvResult.Columns.Add("Pool name", 110)
        Me.lvResult.Columns.Add("Combination", 90)
        Me.lvResult.Columns.Add("Base", 60, System.Windows.Forms.HorizontalAlignment.Right)
        Me.lvResult.Columns.Add("Pays", 75, System.Windows.Forms.HorizontalAlignment.Right)
        Me.lvResult.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lvResult.FullRowSelect = True
        Me.lvResult.Location = New System.Drawing.Point(8, 64)
        Me.lvResult.Name = "lvResult"
        Me.lvResult.Size = New System.Drawing.Size(776, 296)
        Me.lvResult.View = System.Windows.Forms.View.Details
        '
        'TermResult
        '
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(792, 368)
        Me.Controls.Add(Me.lvResult)
        Me.Controls.Add(Me.labRace)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "TermResult"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WASP - Race Result"
        Me.ResumeLayout(False)

    End Sub

End Class
