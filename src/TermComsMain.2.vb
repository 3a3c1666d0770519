Imports System.IO.Ports
Imports System.Drawing.Printing
Imports C1.C1PrintDocument
Imports System.ComponentModel
Imports System.Drawing.Text
Imports System.Net.Mail
Partial Public Class TermComsMain
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

End Class
