Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Imports System.Xml
Namespace wsSOLVARA
''' <summary>
''' Every field is a String, including the numeric-looking ones. Sorting on them compares text, so
''' "10" orders before "9", and "" or Nothing must be handled before any numeric conversion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class Lineinfo
    
    ''' <summary>
    ''' Lineinfo declares no constructor, so the XML serializer builds each instance through the
    ''' implicit public parameterless one and then assigns properties element by element. Adding a
    ''' constructor that takes arguments also needs an explicit parameterless one, or reading a
    ''' response fails. Every field starts as Nothing and stays Nothing for any element the response
    ''' leaves out.
    ''' </summary>
    Private dbcField As String
    
    ''' <summary>
    ''' nam exists on both Lineinfo and Runnerinfo as a String, but the two are independent fields.
    ''' Setting one never updates the other, and a Lineinfo holds no reference back to the
    ''' Runnerinfo whose lin array contains it.
    ''' </summary>
    Private namField As String
    
    Private tidField As String
    
    Private datField As String
    
    Private sigField As String
    
    ''' <summary>
    ''' rac is a String here but an Integer on transactioninfo. Convert before comparing the two.
    ''' </summary>
    Private racField As String
    
    ''' <summary>
    ''' Text that looks like a number arrives here unchanged, so leading zeros and surrounding
    ''' spaces survive. For example "07" and "7" compare unequal as Strings, even though both
    ''' convert to 7.
    ''' </summary>
    Private grdField As String
    
    Private dstField As String
    
    Private prsField As String
    
    Private clmField As String
    
    Private wtmField As String
    
    Private gngField As String
    
    Private srfField As String
    
    Private wgtField As String
    
    ''' <summary>
    ''' pst and stl are Strings here but Integers on Runnerinfo. Matching a line to its runner needs
    ''' a conversion, and empty text cannot be converted to Integer.
    ''' </summary>
    Private pstField As String
    
    Private stlField As String
    
    ''' <summary>
    ''' brk, like every String field in this class, is Nothing when its element is absent and empty
    ''' text when the element is present but empty. A Visual Basic = comparison with "" and
    ''' String.IsNullOrEmpty both return True in either case, so telling the two apart needs an Is
    ''' Nothing test.
    ''' </summary>
    Private brkField As String
    
    ''' <summary>
    ''' ca1/by1 and ca2/by2 are separate properties rather than an array. Code that handles them
    ''' names each pair explicitly, and a third pair would need two more fields, two more properties
    ''' and matching elements in the response.
    ''' </summary>
    Private ca1Field As String
    
    Private by1Field As String
    
    Private ca2Field As String
    
    Private by2Field As String
    
    Private finField As String
    
    Private fbyField As String
    
    Private atmField As String
    
    Private scrField As String
    
    Private favField As String
    
    Private oddField As String
    
    Private comField As String
    
    Private jkyField As String
    
    ''' <summary>
    ''' ar1 to ar4 and aw1 to aw4 form four numbered pairs held as eight independent Strings, plus
    ''' arn. Nothing checks that a pair is filled together, so one member of a pair can hold text
    ''' while the other stays Nothing.
    ''' </summary>
    Private ar1Field As String
    
    Private aw1Field As String
    
    Private ar2Field As String
    
    Private aw2Field As String
    
    Private ar3Field As String
    
    Private aw3Field As String
    
    Private ar4Field As String
    
    Private aw4Field As String
    
    Private arnField As String
    
    ''' <summary>
    ''' Each property name is also its XML element name, because no XmlElement attribute renames it.
    ''' Renaming dbc or any sibling changes the element the serializer expects. An element that no
    ''' longer matches a property is skipped on reading, which leaves that property at Nothing with
    ''' no error raised.
    ''' </summary>
    Public Property dbc() As String
        Get
            ' The getter returns the stored String as is, with no trimming or defaulting, so
            ' callers see exactly the text the response carried.
            Return Me.dbcField
        End Get
        Set
            ' The setter stores any value, including Nothing and empty text, without checking it.
            ' Every setter in both classes does the same, so range or format checks belong in the
            ' calling code.
            Me.dbcField = value
        End Set
    End Property
    
    Public Property nam() As String
        Get
            Return Me.namField
        End Get
        Set
            Me.namField = value
        End Set
    End Property
    
    Public Property tid() As String
        Get
            Return Me.tidField
        End Get
        Set
            Me.tidField = value
        End Set
    End Property
    
    Public Property dat() As String
        Get
            Return Me.datField
        End Get
        Set
            Me.datField = value
        End Set
    End Property
    
    Public Property sig() As String
        Get
            Return Me.sigField
        End Get
        Set
            Me.sigField = value
        End Set
    End Property
    
    ''' <summary>
    ''' To compare rac with transactioninfo, convert it with Integer.TryParse. That returns False
    ''' for Nothing, empty or non-numeric text instead of throwing, whereas CInt throws on empty or
    ''' non-numeric text.
    ''' </summary>
    Public Property rac() As String
        Get
            Return Me.racField
        End Get
        Set
            Me.racField = value
        End Set
    End Property
    
    Public Property grd() As String
        Get
            Return Me.grdField
        End Get
        Set
            Me.grdField = value
        End Set
    End Property
    
    Public Property dst() As String
        Get
            Return Me.dstField
        End Get
        Set
            Me.dstField = value
        End Set
    End Property
    
    Public Property prs() As String
        Get
            Return Me.prsField
        End Get
        Set
            Me.prsField = value
        End Set
    End Property
    
    Public Property clm() As String
        Get
            Return Me.clmField
        End Get
        Set
            Me.clmField = value
        End Set
    End Property
    
    Public Property wtm() As String
        Get
            Return Me.wtmField
        End Get
        Set
            Me.wtmField = value
        End Set
    End Property
    
    Public Property gng() As String
        Get
            Return Me.gngField
        End Get
        Set
            Me.gngField = value
        End Set
    End Property
    
    Public Property srf() As String
        Get
            Return Me.srfField
        End Get
        Set
            Me.srfField = value
        End Set
    End Property
    
    Public Property wgt() As String
        Get
            Return Me.wgtField
        End Get
        Set
            Me.wgtField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Worked match: a Lineinfo with pst "03" and a Runnerinfo with pst 3 are equal once
    ''' Integer.TryParse turns "03" into 3. Comparing pst.ToString() with the text instead gives "3"
    ''' against "03" and fails, so convert the text side rather than formatting the Integer side.
    ''' </summary>
    Public Property pst() As String
        Get
            Return Me.pstField
        End Get
        Set
            Me.pstField = value
        End Set
    End Property
    
    Public Property stl() As String
        Get
            Return Me.stlField
        End Get
        Set
            Me.stlField = value
        End Set
    End Property
    
    Public Property brk() As String
        Get
            Return Me.brkField
        End Get
        Set
            Me.brkField = value
        End Set
    End Property
    
    Public Property ca1() As String
        Get
            Return Me.ca1Field
        End Get
        Set
            Me.ca1Field = value
        End Set
    End Property
    
    Public Property by1() As String
        Get
            Return Me.by1Field
        End Get
        Set
            Me.by1Field = value
        End Set
    End Property
    
    Public Property ca2() As String
        Get
            Return Me.ca2Field
        End Get
        Set
            Me.ca2Field = value
        End Set
    End Property
    
    Public Property by2() As String
        Get
            Return Me.by2Field
        End Get
        Set
            Me.by2Field = value
        End Set
    End Property
    
    Public Property fin() As String
        Get
            Return Me.finField
        End Get
        Set
            Me.finField = value
        End Set
    End Property
    
    Public Property fby() As String
        Get
            Return Me.fbyField
        End Get
        Set
            Me.fbyField = value
        End Set
    End Property
    
    Public Property atm() As String
        Get
            Return Me.atmField
        End Get
        Set
            Me.atmField = value
        End Set
    End Property
    
    Public Property scr() As String
        Get
            Return Me.scrField
        End Get
        Set
            Me.scrField = value
        End Set
    End Property
    
    Public Property fav() As String
        Get
            Return Me.favField
        End Get
        Set
            Me.favField = value
        End Set
    End Property
    
    ''' <summary>
    ''' odd is text, so any arithmetic on it first needs a conversion in the caller. A format that
    ''' conversion rejects surfaces there, never while the response is being read.
    ''' </summary>
    Public Property odd() As String
        Get
            Return Me.oddField
        End Get
        Set
            Me.oddField = value
        End Set
    End Property
    
    Public Property com() As String
        Get
            Return Me.comField
        End Get
        Set
            Me.comField = value
        End Set
    End Property
    
    Public Property jky() As String
        Get
            Return Me.jkyField
        End Get
        Set
            Me.jkyField = value
        End Set
    End Property
    
    Public Property ar1() As String
        Get
            Return Me.ar1Field
        End Get
        Set
            Me.ar1Field = value
        End Set
    End Property
    
    Public Property aw1() As String
        Get
            Return Me.aw1Field
        End Get
        Set
            Me.aw1Field = value
        End Set
    End Property
    
    Public Property ar2() As String
        Get
            Return Me.ar2Field
        End Get
        Set
            Me.ar2Field = value
        End Set
    End Property
    
    Public Property aw2() As String
        Get
            Return Me.aw2Field
        End Get
        Set
            Me.aw2Field = value
        End Set
    End Property
    
    Public Property ar3() As String
        Get
            Return Me.ar3Field
        End Get
        Set
            Me.ar3Field = value
        End Set
    End Property
    
    Public Property aw3() As String
        Get
            Return Me.aw3Field
        End Get
        Set
            Me.aw3Field = value
        End Set
    End Property
    
    Public Property ar4() As String
        Get
            Return Me.ar4Field
        End Get
        Set
            Me.ar4Field = value
        End Set
    End Property
    
    Public Property aw4() As String
        Get
            Return Me.aw4Field
        End Get
        Set
            Me.aw4Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' arn is read and written like the others. A property added after it is filled only when the
    ''' response carries an element of the same name, and stays Nothing until then.
    ''' </summary>
    Public Property arn() As String
        Get
            Return Me.arnField
        End Get
        Set
            Me.arnField = value
        End Set
    End Property
End Class

''' <summary>
''' Runner record with a nested Lineinfo array. Only stl, pst and nln are Integers. Any non-numeric
''' text in those three elements makes the whole response fail to deserialize.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class Runnerinfo
    
    ''' <summary>
    ''' Runnerinfo also relies on its implicit parameterless constructor for deserialization. stl
    ''' and pst hold 0 both when the element carries 0 and when it is missing, because no
    ''' stlSpecified or pstSpecified member exists for the serializer to record presence. On output
    ''' these Integers are always written, while each String property is left out as long as it is
    ''' Nothing.
    ''' </summary>
    Private stlField As Integer
    
    ''' <summary>
    ''' An absent pst reads as 0. A line whose pst text converts to 0 would therefore match a
    ''' Runnerinfo that never received pst at all.
    ''' </summary>
    Private pstField As Integer
    
    Private namField As String
    
    Private tagField As String
    
    Private mlnField As String
    
    Private dlrField As String
    
    ''' <summary>
    ''' jky and wgt also exist on Lineinfo with the same String type. They can be compared directly
    ''' as text, subject to the same leading-zero and spacing differences as any text comparison.
    ''' </summary>
    Private jkyField As String
    
    Private wgtField As String
    
    Private alwField As String
    
    Private kenField As String
    
    Private trnField As String
    
    Private tstField As String
    
    Private btmField As String
    
    Private hgdField As String
    
    Private lgdField As String
    
    ''' <summary>
    ''' pps with pp1 to pp3, and gds with gd1 to gd3, are held as separate named Strings rather than
    ''' arrays. Loops over them must list each property explicitly, and the XML carries one element
    ''' per property.
    ''' </summary>
    Private ppsField As String
    
    Private pp1Field As String
    
    Private pp2Field As String
    
    Private pp3Field As String
    
    Private gdsField As String
    
    Private gd1Field As String
    
    Private gd2Field As String
    
    Private gd3Field As String
    
    ''' <summary>
    ''' ctk with cyr, cyw, cyp, cys and cye, and ptk with pyr, pyw, pyp, pys and pye, form two
    ''' parallel groups of six Strings whose suffixes line up. Nothing enforces that both groups are
    ''' filled, so either can be entirely Nothing when its elements are absent.
    ''' </summary>
    Private ctkField As String
    
    Private cyrField As String
    
    Private cywField As String
    
    Private cypField As String
    
    Private cysField As String
    
    Private cyeField As String
    
    Private ptkField As String
    
    Private pyrField As String
    
    Private pywField As String
    
    Private pypField As String
    
    Private pysField As String
    
    Private pyeField As String
    
    ''' <summary>
    ''' age is text rather than an Integer, so an empty or non-numeric element is accepted here
    ''' without failing the response. Any numeric use therefore needs a conversion check in the
    ''' caller.
    ''' </summary>
    Private ageField As String
    
    Private colField As String
    
    Private genField As String
    
    Private wlpField As String
    
    Private sirField As String
    
    Private damField As String
    
    Private dbyField As String
    
    Private ownField As String
    
    Private rcoField As String
    
    Private slkField As String
    
    ''' <summary>
    ''' nln is stored independently of lin, and nothing keeps the two in step. Iterate over
    ''' lin.Length after checking lin for Nothing.
    ''' </summary>
    Private nlnField As Integer
    
    ''' <summary>
    ''' This field holds the array by reference. Its entries can be Nothing if a caller assigns such
    ''' an array, since the setter checks nothing, so guard each element as well as the array
    ''' itself.
    ''' </summary>
    Private linField() As Lineinfo
    
    ''' <summary>
    ''' Comparing stl with Lineinfo.stl text follows the same rules as pst: Integer.TryParse rejects
    ''' Nothing and empty text, and "12" and "012" both become 12.
    ''' </summary>
    Public Property stl() As Integer
        Get
            Return Me.stlField
        End Get
        Set
            Me.stlField = value
        End Set
    End Property
    
    Public Property pst() As Integer
        Get
            Return Me.pstField
        End Get
        Set
            Me.pstField = value
        End Set
    End Property
    
    Public Property nam() As String
        Get
            Return Me.namField
        End Get
        Set
            Me.namField = value
        End Set
    End Property
    
    Public Property tag() As String
        Get
            Return Me.tagField
        End Get
        Set
            Me.tagField = value
        End Set
    End Property
    
    Public Property mln() As String
        Get
            Return Me.mlnField
        End Get
        Set
            Me.mlnField = value
        End Set
    End Property
    
    Public Property dlr() As String
        Get
            Return Me.dlrField
        End Get
        Set
            Me.dlrField = value
        End Set
    End Property
    
    Public Property jky() As String
        Get
            Return Me.jkyField
        End Get
        Set
            Me.jkyField = value
        End Set
    End Property
    
    Public Property wgt() As String
        Get
            Return Me.wgtField
        End Get
        Set
            Me.wgtField = value
        End Set
    End Property
    
    Public Property alw() As String
        Get
            Return Me.alwField
        End Get
        Set
            Me.alwField = value
        End Set
    End Property
    
    Public Property ken() As String
        Get
            Return Me.kenField
        End Get
        Set
            Me.kenField = value
        End Set
    End Property
    
    Public Property trn() As String
        Get
            Return Me.trnField
        End Get
        Set
            Me.trnField = value
        End Set
    End Property
    
    Public Property tst() As String
        Get
            Return Me.tstField
        End Get
        Set
            Me.tstField = value
        End Set
    End Property
    
    Public Property btm() As String
        Get
            Return Me.btmField
        End Get
        Set
            Me.btmField = value
        End Set
    End Property
    
    Public Property hgd() As String
        Get
            Return Me.hgdField
        End Get
        Set
            Me.hgdField = value
        End Set
    End Property
    
    Public Property lgd() As String
        Get
            Return Me.lgdField
        End Get
        Set
            Me.lgdField = value
        End Set
    End Property
    
    Public Property pps() As String
        Get
            Return Me.ppsField
        End Get
        Set
            Me.ppsField = value
        End Set
    End Property
    
    Public Property pp1() As String
        Get
            Return Me.pp1Field
        End Get
        Set
            Me.pp1Field = value
        End Set
    End Property
    
    Public Property pp2() As String
        Get
            Return Me.pp2Field
        End Get
        Set
            Me.pp2Field = value
        End Set
    End Property
    
    Public Property pp3() As String
        Get
            Return Me.pp3Field
        End Get
        Set
            Me.pp3Field = value
        End Set
    End Property
    
    Public Property gds() As String
        Get
            Return Me.gdsField
        End Get
        Set
            Me.gdsField = value
        End Set
    End Property
    
    Public Property gd1() As String
        Get
            Return Me.gd1Field
        End Get
        Set
            Me.gd1Field = value
        End Set
    End Property
    
    Public Property gd2() As String
        Get
            Return Me.gd2Field
        End Get
        Set
            Me.gd2Field = value
        End Set
    End Property
    
    Public Property gd3() As String
        Get
            Return Me.gd3Field
        End Get
        Set
            Me.gd3Field = value
        End Set
    End Property
    
    Public Property ctk() As String
        Get
            Return Me.ctkField
        End Get
        Set
            Me.ctkField = value
        End Set
    End Property
    
    Public Property cyr() As String
        Get
            Return Me.cyrField
        End Get
        Set
            Me.cyrField = value
        End Set
    End Property
    
    Public Property cyw() As String
        Get
            Return Me.cywField
        End Get
        Set
            Me.cywField = value
        End Set
    End Property
    
    Public Property cyp() As String
        Get
            Return Me.cypField
        End Get
        Set
            Me.cypField = value
        End Set
    End Property
    
    Public Property cys() As String
        Get
            Return Me.cysField
        End Get
        Set
            Me.cysField = value
        End Set
    End Property
    
    Public Property cye() As String
        Get
            Return Me.cyeField
        End Get
        Set
            Me.cyeField = value
        End Set
    End Property
    
    Public Property ptk() As String
        Get
            Return Me.ptkField
        End Get
        Set
            Me.ptkField = value
        End Set
    End Property
    
    Public Property pyr() As String
        Get
            Return Me.pyrField
        End Get
        Set
            Me.pyrField = value
        End Set
    End Property
    
    Public Property pyw() As String
        Get
            Return Me.pywField
        End Get
        Set
            Me.pywField = value
        End Set
    End Property
    
    Public Property pyp() As String
        Get
            Return Me.pypField
        End Get
        Set
            Me.pypField = value
        End Set
    End Property
    
    Public Property pys() As String
        Get
            Return Me.pysField
        End Get
        Set
            Me.pysField = value
        End Set
    End Property
    
    Public Property pye() As String
        Get
            Return Me.pyeField
        End Get
        Set
            Me.pyeField = value
        End Set
    End Property
    
    Public Property age() As String
        Get
            Return Me.ageField
        End Get
        Set
            Me.ageField = value
        End Set
    End Property
    
    Public Property col() As String
        Get
            Return Me.colField
        End Get
        Set
            Me.colField = value
        End Set
    End Property
    
    Public Property gen() As String
        Get
            Return Me.genField
        End Get
        Set
            Me.genField = value
        End Set
    End Property
    
    Public Property wlp() As String
        Get
            Return Me.wlpField
        End Get
        Set
            Me.wlpField = value
        End Set
    End Property
    
    Public Property sir() As String
        Get
            Return Me.sirField
        End Get
        Set
            Me.sirField = value
        End Set
    End Property
    
    Public Property dam() As String
        Get
            Return Me.damField
        End Get
        Set
            Me.damField = value
        End Set
    End Property
    
    Public Property dby() As String
        Get
            Return Me.dbyField
        End Get
        Set
            Me.dbyField = value
        End Set
    End Property
    
    Public Property own() As String
        Get
            Return Me.ownField
        End Get
        Set
            Me.ownField = value
        End Set
    End Property
    
    Public Property rco() As String
        Get
            Return Me.rcoField
        End Get
        Set
            Me.rcoField = value
        End Set
    End Property
    
    Public Property slk() As String
        Get
            Return Me.slkField
        End Get
        Set
            Me.slkField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Worked example: with nln 5 and a lin of three entries, a loop For i = 0 To nln - 1 reads
    ''' lin(3) and throws IndexOutOfRangeException. With nln 0 and three entries, the same loop
    ''' reads none of them.
    ''' </summary>
    Public Property nln() As Integer
        Get
            Return Me.nlnField
        End Get
        Set
            Me.nlnField = value
        End Set
    End Property
    
    ''' <summary>
    ''' lin is Nothing when its wrapper element is absent, and zero-length when the wrapper is
    ''' present but empty. Lines keep the order in which they appear in the XML, and nothing here
    ''' sorts them.
    ''' </summary>
    Public Property lin() As Lineinfo()
        Get
            ' The getter returns the stored array itself. Writing to an index through lin changes
            ' the lines this Runnerinfo holds, and two callers that read lin share one array.
            Return Me.linField
        End Get
        Set
            ' The setter keeps the caller's array reference rather than a copy, so later changes
            ' the caller makes to that array show up here. Assigning Nothing makes the serializer
            ' omit the lin wrapper entirely, while a zero-length array writes it empty.
            Me.linField = value
        End Set
    End Property
End Class
End Namespace
