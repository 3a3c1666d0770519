''' <summary>
''' Shows a borderless, topmost modal dialog and reports which button closed it. Answer fills the
''' header and message, has choosePresets pick the button captions and which boxes or calendar show,
''' then builds a new Form, moves this class's controls onto it and blocks in ShowDialog. The button
''' and Enter-key handlers write TextOut and RetValue before Answer reads them, while the date
''' presets fill sDate and eDate through calendar event handlers. Dragging the header moves the
''' dialog. All calls share the same controls and fields, so one dialog must finish before the next
''' Answer call.
''' </summary>
Public Class Qax
    ''' <summary>
    ''' Replaced on every Answer call; the drag and button handlers act on whichever form is showing
    ''' now.
    ''' </summary>
    Dim WithEvents Frm As Form
    Dim WithEvents cal As New RosCalendar.rosCalendar
    ''' <summary>
    ''' Set to True only by the OK button or by Enter in txtOut, and returned by Answer.
    ''' </summary>
    Dim RetValue As Boolean
    Dim blnMoving As Boolean = False

    ''' <summary>
    ''' Cursor position inside lblHeader at mouse-down, used as the drag reference.
    ''' </summary>
    Dim MouseDownX As Integer
    Dim MouseDownY As Integer
    ''' <summary>
    ''' choosePresets switches on these members, so a new member needs a matching Case.
    ''' </summary>
    Enum Presets
        onlyOK = 0
        onlyOKCancel = 1
        textOKCancel = 2
        textYesNo = 3
        yesNo = 4
        oneDate = 5
        twoDatesOK = 6
        LoginOK = 7
    End Enum
    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

    End Sub

    Private dateFormatX As String
    Property dateFormat() As String
        Get
            Return dateFormatX
        End Get
        Set(ByVal Value As String)
            Me.dateFormatX = Value
        End Set
    End Property
    Private TextOutX As String
    Property TextOut() As String
        Get
            Return TextOutX
        End Get
        Set(ByVal Value As String)
            Me.TextOutX = Value
        End Set
    End Property
    Private sDateX As String
    Property sDate() As String
        Get
            Return sDateX
        End Get
        Set(ByVal Value As String)
            Me.sDateX = Value
        End Set
    End Property
    Private eDateX As String
    Property eDate() As String
        Get
            Return eDateX
        End Get
        Set(ByVal Value As String)
            Me.eDateX = Value
        End Set
    End Property
    ''' <summary>
    ''' A | in MsgMessage becomes a line break and a \ becomes a tab, so "Name:\Ann|Age:\40" shows
    ''' two tab-aligned lines. Only x and y both 0 centre the form on its parent; any other pair,
    ''' such as (0, 5), places it at that screen point. Returns True for OK/YES or Enter and False
    ''' otherwise, and typed text is then read from TextOut.
    ''' </summary>
    Public Function Answer(ByVal MsgMessage As String, Optional ByVal Presets As Presets = Presets.onlyOK, Optional ByVal MsgHeader As String = "", Optional ByVal x As Integer = 0, Optional ByVal y As Integer = 0, Optional ByVal w As Integer = 408, Optional ByVal h As Integer = 496) As Boolean
        lblHeader.Text = MsgHeader
        txtIn.Text = MsgMessage.Replace("|", ControlChars.NewLine).Replace("\", ControlChars.Tab)
        ' Clearing txtOut stops text from an earlier call from reaching TextOut.
        txtOut.Text = Nothing
        ' Runs before the form is built, so a date preset's new calendar is the one added below.
        choosePresets(Presets)
        Frm = New Form
        Me.SuspendLayout()
        With Frm
            .FormBorderStyle = FormBorderStyle.None
            .TopMost = True
            .BackColor = Color.SteelBlue
            .Text = Nothing
            .Font = New Font("Arial", 12, FontStyle.Bold)
            .Opacity = 0.95
            If x = 0 And y = 0 Then .StartPosition = FormStartPosition.CenterParent Else .StartPosition = FormStartPosition.Manual : .Location = New Point(x, y)
            .Size = New Size(w, h)
            .ShowInTaskbar = False
            .Controls.Add(lblHeader)
            .Controls.Add(txtOut)
            .Controls.Add(txtIn)
            .Controls.Add(btnOk)
            .Controls.Add(btnCancel)
            .Controls.Add(cal)
            ' Set on every call because the date presets replace cal with a new control.
            cal.Location = New Point(8, 24)
        End With
        Me.ResumeLayout()


        ' ShowDialog blocks until a handler calls Frm.Close. RetValue is read after that handler
        ' returns, so setting it after Close still counts. A form closed by the system, not by a
        ' button, answers False.
        RetValue = False
        Frm.ShowDialog()
        ' The shared controls are taken out before the form is disposed, so the next form gets them.
        Frm.Controls.Clear()
        Frm.Dispose()
        Return RetValue


    End Function
    ''' <summary>
    ''' Both buttons are made visible and the password character is cleared first, so settings from
    ''' the previous preset do not carry over. Each Case then sets only what differs.
    ''' </summary>
    Private Sub choosePresets(ByVal n As Integer)
        btnOk.Visible = True
        btnCancel.Visible = True
        txtOut.PasswordChar = Nothing
        Select Case n
            Case Presets.onlyOK
                btnOk.Text = "Ok"
                btnCancel.Visible = False
                txtIn.Visible = True
                txtOut.Visible = False
            Case Presets.onlyOKCancel
                btnOk.Text = "Ok"
                btnCancel.Text = "Cancel"
                txtIn.Visible = True
                txtOut.Visible = False
            Case Presets.textOKCancel
                btnOk.Text = "Ok"
                btnCancel.Text = "Cancel"
                txtIn.Visible = True
                txtOut.Visible = True
            Case Presets.textYesNo
                btnOk.Text = "YES"
                btnCancel.Text = "NO"
                txtIn.Visible = True
                txtOut.Visible = True
            Case Presets.yesNo
                btnOk.Text = "YES"
                btnCancel.Text = "NO"
                txtIn.Visible = True
                txtOut.Visible = False
            Case Presets.oneDate
                btnOk.Text = "Ok"
                btnCancel.Text = "Cancel"
                txtIn.Visible = False
                txtOut.Visible = False
                ' Each date dialog gets a new calendar with the handlers attached to it. msg
                ' receives txtIn.Text, which Answer has already converted.
                cal.Dispose()
                cal = New RosCalendar.rosCalendar
                cal.Visible = True
                cal.oneDate = True
                cal.msg = txtIn.Text
                AddHandler cal.sDateChanged, AddressOf OnStartDateChanged
            Case Presets.twoDatesOK
                btnOk.Text = "Ok"
                btnCancel.Text = "Cancel"
                txtIn.Visible = False
                txtOut.Visible = False
                cal.Dispose()
                cal = New RosCalendar.rosCalendar
                cal.Visible = True
                cal.twoDates = True
                cal.msg = txtIn.Text
                AddHandler cal.sDateChanged, AddressOf OnStartDateChanged
                AddHandler cal.eDateChanged, AddressOf OnEndDateChanged
            Case Presets.LoginOK
                btnOk.Text = "Ok"
                btnCancel.Text = "Cancel"
                txtOut.PasswordChar = "*"c
                txtIn.Visible = True
                txtOut.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Stored as a zero-padded year-month-day string, which can be read through sDate after Answer
    ''' returns.
    ''' </summary>
    Private Sub OnStartDateChanged(ByVal d As Date)
        sDateX = d.ToString("yyyy-MM-dd")
    End Sub
    ''' <summary>
    ''' Same format as the start date, which can be read through eDate.
    ''' </summary>
    Private Sub OnEndDateChanged(ByVal d As Date)
        eDateX = d.ToString("yyyy-MM-dd")
    End Sub
    Private Sub LblHeader_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then blnMoving = False
    End Sub
    ''' <summary>
    ''' Only the left button starts a drag, and the grab point is kept for MouseMove.
    ''' </summary>
    Private Sub LblHeader_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            blnMoving = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub
    ''' <summary>
    ''' e.X and e.Y are relative to the label, which moves with the form, so the cursor's offset
    ''' from the grab point is how far to shift the form. For example, a grab at (10,5) with the
    ''' cursor now at (14,7) moves the form by (4,2), which puts the grab point back under the
    ''' cursor.
    ''' </summary>
    Private Sub LblHeader_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If blnMoving Then
                Dim newLocation As New Point
                newLocation.X = (Frm.Location.X + (e.X - MouseDownX))
                newLocation.Y = (Frm.Location.Y + (e.Y - MouseDownY))
                Frm.Location = newLocation
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter acts like OK. Handled stops the box from processing the key, and RetValue and TextOut
    ''' are set before Close.
    ''' </summary>
    Private Sub txtOut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOut.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
            RetValue = True
            TextOut = txtOut.Text.Trim
            Frm.Close()
        Else
            MyBase.OnKeyPress(e)
        End If
    End Sub
    ''' <summary>
    ''' TextOut is set before Close so it is ready when ShowDialog returns.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        TextOut = txtOut.Text.Trim
        Frm.Close()
        RetValue = True
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' TextOut is filled on cancel too, so callers must check the return value before they use
        ' it.
        TextOut = txtOut.Text.Trim
        Frm.Close()
        RetValue = False
    End Sub

End Class
