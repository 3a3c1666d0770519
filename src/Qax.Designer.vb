Partial Class Qax
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnCancel As Buttons.Buttons
    Friend WithEvents btnOk As Buttons.Buttons
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents RosCalendar1 As RosCalendar.rosCalendar
    Friend WithEvents txtIn As System.Windows.Forms.RichTextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnCancel = New Buttons.Buttons
        Me.btnOk = New Buttons.Buttons
        Me.txtOut = New System.Windows.Forms.TextBox
        Me.lblHeader = New System.Windows.Forms.Label
        Me.RosCalendar1 = New RosCalendar.rosCalendar
        Me.txtIn = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.ButtonTheme = Buttons.Buttons.Themes.EmpressBar
        Me.btnCancel.Location = New System.Drawing.Point(208, 448)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(192, 40)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "btnCancel"
        Me.btnCancel.ThemeColor = System.Drawing.Color.SteelBlue
        Me.btnCancel.ToggleColor = System.Drawing.Color.Empty
        Me.btnCancel.Transparency = CType(15, Short)
        '
        'btnOk
        '
        Me.btnOk.ButtonTheme = Buttons.Buttons.Themes.EmpressBar
        Me.btnOk.Location = New System.Drawing.Point(8, 448)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(192, 40)
        Me.btnOk.TabIndex = 8
        Me.btnOk.Text = "btnOk"
        Me.btnOk.ThemeColor = System.Drawing.Color.SteelBlue
        Me.btnOk.ToggleColor = System.Drawing.Color.Empty
        Me.btnOk.Transparency = CType(15, Short)
        '
        'txtOut
        '
        Me.txtOut.Location = New System.Drawing.Point(8, 416)
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(392, 20)
        Me.txtOut.TabIndex = 7
        Me.txtOut.Text = "TextBox1"
        Me.txtOut.WordWrap = False
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.SlateGray
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(408, 24)
        Me.lblHeader.TabIndex = 10
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RosCalendar1
        '
        Me.RosCalendar1.currentDate = New Date(2008, 2, 22, 11, 14, 3, 31)
        Me.RosCalendar1.Location = New System.Drawing.Point(8, 24)
        Me.RosCalendar1.Name = "RosCalendar1"
        Me.RosCalendar1.showLeapYear = False
        Me.RosCalendar1.Size = New System.Drawing.Size(392, 384)
        Me.RosCalendar1.TabIndex = 13
        '
        'txtIn
        '
        Me.txtIn.Location = New System.Drawing.Point(8, 24)
        Me.txtIn.Name = "txtIn"
        Me.txtIn.Size = New System.Drawing.Size(392, 384)
        Me.txtIn.TabIndex = 14
        Me.txtIn.Text = "RichTextBox1"
        '
        'Qax
        '
        Me.Controls.Add(Me.txtIn)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.txtOut)
        Me.Controls.Add(Me.RosCalendar1)
        Me.Name = "Qax"
        Me.Size = New System.Drawing.Size(408, 496)
        Me.ResumeLayout(False)

    End Sub

End Class
