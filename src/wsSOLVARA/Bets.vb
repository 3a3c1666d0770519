' Holds the bet data that travels as XML: BetReply is one reply with typed numbers; BetList
' carries a lid, two date strings, a count and an array of betinfo rows; BetDates carries a count
' and an array of dateinfo wrappers. Each class is only private fields behind public read-write
' properties, so the XML serializer reads and writes the properties, and the element names come
' straight from the property names. Nothing here checks a value or keeps a count equal to its
' array's length, so callers must do both.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA

    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class BetReply

        ''' <summary>
        ''' BetReply, BetList and BetDates each start with an exm string. The classes put no rule on
        ''' it, and when the XML has no exm element it stays Nothing, so test it for Nothing before
        ''' calling string members on it.
        ''' </summary>
        Private exmField As String

        ''' <summary>
        ''' None of the classes here declares a constructor, so each has the implicit public
        ''' parameterless one that the XML serializer needs to create instances. Adding a
        ''' constructor that takes parameters removes that implicit one unless a parameterless
        ''' constructor is also written.
        ''' </summary>
        Private tidField As String

        Private trkField As String

        ''' <summary>
        ''' In BetReply, rac and cnt are Integer and dol, amt and bal are Double, while betinfo
        ''' keeps the same-named values as String. The serializer parses the number text
        ''' culture-invariantly, so "12.50" reads as 12.5 on any machine. Text that is not a number
        ''' makes deserializing the whole reply throw. A missing element leaves the field at 0,
        ''' which cannot be told apart from a 0 that was sent.
        ''' </summary>
        Private racField As Integer

        Private dolField As Double

        Private tpsField As String

        Private tplField As String

        Private prmField As String

        Private txtField As String

        Private cntField As Integer

        Private amtField As Double

        Private balField As Double

        Private datField As String

        Private serField As String

        Private sigField As String

        Private sptField As String

        Private btmField As String

        ''' <summary>
        ''' No element attribute renames any property, so each property name is its XML element
        ''' name. Renaming a property changes which element the serializer reads and writes. The
        ''' serializer skips elements it does not know, so the data sent under the old name is then
        ''' dropped on read without an error.
        ''' </summary>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set(ByVal value As String)
                Me.tidField = value
            End Set
        End Property

        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set(ByVal value As String)
                Me.trkField = value
            End Set
        End Property

        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set(ByVal value As Integer)
                Me.racField = value
            End Set
        End Property

        Public Property dol() As Double
            Get
                Return Me.dolField
            End Get
            Set(ByVal value As Double)
                Me.dolField = value
            End Set
        End Property

        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set(ByVal value As String)
                Me.tpsField = value
            End Set
        End Property

        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set(ByVal value As String)
                Me.tplField = value
            End Set
        End Property

        Public Property prm() As String
            Get
                Return Me.prmField
            End Get
            Set(ByVal value As String)
                Me.prmField = value
            End Set
        End Property

        Public Property txt() As String
            Get
                Return Me.txtField
            End Get
            Set(ByVal value As String)
                Me.txtField = value
            End Set
        End Property

        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set(ByVal value As Integer)
                Me.cntField = value
            End Set
        End Property

        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set(ByVal value As Double)
                Me.amtField = value
            End Set
        End Property

        Public Property bal() As Double
            Get
                Return Me.balField
            End Get
            Set(ByVal value As Double)
                Me.balField = value
            End Set
        End Property

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set(ByVal value As String)
                Me.datField = value
            End Set
        End Property

        Public Property ser() As String
            Get
                Return Me.serField
            End Get
            Set(ByVal value As String)
                Me.serField = value
            End Set
        End Property

        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set(ByVal value As String)
                Me.sigField = value
            End Set
        End Property

        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set(ByVal value As String)
                Me.sptField = value
            End Set
        End Property

        Public Property btm() As String
            Get
                Return Me.btmField
            End Get
            Set(ByVal value As String)
                Me.btmField = value
            End Set
        End Property
    End Class

    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class betinfo

        ''' <summary>
        ''' betinfo is one row of BetList.bet. Every member, including rac, dol, amt and pay, is a
        ''' String, so any text is accepted on read and no number is checked. Callers convert:
        ''' CInt("7") gives 7, CInt(Nothing) gives 0, and CInt("") throws InvalidCastException, so
        ''' test the text before converting.
        ''' </summary>
        Private datField As String

        Private serField As String

        Private tidField As String

        Private trkField As String

        Private racField As String

        ''' <summary>
        ''' CDbl follows the current culture, so under a culture whose decimal separator is a comma,
        ''' "2.5" does not give 2.5. This differs from BetReply's Double members, which the
        ''' serializer reads the same everywhere.
        ''' </summary>
        Private dolField As String

        Private tpsField As String

        Private tplField As String

        Private prmField As String

        Private txtField As String

        Private amtField As String

        Private payField As String

        Private rfdField As String

        Private stsField As String

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set(ByVal value As String)
                Me.datField = value
            End Set
        End Property

        Public Property ser() As String
            Get
                Return Me.serField
            End Get
            Set(ByVal value As String)
                Me.serField = value
            End Set
        End Property

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set(ByVal value As String)
                Me.tidField = value
            End Set
        End Property

        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set(ByVal value As String)
                Me.trkField = value
            End Set
        End Property

        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set(ByVal value As String)
                Me.racField = value
            End Set
        End Property

        Public Property dol() As String
            Get
                Return Me.dolField
            End Get
            Set(ByVal value As String)
                Me.dolField = value
            End Set
        End Property

        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set(ByVal value As String)
                Me.tpsField = value
            End Set
        End Property

        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set(ByVal value As String)
                Me.tplField = value
            End Set
        End Property

        Public Property prm() As String
            Get
                Return Me.prmField
            End Get
            Set(ByVal value As String)
                Me.prmField = value
            End Set
        End Property

        Public Property txt() As String
            Get
                Return Me.txtField
            End Get
            Set(ByVal value As String)
                Me.txtField = value
            End Set
        End Property

        Public Property amt() As String
            Get
                Return Me.amtField
            End Get
            Set(ByVal value As String)
                Me.amtField = value
            End Set
        End Property

        Public Property pay() As String
            Get
                Return Me.payField
            End Get
            Set(ByVal value As String)
                Me.payField = value
            End Set
        End Property

        Public Property rfd() As String
            Get
                Return Me.rfdField
            End Get
            Set(ByVal value As String)
                Me.rfdField = value
            End Set
        End Property

        Public Property sts() As String
            Get
                Return Me.stsField
            End Get
            Set(ByVal value As String)
                Me.stsField = value
            End Set
        End Property
    End Class

    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class BetList

        Private exmField As String

        ''' <summary>
        ''' lid is a Long here, as in veninfo and Venue. Converting it with CInt throws
        ''' OverflowException for any value above 2,147,483,647, so keep it in a Long.
        ''' </summary>
        Private lidField As Long

        ''' <summary>
        ''' sdt and edt are kept as plain text and nothing here parses them. A caller that needs
        ''' dates must parse them itself and handle text that is not a date.
        ''' </summary>
        Private sdtField As String

        Private edtField As String

        ''' <summary>
        ''' bct travels as its own element beside the bet array, and nothing ties the two together.
        ''' An absent bet element leaves the array at Nothing even when bct is above 0, so check bet
        ''' for Nothing and bound loops by bet.Length.
        ''' </summary>
        Private bctField As Integer

        Private betField() As betinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set(ByVal value As Long)
                Me.lidField = value
            End Set
        End Property

        Public Property sdt() As String
            Get
                Return Me.sdtField
            End Get
            Set(ByVal value As String)
                Me.sdtField = value
            End Set
        End Property

        Public Property edt() As String
            Get
                Return Me.edtField
            End Get
            Set(ByVal value As String)
                Me.edtField = value
            End Set
        End Property

        Public Property bct() As Integer
            Get
                Return Me.bctField
            End Get
            Set(ByVal value As Integer)
                Me.bctField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter hands out the stored array itself, so writing an element through it changes
        ''' this BetList. The setter keeps the caller's array rather than a copy.
        ''' </summary>
        Public Property bet() As betinfo()
            Get
                Return Me.betField
            End Get
            Set(ByVal value As betinfo())
                Me.betField = value
            End Set
        End Property
    End Class

    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class dateinfo

        ''' <summary>
        ''' dateinfo wraps a single string so that each entry of BetDates.dt is its own element with
        ''' a dat child. Read the i-th date as dt(i).dat.
        ''' </summary>
        Private datField As String

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set(ByVal value As String)
                Me.datField = value
            End Set
        End Property
    End Class

    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class BetDates

        Private exmField As String

        Private sidField As String

        ''' <summary>
        ''' dct pairs with dt the way bct pairs with BetList.bet. Both are read separately, so check
        ''' dt for Nothing and use dt.Length as the real loop bound.
        ''' </summary>
        Private dctField As Integer

        Private dtField() As dateinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property sid() As String
            Get
                Return Me.sidField
            End Get
            Set(ByVal value As String)
                Me.sidField = value
            End Set
        End Property

        Public Property dct() As Integer
            Get
                Return Me.dctField
            End Get
            Set(ByVal value As Integer)
                Me.dctField = value
            End Set
        End Property

        Public Property dt() As dateinfo()
            Get
                Return Me.dtField
            End Get
            Set(ByVal value As dateinfo())
                Me.dtField = value
            End Set
        End Property
    End Class

End Namespace
