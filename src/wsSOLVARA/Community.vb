' Holds the community data that travels as XML, nested three levels deep: Community holds an
' orginfo array, each orginfo holds a grpinfo array, and each grpinfo holds a veninfo array, so
' one item is reached as c.org(i).grp(j).ven(k). Each level sends its count (nog, ngp, nvn) as a
' separate element beside its array, and nothing here keeps a count equal to its array's length or
' checks that an array is present. Venue repeats every veninfo member and adds exm, but the two
' types are unrelated, so values move between them only member by member.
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
        ''' veninfo is the innermost level, one element of grpinfo.ven. Its org and grp members
        ''' repeat members of the enclosing orginfo and grpinfo, and nothing here checks that they
        ''' match the parents.
        ''' </summary>
        Private orgField As String

        ''' <summary>
        ''' The Serializable attribute marks every field for runtime serialization. A field added to
        ''' any of these classes must therefore be of a serializable type, or serializing the whole
        ''' tree fails.
        ''' </summary>
        Private grpField As String

        Private venField As String

        ''' <summary>
        ''' lid is a Long, as in BetList and Venue. Narrowing it with CInt throws OverflowException
        ''' above 2,147,483,647.
        ''' </summary>
        Private lidField As Long

        Private typField As String

        ''' <summary>
        ''' bal and csh are Double, which holds binary fractions, so 0.1 + 0.2 gives
        ''' 0.30000000000000004 rather than 0.3. Round amounts before comparing or showing them.
        ''' </summary>
        Private balField As Double

        Private cshField As Double

        Private accField As String

        Private pinField As String

        Private jobField As Integer

        Private tx1Field As String

        Private tx2Field As String

        ''' <summary>
        ''' flg is a plain Integer whose values nothing here defines. An absent element reads as 0.
        ''' </summary>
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
        ''' orginfo is one element of Community.org and owns the grp array beneath it. grpinfo and
        ''' veninfo each carry an org member too, and nothing here keeps those equal to this one.
        ''' </summary>
        Private orgField As String

        Private pwdField As String

        Private autField As String

        Private excField As String

        ''' <summary>
        ''' exr, exo, exx and uv1 to uv9 are Single, so they keep only about seven significant
        ''' digits. For example, 1234567.89 is stored as 1234567.875, and 0.1 is not held exactly,
        ''' so compare these values with a tolerance rather than with =.
        ''' </summary>
        Private exrField As Single

        Private extField As String

        Private exoField As Single

        Private exxField As Single

        ''' <summary>
        ''' uv1 to uv9 are nine separate members, not an array, so code that treats them as a set
        ''' must name each one. Adding another means adding a new field and property, and any value
        ''' the XML lacks for it reads as 0.
        ''' </summary>
        Private uv1Field As Single

        Private uv2Field As Single

        Private uv3Field As Single

        Private uv4Field As Single

        Private uv5Field As Single

        Private uv6Field As Single

        Private uv7Field As Single

        Private uv8Field As Single

        Private uv9Field As Single

        ''' <summary>
        ''' ngp is the count sent beside grp. An absent grp element leaves the array at Nothing even
        ''' when ngp is above 0, so guard loops with a Nothing check and bound them by grp.Length.
        ''' </summary>
        Private ngpField As Integer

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
        ''' Returns the stored grpinfo array itself, not a copy. Changing an element through it
        ''' changes this orginfo, and with it the Community that holds this orginfo.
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

    ''' <summary>
    ''' grpinfo is the middle level, one element of orginfo.grp, holding its own veninfo array with
    ''' nvn as that array's count. Its setters omit the parameter list; Visual Basic then supplies
    ''' an implicit parameter named value of the property's type, so they behave exactly like the
    ''' setters that spell it out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class grpinfo

        Private orgField As String

        Private grpField As String

        Private pwdField As String

        ''' <summary>
        ''' nvn and ven are read separately and may disagree. Bound loops over ven by ven.Length
        ''' after checking ven for Nothing.
        ''' </summary>
        Private nvnField As Integer

        Private venField() As veninfo

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property

        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set
                Me.pwdField = value
            End Set
        End Property

        Public Property nvn() As Integer
            Get
                Return Me.nvnField
            End Get
            Set
                Me.nvnField = value
            End Set
        End Property

        Public Property ven() As veninfo()
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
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
        ''' Community is the root of the nesting. Its exm, like the exm members of the other
        ''' classes, is plain text here and stays Nothing when the element is absent.
        ''' </summary>
        Private exmField As String

        Private hubField As String

        Private cmyField As String

        Private pwdField As String

        Private sysField As String

        Private webField As String

        Private navField As String

        ''' <summary>
        ''' nog counts org the way ngp and nvn count grp and ven. Walking the whole tree takes three
        ''' nested loops, each bounded by its array's own Length after a Nothing check: For i = 0 To
        ''' c.org.Length - 1, then over c.org(i).grp, then over c.org(i).grp(j).ven.
        ''' </summary>
        Private nogField As Integer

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
        ''' Venue carries the same thirteen members as veninfo, in the same order, plus exm, but it
        ''' inherits nothing from veninfo, so a veninfo cannot be passed where a Venue is expected.
        ''' Copy between them member by member; a member added to one type must be added to the
        ''' other by hand for them to stay alike.
        ''' </summary>
        Private exmField As String

        Private orgField As String

        Private grpField As String

        Private venField As String

        Private lidField As Long

        Private typField As String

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

End Namespace
