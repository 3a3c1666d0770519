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

    Friend WithEvents Buttons2 As Buttons.Buttons
    Friend WithEvents Buttons1 As Buttons.Buttons
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents RosCalendar1 As RosCalendar.rosCalendar
    Friend WithEvents txtIn As System.Windows.Forms.RichTextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Buttons2 = New Buttons.Buttons
        Me.Buttons1 = New Buttons.Buttons
        Me.txtOut = New System.Windows.Forms.TextBox
        Me.lblHeader = New System.Windows.Forms.Label
        Me.RosCalendar1 = New RosCalendar.rosCalendar
        Me.txtIn = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'Buttons2
        '
        Me.Buttons2.ButtonTheme = Buttons.Buttons.Themes.EmpressBar
        Me.Buttons2.Location = New System.Drawing.Point(208, 448)
        Me.Buttons2.Name = "Buttons2"
        Me.Buttons2.Size = New System.Drawing.Size(192, 40)
        Me.Buttons2.TabIndex = 9
        Me.Buttons2.Text = "Buttons2"
        Me.Buttons2.ThemeColor = System.Drawing.Color.SteelBlue
        Me.Buttons2.ToggleColor = System.Drawing.Color.Empty
        Me.Buttons2.Transparency = CType(15, Short)
        '
        'Buttons1
        '
        Me.Buttons1.ButtonTheme = Buttons.Buttons.Themes.EmpressBar
        Me.Buttons1.Location = New System.Drawing.Point(8, 448)
        Me.Buttons1.Name = "Buttons1"
        Me.Buttons1.Size = New System.Drawing.Size(192, 40)
        Me.Buttons1.TabIndex = 8
        Me.Buttons1.Text = "Buttons1"
        Me.Buttons1.ThemeColor = System.Drawing.Color.SteelBlue
        Me.Buttons1.ToggleColor = System.Drawing.Color.Empty
        Me.Buttons1.Transparency = CType(15, Short)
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
        Me.Controls.Add(Me.Buttons2)
        Me.Controls.Add(Me.Buttons1)
        Me.Controls.Add(Me.txtOut)
        Me.Controls.Add(Me.RosCalendar1)
        Me.Name = "Qax"
        Me.Size = New System.Drawing.Size(408, 496)
        Me.ResumeLayout(False)

    End Sub

End Class
