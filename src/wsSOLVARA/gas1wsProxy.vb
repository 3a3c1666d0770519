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
    Partial Public Class veninfo

        ''' <summary>
        ''' veninfo's public properties become XML elements in the namespace given by XmlType, in
        ''' declaration order. Renaming or reordering a property changes what is sent and what is
        ''' accepted, so the server must use the same names and order. Serializable also lets the
        ''' binary formatter copy this object.
        ''' </summary>
        Private orgField As String

        Private grpField As String

        Private venField As String

        ''' <summary>
        ''' lid is a 64-bit Long. Narrowing it to Integer overflows above 2147483647.
        ''' </summary>
        Private lidField As Long

        Private typField As String

        ''' <summary>
        ''' bal and csh are value types. When their elements are missing from incoming XML they stay
        ''' 0, and an object that never set them still writes 0 when sent. A zero here cannot be
        ''' told apart from an absent value.
        ''' </summary>
        Private balField As Double

        Private cshField As Double

        Private accField As String

        ''' <summary>
        ''' String fields left as Nothing are left out of the XML rather than written as empty
        ''' elements. Code reading them after a call must test for Nothing before calling string
        ''' members.
        ''' </summary>
        Private pinField As String

        ''' <summary>
        ''' job and flg follow the same rule as bal: when missing they read as 0 and are always
        ''' written.
        ''' </summary>
        Private jobField As Integer

        Private tx1Field As String

        Private tx2Field As String

        Private flgField As Integer

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set(ByVal value As String)
                Me.orgField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set(ByVal value As String)
                Me.grpField = value
            End Set
        End Property

        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set(ByVal value As String)
                Me.venField = value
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

        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set(ByVal value As String)
                Me.typField = value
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

        Public Property csh() As Double
            Get
                Return Me.cshField
            End Get
            Set(ByVal value As Double)
                Me.cshField = value
            End Set
        End Property

        Public Property acc() As String
            Get
                Return Me.accField
            End Get
            Set(ByVal value As String)
                Me.accField = value
            End Set
        End Property

        Public Property pin() As String
            Get
                Return Me.pinField
            End Get
            Set(ByVal value As String)
                Me.pinField = value
            End Set
        End Property

        Public Property job() As Integer
            Get
                Return Me.jobField
            End Get
            Set(ByVal value As Integer)
                Me.jobField = value
            End Set
        End Property

        Public Property tx1() As String
            Get
                Return Me.tx1Field
            End Get
            Set(ByVal value As String)
                Me.tx1Field = value
            End Set
        End Property

        Public Property tx2() As String
            Get
                Return Me.tx2Field
            End Get
            Set(ByVal value As String)
                Me.tx2Field = value
            End Set
        End Property

        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set(ByVal value As Integer)
                Me.flgField = value
            End Set
        End Property
    End Class

    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class orginfo

        ''' <summary>
        ''' orginfo nests its groups as a grpinfo array. ngp is a separate count, and nothing in
        ''' this class keeps it equal to grp.Length, so use the array's own length when iterating.
        ''' </summary>
        Private orgField As String

        Private pwdField As String

        Private autField As String

        Private excField As String

        ''' <summary>
        ''' The ex and uv values are Single, which holds about seven significant digits. For
        ''' example, 1.1 stored here reads back as 1.10000002384186 when widened to Double, so
        ''' compare these values with a tolerance rather than for equality.
        ''' </summary>
        Private exrField As Single

        Private extField As String

        Private exoField As Single

        Private exxField As Single

        Private uv1Field As Single

        Private uv2Field As Single

        Private uv3Field As Single

        Private uv4Field As Single

        Private uv5Field As Single

        Private uv6Field As Single

        Private uv7Field As Single

        Private uv8Field As Single

        Private uv9Field As Single

        Private ngpField As Integer

        ''' <summary>
        ''' grp stays Nothing when its element is missing from the XML, and is an empty array when
        ''' the element is present with no children. Check for Nothing before taking Length or
        ''' looping.
        ''' </summary>
        Private grpField() As grpinfo

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set(ByVal value As String)
                Me.orgField = value
            End Set
        End Property

        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set(ByVal value As String)
                Me.pwdField = value
            End Set
        End Property

        Public Property aut() As String
            Get
                Return Me.autField
            End Get
            Set(ByVal value As String)
                Me.autField = value
            End Set
        End Property

        Public Property exc() As String
            Get
                Return Me.excField
            End Get
            Set(ByVal value As String)
                Me.excField = value
            End Set
        End Property

        Public Property exr() As Single
            Get
                Return Me.exrField
            End Get
            Set(ByVal value As Single)
                Me.exrField = value
            End Set
        End Property

        Public Property ext() As String
            Get
                Return Me.extField
            End Get
            Set(ByVal value As String)
                Me.extField = value
            End Set
        End Property

        Public Property exo() As Single
            Get
                Return Me.exoField
            End Get
            Set(ByVal value As Single)
                Me.exoField = value
            End Set
        End Property

        Public Property exx() As Single
            Get
                Return Me.exxField
            End Get
            Set(ByVal value As Single)
                Me.exxField = value
            End Set
        End Property

        Public Property uv1() As Single
            Get
                Return Me.uv1Field
            End Get
            Set(ByVal value As Single)
                Me.uv1Field = value
            End Set
        End Property

        Public Property uv2() As Single
            Get
                Return Me.uv2Field
            End Get
            Set(ByVal value As Single)
                Me.uv2Field = value
            End Set
        End Property

        Public Property uv3() As Single
            Get
                Return Me.uv3Field
            End Get
            Set(ByVal value As Single)
                Me.uv3Field = value
            End Set
        End Property

        Public Property uv4() As Single
            Get
                Return Me.uv4Field
            End Get
            Set(ByVal value As Single)
                Me.uv4Field = value
            End Set
        End Property

        Public Property uv5() As Single
            Get
                Return Me.uv5Field
            End Get
            Set(ByVal value As Single)
                Me.uv5Field = value
            End Set
        End Property

        Public Property uv6() As Single
            Get
                Return Me.uv6Field
            End Get
            Set(ByVal value As Single)
                Me.uv6Field = value
            End Set
        End Property

        Public Property uv7() As Single
            Get
                Return Me.uv7Field
            End Get
            Set(ByVal value As Single)
                Me.uv7Field = value
            End Set
        End Property

        Public Property uv8() As Single
            Get
                Return Me.uv8Field
            End Get
            Set(ByVal value As Single)
                Me.uv8Field = value
            End Set
        End Property

        Public Property uv9() As Single
            Get
                Return Me.uv9Field
            End Get
            Set(ByVal value As Single)
                Me.uv9Field = value
            End Set
        End Property

        Public Property ngp() As Integer
            Get
                Return Me.ngpField
            End Get
            Set(ByVal value As Integer)
                Me.ngpField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored array itself, not a copy, so a caller that changes an
        ''' element changes this object.
        ''' </summary>
        Public Property grp() As grpinfo()
            Get
                Return Me.grpField
            End Get
            Set(ByVal value As grpinfo())
                Me.grpField = value
            End Set
        End Property
    End Class

    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class Community

        ''' <summary>
        ''' Community sits at the top of the nesting. It holds orginfo entries, and each of those
        ''' holds grpinfo entries. nog is kept separately from org.Length, and nothing here makes
        ''' the two agree.
        ''' </summary>
        Private exmField As String

        Private hubField As String

        Private cmyField As String

        Private pwdField As String

        Private sysField As String

        Private webField As String

        Private navField As String

        Private nogField As Integer

        ''' <summary>
        ''' org is Nothing when no org element arrived and an empty array when the element had no
        ''' children, so both cases need handling.
        ''' </summary>
        Private orgField() As orginfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property hub() As String
            Get
                Return Me.hubField
            End Get
            Set(ByVal value As String)
                Me.hubField = value
            End Set
        End Property

        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set(ByVal value As String)
                Me.cmyField = value
            End Set
        End Property

        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set(ByVal value As String)
                Me.pwdField = value
            End Set
        End Property

        Public Property sys() As String
            Get
                Return Me.sysField
            End Get
            Set(ByVal value As String)
                Me.sysField = value
            End Set
        End Property

        Public Property web() As String
            Get
                Return Me.webField
            End Get
            Set(ByVal value As String)
                Me.webField = value
            End Set
        End Property

        Public Property nav() As String
            Get
                Return Me.navField
            End Get
            Set(ByVal value As String)
                Me.navField = value
            End Set
        End Property

        Public Property nog() As Integer
            Get
                Return Me.nogField
            End Get
            Set(ByVal value As Integer)
                Me.nogField = value
            End Set
        End Property

        ''' <summary>
        ''' As with orginfo.grp, the array is handed out by reference, so edits through this
        ''' property reach the stored orginfo objects.
        ''' </summary>
        Public Property org() As orginfo()
            Get
                Return Me.orgField
            End Get
            Set(ByVal value As orginfo())
                Me.orgField = value
            End Set
        End Property
    End Class

    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class Venue

        ''' <summary>
        ''' Venue repeats every veninfo field in the same order and puts exm first. The two types
        ''' share no base class, so a veninfo cannot be cast to Venue or back; values have to be
        ''' copied field by field.
        ''' </summary>
        Private exmField As String

        Private orgField As String

        Private grpField As String

        Private venField As String

        ''' <summary>
        ''' Same 64-bit range as veninfo.lid. Keep both as Long so values round-trip between the two
        ''' types.
        ''' </summary>
        Private lidField As Long

        Private typField As String

        ''' <summary>
        ''' When absent, bal and csh read as 0, exactly as in veninfo.
        ''' </summary>
        Private balField As Double

        Private cshField As Double

        Private accField As String

        Private pinField As String

        Private jobField As Integer

        Private tx1Field As String

        Private tx2Field As String

        Private flgField As Integer

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set(ByVal value As String)
                Me.orgField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set(ByVal value As String)
                Me.grpField = value
            End Set
        End Property

        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set(ByVal value As String)
                Me.venField = value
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

        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set(ByVal value As String)
                Me.typField = value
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

        Public Property csh() As Double
            Get
                Return Me.cshField
            End Get
            Set(ByVal value As Double)
                Me.cshField = value
            End Set
        End Property

        Public Property acc() As String
            Get
                Return Me.accField
            End Get
            Set(ByVal value As String)
                Me.accField = value
            End Set
        End Property

        Public Property pin() As String
            Get
                Return Me.pinField
            End Get
            Set(ByVal value As String)
                Me.pinField = value
            End Set
        End Property

        Public Property job() As Integer
            Get
                Return Me.jobField
            End Get
            Set(ByVal value As Integer)
                Me.jobField = value
            End Set
        End Property

        Public Property tx1() As String
            Get
                Return Me.tx1Field
            End Get
            Set(ByVal value As String)
                Me.tx1Field = value
            End Set
        End Property

        Public Property tx2() As String
            Get
                Return Me.tx2Field
            End Get
            Set(ByVal value As String)
                Me.tx2Field = value
            End Set
        End Property

        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set(ByVal value As Integer)
                Me.flgField = value
            End Set
        End Property
    End Class

    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class BetReply

        ''' <summary>
        ''' BetReply keeps rac as Integer and dol, amt and bal as Double. betinfo carries its
        ''' same-named values as strings, so moving data between the two needs an explicit parse or
        ''' format step.
        ''' </summary>
        Private exmField As String

        Private tidField As String

        Private trkField As String

        ''' <summary>
        ''' rac is a value type: a missing element reads as 0, and 0 is always written when sending.
        ''' </summary>
        Private racField As Integer

        Private dolField As Double

        Private tpsField As String

        Private tplField As String

        Private prmField As String

        Private txtField As String

        ''' <summary>
        ''' cnt, amt and bal also default to 0 when their elements are missing, so 0 alone does not
        ''' show that the server sent them.
        ''' </summary>
        Private cntField As Integer

        Private amtField As Double

        Private balField As Double

        ''' <summary>
        ''' dat is a plain string. Any date arithmetic needs a parse whose format matches what the
        ''' server sends.
        ''' </summary>
        Private datField As String

        Private serField As String

        Private sigField As String

        Private sptField As String

        Private btmField As String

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
        ''' betinfo holds every value as String, including rac, dol, amt, pay and rfd. Parse these
        ''' before doing arithmetic. Double.Parse throws on a non-numeric value or on Nothing, and
        ''' the result depends on the number format the strings use.
        ''' </summary>
        Private datField As String

        Private serField As String

        Private tidField As String

        Private trkField As String

        Private racField As String

        Private dolField As String

        Private tpsField As String

        Private tplField As String

        Private prmField As String

        Private txtField As String

        Private amtField As String

        ''' <summary>
        ''' pay and rfd are Nothing when their elements did not arrive. Test for that before
        ''' parsing.
        ''' </summary>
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

        ''' <summary>
        ''' BetList returns its bets as betinfo entries. bct is a separate count, so loop over
        ''' bet.Length and check bet for Nothing, not trusting bct.
        ''' </summary>
        Private exmField As String

        ''' <summary>
        ''' A 64-bit Long, matching lid on veninfo and Venue.
        ''' </summary>
        Private lidField As Long

        ''' <summary>
        ''' sdt and edt are strings. Comparing them as strings orders them correctly only when both
        ''' use the same fixed-width format.
        ''' </summary>
        Private sdtField As String

        Private edtField As String

        Private bctField As Integer

        ''' <summary>
        ''' Nothing when no bet element arrived, and an empty array when the element is present but
        ''' empty.
        ''' </summary>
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
        ''' dateinfo wraps a single string. BetDates.dt is an array of these, so each date is
        ''' reached as dt(i).dat.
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

        ''' <summary>
        ''' BetDates pairs the count dct with the array dt. Nothing here keeps them equal, so use
        ''' dt.Length and check dt for Nothing.
        ''' </summary>
        Private exmField As String

        Private sidField As String

        ''' <summary>
        ''' dct is a value type and reads as 0 when its element is missing, even if dt holds
        ''' entries.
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

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class initializeGameServerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' results holds the values unpacked from the server reply. Element 0 is the call's return
        ''' value.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly can create these arguments.
        ''' results is stored as passed, not copied. The base class keeps exception, cancelled and
        ''' userState and exposes them as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' RaiseExceptionIfNecessary runs before results is touched. It throws a
        ''' TargetInvocationException wrapping Error when the call failed, and an
        ''' InvalidOperationException when it was cancelled. Because of this, a failed call never
        ''' indexes results, even if results is Nothing. Handlers should check Error and Cancelled
        ''' before reading Result.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' CType of Nothing to String gives Nothing. Because Option Strict is Off, a
                ' non-string element is converted where VB can convert it rather than rejected.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class notifyProgramOpenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result after a failed or cancelled notifyProgramOpen call throws. Test Error and
        ''' Cancelled first.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing return from the server arrives here as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class notifyCycleDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Result throws when Error is set or Cancelled is True, so check both before reading it.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class notifyRaceOfficialCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Same order as the other Result properties: the exception check runs before results(0) is
        ''' read.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class notifyRunnerChangeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Result throws rather than returning Nothing when the call failed or was cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class notifyScratchedRunnerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Check Error and Cancelled in the completion handler before reading this Result.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class notifyStartBettingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result on a cancelled call raises InvalidOperationException.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class notifyStopBettingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result on a failed call raises TargetInvocationException, with the original
        ''' error as its InnerException.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class updateRaceTimesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The exception check comes first, so results(0) is read only for a call that completed
        ''' normally.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class notifyRunnerStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Result throws when Error is set or Cancelled is True.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class notifyWillPaysCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Check Error and Cancelled before reading Result.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetFlagsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Result throws on a failed or cancelled call, as the others do.
        ''' </summary>
        Public ReadOnly Property Result() As WaspFlags
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 is cast to WaspFlags. An element of an incompatible type makes CType
                ' throw InvalidCastException.
                Return CType(Me.results(0),WaspFlags)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetSkipCycleDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result after a failed SetSkipCycleData call throws. Test Error first.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetTerminalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Result throws when the call failed or was cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LoadTrackMapCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Check Error and Cancelled before reading Result.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LoadExrCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The exception check runs before results(0) is read.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LoadPoolsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Result throws rather than returning Nothing on failure or cancellation.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ResetCommunityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result after a failed or cancelled ResetCommunity call throws.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ResetProgramCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Check Error and Cancelled before reading Result.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Result throws when Error is set or Cancelled is True.
        ''' </summary>
        Public ReadOnly Property Result() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' CType of Nothing to Long yields 0, so a 0 read here cannot be told apart from a
                ' missing value.
                Return CType(Me.results(0),Long)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetBalanceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The balance comes back as a String. Parse it before doing arithmetic; Double.Parse
        ''' throws on a non-numeric value or on Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetBetDatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result on a failed or cancelled call throws. Check Error and Cancelled first.
        ''' </summary>
        Public ReadOnly Property Result() As BetDates
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned BetDates may itself be Nothing, and its dt array may be Nothing, so
                ' test both before looping.
                Return CType(Me.results(0),BetDates)
            End Get
        End Property
    End Class

End Namespace
