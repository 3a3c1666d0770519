Imports RosCalendar
Imports System.math
Imports C1.C1PrintDocument
Imports C1.Win.C1PrintPreview
Imports Buttons
Imports System.Drawing.Image
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.Drawing.Text
Imports System.Net.Mail


Partial Public Class TermComsMain
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' This starts at 0. Being Public, it can be changed by any code that holds a reference to the
    ''' form.
    ''' </summary>
    Public stx As Integer

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Because these fields are WithEvents, Handles clauses attach to whatever control the field
    ''' holds. Assigning a different control moves those handlers to it, and assigning Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents b7 As System.Windows.Forms.TextBox
    Friend WithEvents b6 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents b1 As System.Windows.Forms.TextBox
    Friend WithEvents b2 As System.Windows.Forms.TextBox
    Friend WithEvents b4 As System.Windows.Forms.TextBox
    Friend WithEvents b3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents b5 As System.Windows.Forms.TextBox
    Friend WithEvents b8 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents b9 As System.Windows.Forms.TextBox
    Friend WithEvents b10 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents b11 As System.Windows.Forms.TextBox
    Friend WithEvents b12 As System.Windows.Forms.TextBox
    Friend WithEvents b13 As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnAddVenue As System.Windows.Forms.Button
    ''' <summary>
    ''' When nothing is selected, a ListBox reports SelectedIndex as -1 and SelectedItem as Nothing,
    ''' so code that reads a choice from lstGrp, lstOrg or lstVen has to allow for that case.
    ''' </summary>
    Friend WithEvents lstGrp As System.Windows.Forms.ListBox
    Friend WithEvents lstOrg As System.Windows.Forms.ListBox
    Friend WithEvents labEventdate As System.Windows.Forms.Label
    Friend WithEvents lstVen As System.Windows.Forms.ListBox
    Friend WithEvents labOrg As System.Windows.Forms.Label
    Friend WithEvents btnResetProgram As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox.Text is always a String, so any numeric use of txtTid or txtRace needs a parse, and
    ''' input such as "12a" makes a strict conversion fail.
    ''' </summary>
    Friend WithEvents txtTid As System.Windows.Forms.TextBox
    Friend WithEvents txtRace As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnRof As System.Windows.Forms.Button
    Friend WithEvents btnResetCMY As System.Windows.Forms.Button
    Friend WithEvents lstTID As System.Windows.Forms.ListBox
    Friend WithEvents labURL As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnTransactions As System.Windows.Forms.Button
    Friend WithEvents btnVenueList As System.Windows.Forms.Button
    Friend WithEvents btnSendMessage As System.Windows.Forms.Button
    Friend WithEvents btnCredit As System.Windows.Forms.Button
    Friend WithEvents btnAddGroup As System.Windows.Forms.Button
    ''' <summary>
    ''' A Panel is a container: hiding or disabling it also hides or disables every control placed
    ''' inside it, whatever those controls' own Visible or Enabled values are.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnDateSummary As System.Windows.Forms.Button
    Friend WithEvents btnineda As System.Windows.Forms.Button
    Friend WithEvents btnCmy As System.Windows.Forms.Button
    Friend WithEvents btnTraansactionsVenue As System.Windows.Forms.Button
    Friend WithEvents btnCashReport As System.Windows.Forms.Button
    Friend WithEvents btnDayReport As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    ''' <summary>
    ''' lstWagers is a separate ListBox from lstTID; items added to one never show up in the other,
    ''' and clearing one leaves the other as it was.
    ''' </summary>
    Friend WithEvents lstWagers As System.Windows.Forms.ListBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents btnGetWagerDate As System.Windows.Forms.Button
    Friend WithEvents btnResult As System.Windows.Forms.Button
    Friend WithEvents btnSettled As System.Windows.Forms.Button
    Friend WithEvents btnResolved As System.Windows.Forms.Button
    Friend WithEvents btnActive As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnRefund As System.Windows.Forms.Button
    Friend WithEvents btnWon As System.Windows.Forms.Button
    Friend WithEvents btnLost As System.Windows.Forms.Button
    Friend WithEvents labT As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' These three are declared as Buttons.Buttons rather than the Windows Forms Button, so a
    ''' Handles clause on them may only name events that type exposes, and changing the declared
    ''' type can break such clauses at compile time.
    ''' </summary>
    Friend WithEvents btnClearRace As Buttons.Buttons
    Friend WithEvents btnClearTid As Buttons.Buttons
    Friend WithEvents btnClearSig As Buttons.Buttons
    Friend WithEvents labCurrency As System.Windows.Forms.Label
    Friend WithEvents labFlg As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtSigx, txtRacx and txtTidx are distinct controls from txtTid and txtRace, so setting the
    ''' Text of one leaves the others unchanged.
    ''' </summary>
    Friend WithEvents txtSigx As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtRacx As System.Windows.Forms.TextBox
    Friend WithEvents txtTidx As System.Windows.Forms.TextBox
    Friend WithEvents labTrk As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the other text boxes, txtRfd and txtPay hold text, so amounts typed here must be parsed
    ''' before any arithmetic; "1,50" and "1.50" parse differently depending on the current culture.
    ''' </summary>
    Friend WithEvents txtRfd As System.Windows.Forms.TextBox
    Friend WithEvents txtPay As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These labels only display text, but because they are WithEvents they can still carry
    ''' handlers for events such as Click.
    ''' </summary>
    Friend WithEvents labSts As System.Windows.Forms.Label
    Friend WithEvents labCdt As System.Windows.Forms.Label
    Friend WithEvents labAmt As System.Windows.Forms.Label
    Friend WithEvents labExr As System.Windows.Forms.Label
    Friend WithEvents labTxt As System.Windows.Forms.Label
    Friend WithEvents labTps As System.Windows.Forms.Label
    Friend WithEvents labDol As System.Windows.Forms.Label
    Friend WithEvents labRac As System.Windows.Forms.Label
    Friend WithEvents labSig As System.Windows.Forms.Label
    Friend WithEvents labDat As System.Windows.Forms.Label
    Friend WithEvents labTid As System.Windows.Forms.Label
    Friend WithEvents labVen As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents LabRacx As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' labCount is a Label, so the user cannot type into it; whatever it shows is only what code
    ''' last assigned to its Text.
    ''' </summary>
    Friend WithEvents labCount As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents btnLocale As System.Windows.Forms.Button
    ''' <summary>
    ''' Each CheckBox keeps its own Checked value; with the default ThreeState of False it flips
    ''' between True and False on every click and raises CheckedChanged whenever the value changes,
    ''' including when code sets it.
    ''' </summary>
    Friend WithEvents chkWithList As System.Windows.Forms.CheckBox
    Friend WithEvents chkActive As System.Windows.Forms.CheckBox
    Friend WithEvents chkSettled As System.Windows.Forms.CheckBox
    Friend WithEvents chkResolved As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These four buttons are independent controls; setting Enabled to False on one stops its Click
    ''' from firing but leaves the other three working.
    ''' </summary>
    Friend WithEvents btnPotsRate As System.Windows.Forms.Button
    Friend WithEvents btnBaseRate As System.Windows.Forms.Button
    Friend WithEvents btnTaxRate As System.Windows.Forms.Button
    Friend WithEvents btnGWS As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This stays Nothing until a DataSet is assigned, so reading tables from it earlier throws.
    ''' </summary>
    Private ds As DataSet
    ''' <summary>
    ''' Being Private, components can be reached only from this class's own partial parts, and it
    ''' holds Nothing until something is assigned to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#End Region

#Region "declarations reports"
    ''' <summary>
    ''' These are also WithEvents, so the same handler rules apply to them even though they sit
    ''' outside the designer region.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Moving pnlReports or another panel moves its child controls with it, because their Location
    ''' is measured relative to the panel rather than to the form.
    ''' </summary>
    Friend WithEvents pnlReports As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents SB As System.Windows.Forms.StatusBar
    ''' <summary>
    ''' chkDollar sits with the report fields but is still a Friend field of the form, so any code
    ''' in the same assembly that holds the form can read or set its Checked value.
    ''' </summary>
    Friend WithEvents chkDollar As System.Windows.Forms.CheckBox
#End Region

End Class
