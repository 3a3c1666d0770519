Partial Public Class TermComsMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SB = New System.Windows.Forms.StatusBar
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.btnAddVenue = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.b7 = New System.Windows.Forms.TextBox
        Me.b6 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.b1 = New System.Windows.Forms.TextBox
        Me.b2 = New System.Windows.Forms.TextBox
        Me.b4 = New System.Windows.Forms.TextBox
        Me.b3 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.b5 = New System.Windows.Forms.TextBox
        Me.b8 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.b9 = New System.Windows.Forms.TextBox
        Me.b10 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.b11 = New System.Windows.Forms.TextBox
        Me.b12 = New System.Windows.Forms.TextBox
        Me.b13 = New System.Windows.Forms.TextBox
        Me.lstGrp = New System.Windows.Forms.ListBox
        Me.lstOrg = New System.Windows.Forms.ListBox
        Me.labEventdate = New System.Windows.Forms.Label
        Me.lstVen = New System.Windows.Forms.ListBox
        Me.labOrg = New System.Windows.Forms.Label
        Me.btnResetProgram = New System.Windows.Forms.Button
        Me.txtTid = New System.Windows.Forms.TextBox
        Me.txtRace = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnRof = New System.Windows.Forms.Button
        Me.btnResetCMY = New System.Windows.Forms.Button
        Me.lstTID = New System.Windows.Forms.ListBox
        Me.labURL = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnTransactions = New System.Windows.Forms.Button
        Me.btnVenueList = New System.Windows.Forms.Button
        Me.btnSendMessage = New System.Windows.Forms.Button
        Me.btnCredit = New System.Windows.Forms.Button
        Me.btnAddGroup = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnTaxRate = New System.Windows.Forms.Button
        Me.btnGWS = New System.Windows.Forms.Button
        Me.btnPotsRate = New System.Windows.Forms.Button
        Me.btnBaseRate = New System.Windows.Forms.Button
        Me.chkWithList = New System.Windows.Forms.CheckBox
        Me.btnLocale = New System.Windows.Forms.Button
        Me.btnTraansactionsVenue = New System.Windows.Forms.Button
        Me.btnCashReport = New System.Windows.Forms.Button
        Me.btnDayReport = New System.Windows.Forms.Button
        Me.btnCmy = New System.Windows.Forms.Button
        Me.btnDateSummary = New System.Windows.Forms.Button
        Me.btnineda = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.chkSettled = New System.Windows.Forms.CheckBox
        Me.chkResolved = New System.Windows.Forms.CheckBox
        Me.chkActive = New System.Windows.Forms.CheckBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lstWagers = New System.Windows.Forms.ListBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.btnGetWagerDate = New System.Windows.Forms.Button
        Me.btnResult = New System.Windows.Forms.Button
        Me.btnSettled = New System.Windows.Forms.Button
        Me.btnResolved = New System.Windows.Forms.Button
        Me.btnActive = New System.Windows.Forms.Button
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.btnRefund = New System.Windows.Forms.Button
        Me.btnWon = New System.Windows.Forms.Button
        Me.btnLost = New System.Windows.Forms.Button
        Me.labT = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.btnClearRace = New Buttons.Buttons
        Me.btnClearTid = New Buttons.Buttons
        Me.btnClearSig = New Buttons.Buttons
        Me.labCurrency = New System.Windows.Forms.Label
        Me.labFlg = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtSigx = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtRacx = New System.Windows.Forms.TextBox
        Me.txtTidx = New System.Windows.Forms.TextBox
        Me.labTrk = New System.Windows.Forms.Label
        Me.txtRfd = New System.Windows.Forms.TextBox
        Me.txtPay = New System.Windows.Forms.TextBox
        Me.labSts = New System.Windows.Forms.Label
        Me.labCdt = New System.Windows.Forms.Label
        Me.labAmt = New System.Windows.Forms.Label
        Me.labExr = New System.Windows.Forms.Label
        Me.labTxt = New System.Windows.Forms.Label
        Me.labTps = New System.Windows.Forms.Label
        Me.labDol = New System.Windows.Forms.Label
        Me.labRac = New System.Windows.Forms.Label
        Me.labSig = New System.Windows.Forms.Label
        Me.labDat = New System.Windows.Forms.Label
        Me.labTid = New System.Windows.Forms.Label
        Me.labVen = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.LabRacx = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.labCount = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'SB
        '
        Me.SB.Location = New System.Drawing.Point(0, 684)
        Me.SB.Name = "SB"
        Me.SB.Size = New System.Drawing.Size(982, 4)
        Me.SB.SizingGrip = False
        Me.SB.TabIndex = 9
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.btnAddVenue)
        Me.Panel4.Controls.Add(Me.btnSave)
        Me.Panel4.Controls.Add(Me.b7)
        Me.Panel4.Controls.Add(Me.b6)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Label25)
        Me.Panel4.Controls.Add(Me.Label24)
        Me.Panel4.Controls.Add(Me.b1)
        Me.Panel4.Controls.Add(Me.b2)
        Me.Panel4.Controls.Add(Me.b4)
        Me.Panel4.Controls.Add(Me.b3)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.b5)
        Me.Panel4.Controls.Add(Me.b8)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.b9)
        Me.Panel4.Controls.Add(Me.b10)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.b11)
        Me.Panel4.Controls.Add(Me.b12)
        Me.Panel4.Controls.Add(Me.b13)
        Me.Panel4.Location = New System.Drawing.Point(-1, 247)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(339, 437)
        Me.Panel4.TabIndex = 280
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(5, 357)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(324, 72)
        Me.Panel6.TabIndex = 312
        '
        'btnAddVenue
        '
        Me.btnAddVenue.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnAddVenue.FlatAppearance.BorderColor = System.Drawing.Color.Cyan
        Me.btnAddVenue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.btnAddVenue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddVenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddVenue.ForeColor = System.Drawing.Color.White
        Me.btnAddVenue.Location = New System.Drawing.Point(5, 7)
        Me.btnAddVenue.Name = "btnAddVenue"
        Me.btnAddVenue.Size = New System.Drawing.Size(110, 30)
        Me.btnAddVenue.TabIndex = 311
        Me.btnAddVenue.Text = "ADD VENUE"
        Me.btnAddVenue.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnSave.FlatAppearance.BorderColor = System.Drawing.Color.MediumSpringGreen
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightYellow
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(121, 7)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(208, 30)
        Me.btnSave.TabIndex = 310
        Me.btnSave.Text = "UPDATE VENUE"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'b7
        '
        Me.b7.BackColor = System.Drawing.Color.DarkSlateGray
        Me.b7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b7.ForeColor = System.Drawing.Color.White
        Me.b7.Location = New System.Drawing.Point(121, 186)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(208, 21)
        Me.b7.TabIndex = 286
        Me.b7.Tag = "7"
        '
        'b6
        '
        Me.b6.BackColor = System.Drawing.Color.DarkSlateGray
        Me.b6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b6.ForeColor = System.Drawing.Color.White
        Me.b6.Location = New System.Drawing.Point(121, 162)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(208, 21)
        Me.b6.TabIndex = 285
        Me.b6.Tag = "6"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(9, 66)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 20)
        Me.Label12.TabIndex = 297
        Me.Label12.Text = "Organization"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(9, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 20)
        Me.Label11.TabIndex = 298
        Me.Label11.Text = "Location ID"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(9, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 20)
        Me.Label9.TabIndex = 299
        Me.Label9.Text = "Group"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(9, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 20)
        Me.Label5.TabIndex = 300
        Me.Label5.Text = "Venue"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(9, 162)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 20)
        Me.Label19.TabIndex = 301
        Me.Label19.Text = "Account Balance"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(9, 186)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 20)
        Me.Label20.TabIndex = 302
        Me.Label20.Text = "Cash"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(9, 138)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 20)
        Me.Label21.TabIndex = 303
        Me.Label21.Text = "Type"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(9, 330)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 20)
        Me.Label10.TabIndex = 309
        Me.Label10.Text = "Flag"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(9, 210)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 20)
        Me.Label25.TabIndex = 304
        Me.Label25.Text = "Account"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(9, 234)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 20)
        Me.Label24.TabIndex = 305
        Me.Label24.Text = "Pin #"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'b1
        '
        Me.b1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.b1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b1.ForeColor = System.Drawing.Color.White
        Me.b1.Location = New System.Drawing.Point(121, 42)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(208, 21)
        Me.b1.TabIndex = 280
        Me.b1.Tag = "1"
        '
        'b2
        '
        Me.b2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.b2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b2.ForeColor = System.Drawing.Color.White
        Me.b2.Location = New System.Drawing.Point(121, 66)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(208, 21)
        Me.b2.TabIndex = 281
        Me.b2.Tag = "2"
        '
        'b4
        '
        Me.b4.BackColor = System.Drawing.Color.DarkSlateGray
        Me.b4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b4.ForeColor = System.Drawing.Color.White
        Me.b4.Location = New System.Drawing.Point(121, 114)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(208, 21)
        Me.b4.TabIndex = 283
        Me.b4.Tag = "4"
        '
        'b3
        '
        Me.b3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.b3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b3.ForeColor = System.Drawing.Color.White
        Me.b3.Location = New System.Drawing.Point(121, 90)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(208, 21)
        Me.b3.TabIndex = 282
        Me.b3.Tag = "3"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(9, 306)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 20)
        Me.Label3.TabIndex = 308
        Me.Label3.Text = "Text2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'b5
        '
        Me.b5.BackColor = System.Drawing.Color.DarkSlateGray
        Me.b5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b5.ForeColor = System.Drawing.Color.White
        Me.b5.Location = New System.Drawing.Point(121, 138)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(208, 21)
        Me.b5.TabIndex = 284
        Me.b5.Tag = "5"
        '
        'b8
        '
        Me.b8.BackColor = System.Drawing.Color.DarkSlateGray
        Me.b8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b8.ForeColor = System.Drawing.Color.White
        Me.b8.Location = New System.Drawing.Point(121, 210)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(208, 21)
        Me.b8.TabIndex = 287
        Me.b8.Tag = "8"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(9, 258)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 20)
        Me.Label4.TabIndex = 307
        Me.Label4.Text = "Job"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'b9
        '
        Me.b9.BackColor = System.Drawing.Color.DarkSlateGray
        Me.b9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b9.ForeColor = System.Drawing.Color.White
        Me.b9.Location = New System.Drawing.Point(121, 234)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(208, 21)
        Me.b9.TabIndex = 288
        Me.b9.Tag = "9"
        '
        'b10
        '
        Me.b10.BackColor = System.Drawing.Color.DarkSlateGray
        Me.b10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b10.ForeColor = System.Drawing.Color.White
        Me.b10.Location = New System.Drawing.Point(121, 258)
        Me.b10.Name = "b10"
        Me.b10.Size = New System.Drawing.Size(208, 21)
        Me.b10.TabIndex = 289
        Me.b10.Tag = "10"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(9, 282)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 20)
        Me.Label8.TabIndex = 306
        Me.Label8.Text = "Text1"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'b11
        '
        Me.b11.BackColor = System.Drawing.Color.DarkSlateGray
        Me.b11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b11.ForeColor = System.Drawing.Color.White
        Me.b11.Location = New System.Drawing.Point(121, 282)
        Me.b11.Name = "b11"
        Me.b11.Size = New System.Drawing.Size(208, 21)
        Me.b11.TabIndex = 290
        Me.b11.Tag = "11"
        '
        'b12
        '
        Me.b12.BackColor = System.Drawing.Color.DarkSlateGray
        Me.b12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b12.ForeColor = System.Drawing.Color.White
        Me.b12.Location = New System.Drawing.Point(121, 306)
        Me.b12.Name = "b12"
        Me.b12.Size = New System.Drawing.Size(208, 21)
        Me.b12.TabIndex = 291
        Me.b12.Tag = "12"
        '
        'b13
        '
        Me.b13.BackColor = System.Drawing.Color.DarkSlateGray
        Me.b13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b13.ForeColor = System.Drawing.Color.White
        Me.b13.Location = New System.Drawing.Point(121, 330)
        Me.b13.Name = "b13"
        Me.b13.Size = New System.Drawing.Size(208, 21)
        Me.b13.TabIndex = 292
        Me.b13.Tag = "13"
        '
        'lstGrp
        '
        Me.lstGrp.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lstGrp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstGrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGrp.ForeColor = System.Drawing.Color.White
        Me.lstGrp.ItemHeight = 15
        Me.lstGrp.Location = New System.Drawing.Point(31, 80)
        Me.lstGrp.Name = "lstGrp"
        Me.lstGrp.Size = New System.Drawing.Size(110, 152)
        Me.lstGrp.TabIndex = 247
        '
        'lstOrg
        '
        Me.lstOrg.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lstOrg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstOrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstOrg.ForeColor = System.Drawing.Color.White
        Me.lstOrg.ItemHeight = 15
        Me.lstOrg.Location = New System.Drawing.Point(31, 8)
        Me.lstOrg.Name = "lstOrg"
        Me.lstOrg.Size = New System.Drawing.Size(109, 62)
        Me.lstOrg.TabIndex = 246
        '
        'labEventdate
        '
        Me.labEventdate.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labEventdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labEventdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labEventdate.ForeColor = System.Drawing.Color.White
        Me.labEventdate.Location = New System.Drawing.Point(479, 6)
        Me.labEventdate.Name = "labEventdate"
        Me.labEventdate.Size = New System.Drawing.Size(126, 28)
        Me.labEventdate.TabIndex = 248
        Me.labEventdate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstVen
        '
        Me.lstVen.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lstVen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstVen.ForeColor = System.Drawing.Color.White
        Me.lstVen.FormattingEnabled = True
        Me.lstVen.ItemHeight = 15
        Me.lstVen.Location = New System.Drawing.Point(143, 5)
        Me.lstVen.Name = "lstVen"
        Me.lstVen.Size = New System.Drawing.Size(135, 227)
        Me.lstVen.TabIndex = 254
        '
        'labOrg
        '
        Me.labOrg.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labOrg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labOrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labOrg.ForeColor = System.Drawing.Color.White
        Me.labOrg.Location = New System.Drawing.Point(479, 37)
        Me.labOrg.Name = "labOrg"
        Me.labOrg.Size = New System.Drawing.Size(126, 114)
        Me.labOrg.TabIndex = 255
        '
        'btnResetProgram
        '
        Me.btnResetProgram.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnResetProgram.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnResetProgram.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnResetProgram.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResetProgram.ForeColor = System.Drawing.Color.White
        Me.btnResetProgram.Location = New System.Drawing.Point(730, 104)
        Me.btnResetProgram.Name = "btnResetProgram"
        Me.btnResetProgram.Size = New System.Drawing.Size(120, 32)
        Me.btnResetProgram.TabIndex = 263
        Me.btnResetProgram.Text = "ReserRacetrack"
        Me.btnResetProgram.UseVisualStyleBackColor = False
        '
        'txtTid
        '
        Me.txtTid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.txtTid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTid.Location = New System.Drawing.Point(534, 154)
        Me.txtTid.Name = "txtTid"
        Me.txtTid.Size = New System.Drawing.Size(70, 23)
        Me.txtTid.TabIndex = 264
        '
        'txtRace
        '
        Me.txtRace.BackColor = System.Drawing.Color.LightSteelBlue
        Me.txtRace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRace.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRace.Location = New System.Drawing.Point(533, 183)
        Me.txtRace.Name = "txtRace"
        Me.txtRace.Size = New System.Drawing.Size(70, 23)
        Me.txtRace.TabIndex = 266
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(488, 201)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 267
        Me.Label7.Text = "RACE"
        '
        'btnRof
        '
        Me.btnRof.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnRof.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnRof.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnRof.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRof.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRof.ForeColor = System.Drawing.Color.White
        Me.btnRof.Location = New System.Drawing.Point(730, 138)
        Me.btnRof.Name = "btnRof"
        Me.btnRof.Size = New System.Drawing.Size(120, 32)
        Me.btnRof.TabIndex = 268
        Me.btnRof.Text = "Race Official"
        Me.btnRof.UseVisualStyleBackColor = False
        '
        'btnResetCMY
        '
        Me.btnResetCMY.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnResetCMY.FlatAppearance.BorderColor = System.Drawing.Color.Cyan
        Me.btnResetCMY.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnResetCMY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetCMY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResetCMY.ForeColor = System.Drawing.Color.White
        Me.btnResetCMY.Location = New System.Drawing.Point(730, 70)
        Me.btnResetCMY.Name = "btnResetCMY"
        Me.btnResetCMY.Size = New System.Drawing.Size(120, 32)
        Me.btnResetCMY.TabIndex = 271
        Me.btnResetCMY.Text = "ResetCommunity"
        Me.btnResetCMY.UseVisualStyleBackColor = False
        '
        'lstTID
        '
        Me.lstTID.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lstTID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstTID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTID.ForeColor = System.Drawing.Color.White
        Me.lstTID.FormattingEnabled = True
        Me.lstTID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lstTID.ItemHeight = 15
        Me.lstTID.Location = New System.Drawing.Point(282, 6)
        Me.lstTID.Name = "lstTID"
        Me.lstTID.Size = New System.Drawing.Size(195, 225)
        Me.lstTID.Sorted = True
        Me.lstTID.TabIndex = 272
        '
        'labURL
        '
        Me.labURL.AutoSize = True
        Me.labURL.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labURL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labURL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.labURL.ForeColor = System.Drawing.Color.White
        Me.labURL.Location = New System.Drawing.Point(170, -17)
        Me.labURL.Name = "labURL"
        Me.labURL.Size = New System.Drawing.Size(43, 19)
        Me.labURL.TabIndex = 273
        Me.labURL.Text = "start"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(492, 188)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 274
        Me.Label1.Text = "RACE"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(506, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 13)
        Me.Label2.TabIndex = 275
        Me.Label2.Text = "TID"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.DarkRed
        Me.btnClose.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Location = New System.Drawing.Point(731, 2)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(241, 66)
        Me.btnClose.TabIndex = 276
        Me.btnClose.Text = "CLOSE"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnTransactions
        '
        Me.btnTransactions.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnTransactions.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnTransactions.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnTransactions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransactions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransactions.ForeColor = System.Drawing.Color.White
        Me.btnTransactions.Location = New System.Drawing.Point(608, 36)
        Me.btnTransactions.Name = "btnTransactions"
        Me.btnTransactions.Size = New System.Drawing.Size(120, 32)
        Me.btnTransactions.TabIndex = 277
        Me.btnTransactions.Text = "TRANSACTIONS"
        Me.btnTransactions.UseVisualStyleBackColor = False
        '
        'btnVenueList
        '
        Me.btnVenueList.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnVenueList.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnVenueList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnVenueList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVenueList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVenueList.ForeColor = System.Drawing.Color.White
        Me.btnVenueList.Location = New System.Drawing.Point(608, 2)
        Me.btnVenueList.Name = "btnVenueList"
        Me.btnVenueList.Size = New System.Drawing.Size(120, 32)
        Me.btnVenueList.TabIndex = 278
        Me.btnVenueList.Text = "VENUE LIST"
        Me.btnVenueList.UseVisualStyleBackColor = False
        '
        'btnSendMessage
        '
        Me.btnSendMessage.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnSendMessage.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnSendMessage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnSendMessage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendMessage.ForeColor = System.Drawing.Color.White
        Me.btnSendMessage.Location = New System.Drawing.Point(852, 70)
        Me.btnSendMessage.Name = "btnSendMessage"
        Me.btnSendMessage.Size = New System.Drawing.Size(120, 32)
        Me.btnSendMessage.TabIndex = 279
        Me.btnSendMessage.Text = "Send Message"
        Me.btnSendMessage.UseVisualStyleBackColor = False
        '
        'btnCredit
        '
        Me.btnCredit.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnCredit.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnCredit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnCredit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCredit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCredit.ForeColor = System.Drawing.Color.White
        Me.btnCredit.Location = New System.Drawing.Point(852, 104)
        Me.btnCredit.Name = "btnCredit"
        Me.btnCredit.Size = New System.Drawing.Size(120, 32)
        Me.btnCredit.TabIndex = 280
        Me.btnCredit.Text = "Credit/Debit"
        Me.btnCredit.UseVisualStyleBackColor = False
        '
        'btnAddGroup
        '
        Me.btnAddGroup.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnAddGroup.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnAddGroup.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnAddGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddGroup.ForeColor = System.Drawing.Color.White
        Me.btnAddGroup.Location = New System.Drawing.Point(2, 82)
        Me.btnAddGroup.Name = "btnAddGroup"
        Me.btnAddGroup.Size = New System.Drawing.Size(23, 149)
        Me.btnAddGroup.TabIndex = 282
        Me.btnAddGroup.Text = "ADD  GROUP"
        Me.btnAddGroup.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.btnTaxRate)
        Me.Panel2.Controls.Add(Me.btnGWS)
        Me.Panel2.Controls.Add(Me.btnPotsRate)
        Me.Panel2.Controls.Add(Me.btnBaseRate)
        Me.Panel2.Controls.Add(Me.chkWithList)
        Me.Panel2.Controls.Add(Me.btnLocale)
        Me.Panel2.Controls.Add(Me.btnTraansactionsVenue)
        Me.Panel2.Controls.Add(Me.btnCashReport)
        Me.Panel2.Controls.Add(Me.btnDayReport)
        Me.Panel2.Controls.Add(Me.btnCmy)
        Me.Panel2.Controls.Add(Me.btnDateSummary)
        Me.Panel2.Controls.Add(Me.btnineda)
        Me.Panel2.Controls.Add(Me.btnAddGroup)
        Me.Panel2.Controls.Add(Me.btnCredit)
        Me.Panel2.Controls.Add(Me.btnSendMessage)
        Me.Panel2.Controls.Add(Me.btnVenueList)
        Me.Panel2.Controls.Add(Me.btnTransactions)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.labURL)
        Me.Panel2.Controls.Add(Me.lstTID)
        Me.Panel2.Controls.Add(Me.btnResetCMY)
        Me.Panel2.Controls.Add(Me.btnRof)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.txtRace)
        Me.Panel2.Controls.Add(Me.txtTid)
        Me.Panel2.Controls.Add(Me.btnResetProgram)
        Me.Panel2.Controls.Add(Me.labOrg)
        Me.Panel2.Controls.Add(Me.lstVen)
        Me.Panel2.Controls.Add(Me.labEventdate)
        Me.Panel2.Controls.Add(Me.lstOrg)
        Me.Panel2.Controls.Add(Me.lstGrp)
        Me.Panel2.Location = New System.Drawing.Point(0, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(982, 241)
        Me.Panel2.TabIndex = 246
        '
        'btnTaxRate
        '
        Me.btnTaxRate.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnTaxRate.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnTaxRate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnTaxRate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTaxRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTaxRate.ForeColor = System.Drawing.Color.White
        Me.btnTaxRate.Location = New System.Drawing.Point(852, 206)
        Me.btnTaxRate.Name = "btnTaxRate"
        Me.btnTaxRate.Size = New System.Drawing.Size(120, 32)
        Me.btnTaxRate.TabIndex = 358
        Me.btnTaxRate.Text = "Tax Factor"
        Me.btnTaxRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTaxRate.UseVisualStyleBackColor = False
        '
        'btnGWS
        '
        Me.btnGWS.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnGWS.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnGWS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnGWS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGWS.ForeColor = System.Drawing.Color.White
        Me.btnGWS.Location = New System.Drawing.Point(730, 172)
        Me.btnGWS.Name = "btnGWS"
        Me.btnGWS.Size = New System.Drawing.Size(120, 32)
        Me.btnGWS.TabIndex = 357
        Me.btnGWS.Text = "ResetGWSHeader"
        Me.btnGWS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGWS.UseVisualStyleBackColor = False
        '
        'btnPotsRate
        '
        Me.btnPotsRate.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnPotsRate.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnPotsRate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnPotsRate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPotsRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPotsRate.ForeColor = System.Drawing.Color.White
        Me.btnPotsRate.Location = New System.Drawing.Point(852, 172)
        Me.btnPotsRate.Name = "btnPotsRate"
        Me.btnPotsRate.Size = New System.Drawing.Size(120, 32)
        Me.btnPotsRate.TabIndex = 356
        Me.btnPotsRate.Text = "Pots EX Rate"
        Me.btnPotsRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPotsRate.UseVisualStyleBackColor = False
        '
        'btnBaseRate
        '
        Me.btnBaseRate.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnBaseRate.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnBaseRate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnBaseRate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBaseRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBaseRate.ForeColor = System.Drawing.Color.White
        Me.btnBaseRate.Location = New System.Drawing.Point(852, 138)
        Me.btnBaseRate.Name = "btnBaseRate"
        Me.btnBaseRate.Size = New System.Drawing.Size(120, 32)
        Me.btnBaseRate.TabIndex = 355
        Me.btnBaseRate.Text = "Base EX Rate"
        Me.btnBaseRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBaseRate.UseVisualStyleBackColor = False
        '
        'chkWithList
        '
        Me.chkWithList.AutoSize = True
        Me.chkWithList.Location = New System.Drawing.Point(712, 113)
        Me.chkWithList.Name = "chkWithList"
        Me.chkWithList.Size = New System.Drawing.Size(15, 14)
        Me.chkWithList.TabIndex = 354
        Me.chkWithList.UseVisualStyleBackColor = True
        '
        'btnLocale
        '
        Me.btnLocale.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnLocale.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnLocale.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnLocale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLocale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLocale.ForeColor = System.Drawing.Color.White
        Me.btnLocale.Location = New System.Drawing.Point(608, 206)
        Me.btnLocale.Name = "btnLocale"
        Me.btnLocale.Size = New System.Drawing.Size(120, 32)
        Me.btnLocale.TabIndex = 353
        Me.btnLocale.Text = "REPORT US$"
        Me.btnLocale.UseVisualStyleBackColor = False
        '
        'btnTraansactionsVenue
        '
        Me.btnTraansactionsVenue.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnTraansactionsVenue.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnTraansactionsVenue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnTraansactionsVenue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTraansactionsVenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTraansactionsVenue.ForeColor = System.Drawing.Color.White
        Me.btnTraansactionsVenue.Location = New System.Drawing.Point(608, 172)
        Me.btnTraansactionsVenue.Name = "btnTraansactionsVenue"
        Me.btnTraansactionsVenue.Size = New System.Drawing.Size(120, 32)
        Me.btnTraansactionsVenue.TabIndex = 352
        Me.btnTraansactionsVenue.Text = "VENUE SUMMARY"
        Me.btnTraansactionsVenue.UseVisualStyleBackColor = False
        '
        'btnCashReport
        '
        Me.btnCashReport.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnCashReport.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnCashReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnCashReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCashReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCashReport.ForeColor = System.Drawing.Color.White
        Me.btnCashReport.Location = New System.Drawing.Point(608, 104)
        Me.btnCashReport.Name = "btnCashReport"
        Me.btnCashReport.Size = New System.Drawing.Size(120, 32)
        Me.btnCashReport.TabIndex = 351
        Me.btnCashReport.Text = "CASH REPORT"
        Me.btnCashReport.UseVisualStyleBackColor = False
        '
        'btnDayReport
        '
        Me.btnDayReport.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnDayReport.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnDayReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnDayReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDayReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDayReport.ForeColor = System.Drawing.Color.White
        Me.btnDayReport.Location = New System.Drawing.Point(608, 138)
        Me.btnDayReport.Name = "btnDayReport"
        Me.btnDayReport.Size = New System.Drawing.Size(120, 32)
        Me.btnDayReport.TabIndex = 350
        Me.btnDayReport.Text = "DAY REPORT"
        Me.btnDayReport.UseVisualStyleBackColor = False
        '
        'btnCmy
        '
        Me.btnCmy.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnCmy.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnCmy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnCmy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCmy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCmy.ForeColor = System.Drawing.Color.White
        Me.btnCmy.Location = New System.Drawing.Point(4, 8)
        Me.btnCmy.Name = "btnCmy"
        Me.btnCmy.Size = New System.Drawing.Size(21, 68)
        Me.btnCmy.TabIndex = 349
        Me.btnCmy.Text = "COMMUNITY"
        Me.btnCmy.UseVisualStyleBackColor = False
        '
        'btnDateSummary
        '
        Me.btnDateSummary.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnDateSummary.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnDateSummary.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnDateSummary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDateSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDateSummary.ForeColor = System.Drawing.Color.White
        Me.btnDateSummary.Location = New System.Drawing.Point(608, 70)
        Me.btnDateSummary.Name = "btnDateSummary"
        Me.btnDateSummary.Size = New System.Drawing.Size(120, 32)
        Me.btnDateSummary.TabIndex = 288
        Me.btnDateSummary.Text = "DATE SUMMARY"
        Me.btnDateSummary.UseVisualStyleBackColor = False
        '
        'btnineda
        '
        Me.btnineda.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnineda.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnineda.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnineda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnineda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnineda.ForeColor = System.Drawing.Color.White
        Me.btnineda.Location = New System.Drawing.Point(730, 206)
        Me.btnineda.Name = "btnineda"
        Me.btnineda.Size = New System.Drawing.Size(120, 32)
        Me.btnineda.TabIndex = 287
        Me.btnineda.Text = "By-Pass Ineda"
        Me.btnineda.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Controls.Add(Me.chkSettled)
        Me.Panel5.Controls.Add(Me.chkResolved)
        Me.Panel5.Controls.Add(Me.chkActive)
        Me.Panel5.Controls.Add(Me.btnCancel)
        Me.Panel5.Controls.Add(Me.lstWagers)
        Me.Panel5.Controls.Add(Me.Label37)
        Me.Panel5.Controls.Add(Me.Label30)
        Me.Panel5.Controls.Add(Me.btnGetWagerDate)
        Me.Panel5.Controls.Add(Me.btnResult)
        Me.Panel5.Controls.Add(Me.btnSettled)
        Me.Panel5.Controls.Add(Me.btnResolved)
        Me.Panel5.Controls.Add(Me.btnActive)
        Me.Panel5.Controls.Add(Me.btnUpdate)
        Me.Panel5.Controls.Add(Me.btnRefund)
        Me.Panel5.Controls.Add(Me.btnWon)
        Me.Panel5.Controls.Add(Me.btnLost)
        Me.Panel5.Controls.Add(Me.labT)
        Me.Panel5.Controls.Add(Me.Label28)
        Me.Panel5.Controls.Add(Me.btnClearRace)
        Me.Panel5.Controls.Add(Me.btnClearTid)
        Me.Panel5.Controls.Add(Me.btnClearSig)
        Me.Panel5.Controls.Add(Me.labCurrency)
        Me.Panel5.Controls.Add(Me.labFlg)
        Me.Panel5.Controls.Add(Me.Label27)
        Me.Panel5.Controls.Add(Me.txtSigx)
        Me.Panel5.Controls.Add(Me.Label35)
        Me.Panel5.Controls.Add(Me.Label36)
        Me.Panel5.Controls.Add(Me.txtRacx)
        Me.Panel5.Controls.Add(Me.txtTidx)
        Me.Panel5.Controls.Add(Me.labTrk)
        Me.Panel5.Controls.Add(Me.txtRfd)
        Me.Panel5.Controls.Add(Me.txtPay)
        Me.Panel5.Controls.Add(Me.labSts)
        Me.Panel5.Controls.Add(Me.labCdt)
        Me.Panel5.Controls.Add(Me.labAmt)
        Me.Panel5.Controls.Add(Me.labExr)
        Me.Panel5.Controls.Add(Me.labTxt)
        Me.Panel5.Controls.Add(Me.labTps)
        Me.Panel5.Controls.Add(Me.labDol)
        Me.Panel5.Controls.Add(Me.labRac)
        Me.Panel5.Controls.Add(Me.labSig)
        Me.Panel5.Controls.Add(Me.labDat)
        Me.Panel5.Controls.Add(Me.labTid)
        Me.Panel5.Controls.Add(Me.labVen)
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Controls.Add(Me.LabRacx)
        Me.Panel5.Controls.Add(Me.Label32)
        Me.Panel5.Controls.Add(Me.Label33)
        Me.Panel5.Controls.Add(Me.labCount)
        Me.Panel5.Controls.Add(Me.Label31)
        Me.Panel5.Location = New System.Drawing.Point(338, 246)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(643, 437)
        Me.Panel5.TabIndex = 282
        '
        'chkSettled
        '
        Me.chkSettled.AutoSize = True
        Me.chkSettled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSettled.ForeColor = System.Drawing.Color.White
        Me.chkSettled.Location = New System.Drawing.Point(535, 81)
        Me.chkSettled.Name = "chkSettled"
        Me.chkSettled.Size = New System.Drawing.Size(75, 17)
        Me.chkSettled.TabIndex = 355
        Me.chkSettled.Text = "SETTLED"
        Me.chkSettled.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chkSettled.UseVisualStyleBackColor = True
        '
        'chkResolved
        '
        Me.chkResolved.AutoSize = True
        Me.chkResolved.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkResolved.ForeColor = System.Drawing.Color.White
        Me.chkResolved.Location = New System.Drawing.Point(428, 81)
        Me.chkResolved.Name = "chkResolved"
        Me.chkResolved.Size = New System.Drawing.Size(84, 17)
        Me.chkResolved.TabIndex = 354
        Me.chkResolved.Text = "RESOLVED"
        Me.chkResolved.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chkResolved.UseVisualStyleBackColor = True
        '
        'chkActive
        '
        Me.chkActive.AutoSize = True
        Me.chkActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkActive.ForeColor = System.Drawing.Color.White
        Me.chkActive.Location = New System.Drawing.Point(352, 77)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Size = New System.Drawing.Size(64, 17)
        Me.chkActive.TabIndex = 353
        Me.chkActive.Text = "ACTIVE"
        Me.chkActive.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.chkActive.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnCancel.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Location = New System.Drawing.Point(390, 204)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(193, 24)
        Me.btnCancel.TabIndex = 352
        Me.btnCancel.Text = "CANCEL"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'lstWagers
        '
        Me.lstWagers.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lstWagers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstWagers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstWagers.ForeColor = System.Drawing.Color.White
        Me.lstWagers.Location = New System.Drawing.Point(3, 48)
        Me.lstWagers.Name = "lstWagers"
        Me.lstWagers.Size = New System.Drawing.Size(160, 340)
        Me.lstWagers.TabIndex = 286
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Black
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(158, 100)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(51, 26)
        Me.Label37.TabIndex = 350
        Me.Label37.Text = "DAT"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Black
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(166, 395)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(41, 26)
        Me.Label30.TabIndex = 349
        Me.Label30.Text = "FLG"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGetWagerDate
        '
        Me.btnGetWagerDate.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnGetWagerDate.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnGetWagerDate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnGetWagerDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetWagerDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetWagerDate.ForeColor = System.Drawing.Color.White
        Me.btnGetWagerDate.Location = New System.Drawing.Point(7, 4)
        Me.btnGetWagerDate.Name = "btnGetWagerDate"
        Me.btnGetWagerDate.Size = New System.Drawing.Size(156, 38)
        Me.btnGetWagerDate.TabIndex = 348
        Me.btnGetWagerDate.Text = "SELECT DATE"
        Me.btnGetWagerDate.UseVisualStyleBackColor = False
        '
        'btnResult
        '
        Me.btnResult.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnResult.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnResult.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnResult.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResult.ForeColor = System.Drawing.Color.White
        Me.btnResult.Location = New System.Drawing.Point(510, 370)
        Me.btnResult.Name = "btnResult"
        Me.btnResult.Size = New System.Drawing.Size(103, 45)
        Me.btnResult.TabIndex = 347
        Me.btnResult.Text = "RESULT"
        Me.btnResult.UseVisualStyleBackColor = False
        '
        'btnSettled
        '
        Me.btnSettled.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnSettled.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnSettled.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnSettled.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSettled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSettled.ForeColor = System.Drawing.Color.White
        Me.btnSettled.Location = New System.Drawing.Point(419, 278)
        Me.btnSettled.Name = "btnSettled"
        Me.btnSettled.Size = New System.Drawing.Size(75, 45)
        Me.btnSettled.TabIndex = 346
        Me.btnSettled.Text = "SETTLED"
        Me.btnSettled.UseVisualStyleBackColor = False
        '
        'btnResolved
        '
        Me.btnResolved.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnResolved.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnResolved.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnResolved.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResolved.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResolved.ForeColor = System.Drawing.Color.White
        Me.btnResolved.Location = New System.Drawing.Point(419, 325)
        Me.btnResolved.Name = "btnResolved"
        Me.btnResolved.Size = New System.Drawing.Size(75, 45)
        Me.btnResolved.TabIndex = 345
        Me.btnResolved.Text = "RESOLVED"
        Me.btnResolved.UseVisualStyleBackColor = False
        '
        'btnActive
        '
        Me.btnActive.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnActive.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnActive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnActive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActive.ForeColor = System.Drawing.Color.White
        Me.btnActive.Location = New System.Drawing.Point(341, 277)
        Me.btnActive.Name = "btnActive"
        Me.btnActive.Size = New System.Drawing.Size(75, 45)
        Me.btnActive.TabIndex = 344
        Me.btnActive.Text = "ACTIVE"
        Me.btnActive.UseVisualStyleBackColor = False
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnUpdate.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnUpdate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.ForeColor = System.Drawing.Color.White
        Me.btnUpdate.Location = New System.Drawing.Point(510, 280)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(104, 84)
        Me.btnUpdate.TabIndex = 343
        Me.btnUpdate.Text = "UPDATE"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'btnRefund
        '
        Me.btnRefund.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnRefund.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnRefund.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnRefund.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefund.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefund.ForeColor = System.Drawing.Color.White
        Me.btnRefund.Location = New System.Drawing.Point(419, 373)
        Me.btnRefund.Name = "btnRefund"
        Me.btnRefund.Size = New System.Drawing.Size(75, 45)
        Me.btnRefund.TabIndex = 342
        Me.btnRefund.Text = "REFUND"
        Me.btnRefund.UseVisualStyleBackColor = False
        '
        'btnWon
        '
        Me.btnWon.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnWon.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnWon.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnWon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWon.ForeColor = System.Drawing.Color.White
        Me.btnWon.Location = New System.Drawing.Point(341, 325)
        Me.btnWon.Name = "btnWon"
        Me.btnWon.Size = New System.Drawing.Size(75, 45)
        Me.btnWon.TabIndex = 341
        Me.btnWon.Text = "WON"
        Me.btnWon.UseVisualStyleBackColor = False
        '
        'btnLost
        '
        Me.btnLost.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnLost.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnLost.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.btnLost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLost.ForeColor = System.Drawing.Color.White
        Me.btnLost.Location = New System.Drawing.Point(341, 373)
        Me.btnLost.Name = "btnLost"
        Me.btnLost.Size = New System.Drawing.Size(75, 45)
        Me.btnLost.TabIndex = 340
        Me.btnLost.Text = "LOST"
        Me.btnLost.UseVisualStyleBackColor = False
        '
        'labT
        '
        Me.labT.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labT.ForeColor = System.Drawing.Color.White
        Me.labT.Location = New System.Drawing.Point(211, 8)
        Me.labT.Name = "labT"
        Me.labT.Size = New System.Drawing.Size(405, 26)
        Me.labT.TabIndex = 339
        Me.labT.Text = "dates selected"
        Me.labT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Black
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(159, 185)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(51, 26)
        Me.Label28.TabIndex = 338
        Me.Label28.Text = "Unit"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnClearRace
        '
        Me.btnClearRace.BackColor = System.Drawing.Color.Gray
        Me.btnClearRace.ButtonTheme = Buttons.Buttons.Themes.Longhorn
        Me.btnClearRace.Location = New System.Drawing.Point(535, 117)
        Me.btnClearRace.Name = "btnClearRace"
        Me.btnClearRace.Size = New System.Drawing.Size(16, 20)
        Me.btnClearRace.TabIndex = 329
        Me.btnClearRace.Text = "C"
        Me.btnClearRace.ThemeColor = System.Drawing.Color.Crimson
        Me.btnClearRace.ToggleColor = System.Drawing.Color.Empty
        Me.btnClearRace.Transparency = CType(15, Short)
        '
        'btnClearTid
        '
        Me.btnClearTid.BackColor = System.Drawing.Color.Gray
        Me.btnClearTid.ButtonTheme = Buttons.Buttons.Themes.Longhorn
        Me.btnClearTid.Location = New System.Drawing.Point(443, 117)
        Me.btnClearTid.Name = "btnClearTid"
        Me.btnClearTid.Size = New System.Drawing.Size(16, 20)
        Me.btnClearTid.TabIndex = 328
        Me.btnClearTid.Text = "C"
        Me.btnClearTid.ThemeColor = System.Drawing.Color.Crimson
        Me.btnClearTid.ToggleColor = System.Drawing.Color.Empty
        Me.btnClearTid.Transparency = CType(15, Short)
        '
        'btnClearSig
        '
        Me.btnClearSig.BackColor = System.Drawing.Color.Gray
        Me.btnClearSig.ButtonTheme = Buttons.Buttons.Themes.Longhorn
        Me.btnClearSig.Location = New System.Drawing.Point(351, 119)
        Me.btnClearSig.Name = "btnClearSig"
        Me.btnClearSig.Size = New System.Drawing.Size(16, 20)
        Me.btnClearSig.TabIndex = 327
        Me.btnClearSig.Text = "C"
        Me.btnClearSig.ThemeColor = System.Drawing.Color.Crimson
        Me.btnClearSig.ToggleColor = System.Drawing.Color.Empty
        Me.btnClearSig.Transparency = CType(15, Short)
        '
        'labCurrency
        '
        Me.labCurrency.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labCurrency.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCurrency.ForeColor = System.Drawing.Color.White
        Me.labCurrency.Location = New System.Drawing.Point(546, 40)
        Me.labCurrency.Name = "labCurrency"
        Me.labCurrency.Size = New System.Drawing.Size(66, 32)
        Me.labCurrency.TabIndex = 326
        Me.labCurrency.Text = "$"
        Me.labCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labFlg
        '
        Me.labFlg.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labFlg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labFlg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labFlg.ForeColor = System.Drawing.Color.White
        Me.labFlg.Location = New System.Drawing.Point(211, 394)
        Me.labFlg.Name = "labFlg"
        Me.labFlg.Size = New System.Drawing.Size(120, 29)
        Me.labFlg.TabIndex = 325
        Me.labFlg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Black
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(367, 95)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(64, 24)
        Me.Label27.TabIndex = 324
        Me.Label27.Text = "A/E"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSigx
        '
        Me.txtSigx.BackColor = System.Drawing.Color.LightSteelBlue
        Me.txtSigx.Location = New System.Drawing.Point(367, 119)
        Me.txtSigx.Name = "txtSigx"
        Me.txtSigx.Size = New System.Drawing.Size(64, 20)
        Me.txtSigx.TabIndex = 323
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Black
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(551, 93)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(64, 24)
        Me.Label35.TabIndex = 322
        Me.Label35.Text = "RACE"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Black
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(459, 93)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(64, 24)
        Me.Label36.TabIndex = 321
        Me.Label36.Text = "TID"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtRacx
        '
        Me.txtRacx.BackColor = System.Drawing.Color.LightSteelBlue
        Me.txtRacx.Location = New System.Drawing.Point(551, 117)
        Me.txtRacx.Name = "txtRacx"
        Me.txtRacx.Size = New System.Drawing.Size(60, 20)
        Me.txtRacx.TabIndex = 320
        '
        'txtTidx
        '
        Me.txtTidx.BackColor = System.Drawing.Color.LightSteelBlue
        Me.txtTidx.Location = New System.Drawing.Point(459, 117)
        Me.txtTidx.Name = "txtTidx"
        Me.txtTidx.Size = New System.Drawing.Size(64, 20)
        Me.txtTidx.TabIndex = 319
        '
        'labTrk
        '
        Me.labTrk.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labTrk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTrk.ForeColor = System.Drawing.Color.White
        Me.labTrk.Location = New System.Drawing.Point(338, 40)
        Me.labTrk.Name = "labTrk"
        Me.labTrk.Size = New System.Drawing.Size(121, 26)
        Me.labTrk.TabIndex = 318
        Me.labTrk.Text = "Racetrack"
        Me.labTrk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRfd
        '
        Me.txtRfd.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtRfd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRfd.ForeColor = System.Drawing.Color.White
        Me.txtRfd.Location = New System.Drawing.Point(488, 172)
        Me.txtRfd.Name = "txtRfd"
        Me.txtRfd.Size = New System.Drawing.Size(95, 26)
        Me.txtRfd.TabIndex = 317
        '
        'txtPay
        '
        Me.txtPay.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPay.ForeColor = System.Drawing.Color.White
        Me.txtPay.Location = New System.Drawing.Point(390, 173)
        Me.txtPay.Name = "txtPay"
        Me.txtPay.Size = New System.Drawing.Size(94, 26)
        Me.txtPay.TabIndex = 316
        '
        'labSts
        '
        Me.labSts.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labSts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSts.ForeColor = System.Drawing.Color.White
        Me.labSts.Location = New System.Drawing.Point(211, 366)
        Me.labSts.Name = "labSts"
        Me.labSts.Size = New System.Drawing.Size(120, 26)
        Me.labSts.TabIndex = 315
        Me.labSts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labCdt
        '
        Me.labCdt.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labCdt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCdt.ForeColor = System.Drawing.Color.White
        Me.labCdt.Location = New System.Drawing.Point(211, 337)
        Me.labCdt.Name = "labCdt"
        Me.labCdt.Size = New System.Drawing.Size(120, 26)
        Me.labCdt.TabIndex = 314
        Me.labCdt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labAmt
        '
        Me.labAmt.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labAmt.ForeColor = System.Drawing.Color.White
        Me.labAmt.Location = New System.Drawing.Point(211, 307)
        Me.labAmt.Name = "labAmt"
        Me.labAmt.Size = New System.Drawing.Size(120, 26)
        Me.labAmt.TabIndex = 313
        Me.labAmt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labExr
        '
        Me.labExr.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labExr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labExr.ForeColor = System.Drawing.Color.White
        Me.labExr.Location = New System.Drawing.Point(211, 278)
        Me.labExr.Name = "labExr"
        Me.labExr.Size = New System.Drawing.Size(120, 26)
        Me.labExr.TabIndex = 312
        Me.labExr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTxt
        '
        Me.labTxt.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTxt.ForeColor = System.Drawing.Color.White
        Me.labTxt.Location = New System.Drawing.Point(212, 243)
        Me.labTxt.Name = "labTxt"
        Me.labTxt.Size = New System.Drawing.Size(404, 26)
        Me.labTxt.TabIndex = 311
        Me.labTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTps
        '
        Me.labTps.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labTps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTps.ForeColor = System.Drawing.Color.White
        Me.labTps.Location = New System.Drawing.Point(211, 213)
        Me.labTps.Name = "labTps"
        Me.labTps.Size = New System.Drawing.Size(120, 26)
        Me.labTps.TabIndex = 310
        Me.labTps.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labDol
        '
        Me.labDol.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labDol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDol.ForeColor = System.Drawing.Color.White
        Me.labDol.Location = New System.Drawing.Point(211, 184)
        Me.labDol.Name = "labDol"
        Me.labDol.Size = New System.Drawing.Size(121, 26)
        Me.labDol.TabIndex = 309
        Me.labDol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labRac
        '
        Me.labRac.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labRac.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labRac.ForeColor = System.Drawing.Color.White
        Me.labRac.Location = New System.Drawing.Point(211, 155)
        Me.labRac.Name = "labRac"
        Me.labRac.Size = New System.Drawing.Size(120, 26)
        Me.labRac.TabIndex = 308
        Me.labRac.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labSig
        '
        Me.labSig.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labSig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSig.ForeColor = System.Drawing.Color.White
        Me.labSig.Location = New System.Drawing.Point(211, 125)
        Me.labSig.Name = "labSig"
        Me.labSig.Size = New System.Drawing.Size(120, 26)
        Me.labSig.TabIndex = 307
        Me.labSig.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labDat
        '
        Me.labDat.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labDat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDat.ForeColor = System.Drawing.Color.White
        Me.labDat.Location = New System.Drawing.Point(211, 97)
        Me.labDat.Name = "labDat"
        Me.labDat.Size = New System.Drawing.Size(120, 26)
        Me.labDat.TabIndex = 306
        Me.labDat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTid
        '
        Me.labTid.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labTid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTid.ForeColor = System.Drawing.Color.White
        Me.labTid.Location = New System.Drawing.Point(212, 69)
        Me.labTid.Name = "labTid"
        Me.labTid.Size = New System.Drawing.Size(119, 26)
        Me.labTid.TabIndex = 305
        Me.labTid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labVen
        '
        Me.labVen.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labVen.ForeColor = System.Drawing.Color.White
        Me.labVen.Location = New System.Drawing.Point(212, 40)
        Me.labVen.Name = "labVen"
        Me.labVen.Size = New System.Drawing.Size(120, 26)
        Me.labVen.TabIndex = 304
        Me.labVen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Black
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(158, 366)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 26)
        Me.Label14.TabIndex = 302
        Me.Label14.Text = "STS"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Black
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(509, 143)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 26)
        Me.Label15.TabIndex = 301
        Me.Label15.Text = "RFND"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Black
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(399, 144)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 26)
        Me.Label18.TabIndex = 300
        Me.Label18.Text = "PAY"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Black
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(159, 336)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(51, 26)
        Me.Label16.TabIndex = 299
        Me.Label16.Text = "CDT"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Black
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(158, 307)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 26)
        Me.Label17.TabIndex = 298
        Me.Label17.Text = "AMT"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Black
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(169, 279)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 26)
        Me.Label22.TabIndex = 297
        Me.Label22.Text = "EXR"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Black
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(159, 245)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 26)
        Me.Label23.TabIndex = 296
        Me.Label23.Text = "PST"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Black
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(159, 214)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(51, 26)
        Me.Label26.TabIndex = 295
        Me.Label26.Text = "TPS"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabRacx
        '
        Me.LabRacx.BackColor = System.Drawing.Color.Black
        Me.LabRacx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabRacx.ForeColor = System.Drawing.Color.White
        Me.LabRacx.Location = New System.Drawing.Point(159, 156)
        Me.LabRacx.Name = "LabRacx"
        Me.LabRacx.Size = New System.Drawing.Size(51, 26)
        Me.LabRacx.TabIndex = 293
        Me.LabRacx.Text = "RAC"
        Me.LabRacx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Black
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(159, 72)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(51, 26)
        Me.Label32.TabIndex = 290
        Me.Label32.Text = "TID"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Black
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(159, 41)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(51, 26)
        Me.Label33.TabIndex = 289
        Me.Label33.Text = "VEN"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labCount
        '
        Me.labCount.BackColor = System.Drawing.Color.DarkSlateGray
        Me.labCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCount.ForeColor = System.Drawing.Color.White
        Me.labCount.Location = New System.Drawing.Point(3, 391)
        Me.labCount.Name = "labCount"
        Me.labCount.Size = New System.Drawing.Size(160, 39)
        Me.labCount.TabIndex = 288
        Me.labCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Black
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(158, 129)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(51, 26)
        Me.Label31.TabIndex = 351
        Me.Label31.Text = "SIG"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TermComsMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(982, 688)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.SB)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "TermComsMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WASP - Community -Management V 2.0.0"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
