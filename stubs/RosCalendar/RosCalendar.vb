' Stand-in for the outside RosCalendar control, which no registry serves: a month calendar on
' which the user picks dates. With oneDate a click picks the date (sDateChanged); with twoDates
' the first click picks the start (sDateChanged) and the next the end (eDateChanged), and a
' click after that, or one before the start, begins a new range. msg is shown above it.
Public Class rosCalendar
    Inherits UserControl

    Public Event sDateChanged(ByVal d As Date)
    Public Event eDateChanged(ByVal d As Date)

    Private ReadOnly lblMsg As New Label
    Private ReadOnly lblPicked As New Label
    Private WithEvents mc As New MonthCalendar
    Private startPicked As Boolean
    Private startDate As Date

    Property showLeapYear As Boolean
    Property oneDate As Boolean
    Property twoDates As Boolean

    Public Sub New()
        Size = New Size(392, 384)
        Font = New Font("Arial", 8.25!)
        BackColor = Color.White
        lblMsg.SetBounds(0, 0, 392, 48)
        lblMsg.TextAlign = ContentAlignment.MiddleCenter
        mc.Location = New Point(16, 56)
        mc.CalendarDimensions = New Size(2, 2)
        mc.MaxSelectionCount = 366
        lblPicked.SetBounds(0, 344, 392, 32)
        lblPicked.TextAlign = ContentAlignment.MiddleCenter
        Controls.AddRange(New Control() {lblMsg, mc, lblPicked})
    End Sub

    Property msg As String
        Get
            Return lblMsg.Text
        End Get
        Set(ByVal value As String)
            lblMsg.Text = value
        End Set
    End Property

    Property currentDate As Date
        Get
            Return mc.SelectionStart
        End Get
        Set(ByVal value As Date)
            mc.SetDate(value)
        End Set
    End Property

    Private Sub mc_DateSelected(ByVal sender As Object, ByVal e As DateRangeEventArgs) Handles mc.DateSelected
        Dim d As Date = e.Start.Date
        If twoDates And startPicked And d >= startDate Then
            startPicked = False
            mc.SelectionRange = New SelectionRange(startDate, d)
            lblPicked.Text &= "  to  " & d.ToString("yyyy-MM-dd")
            RaiseEvent eDateChanged(d)
        Else
            startDate = d
            startPicked = twoDates
            lblPicked.Text = If(twoDates, "from  ", "") & d.ToString("yyyy-MM-dd")
            RaiseEvent sDateChanged(d)
        End If
    End Sub
End Class
