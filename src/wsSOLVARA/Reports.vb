' Defines plain data types for XML serialization. The row types tidinfo, tpsinfo, sptinfo,
' VenueSummaryinfo, DateSummaryinfo, venuestatusinfo and transactioninfo each hold a String or
' Long key plus numeric fields. The container types DayReport, VenueSummary, DateSummary,
' VenueStatus and Transactions hold header values and arrays of those rows. Every member is a
' private field behind a public read/write property with no logic, so data moves in and out
' through XmlSerializer. The serializer maps each property to a child element named after it, in
' the namespace set by XmlTypeAttribute. No type here computes, validates or cross-checks any
' value: whoever sets a property supplies its final value.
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
''' Row type made of a String key, an Integer, two Doubles and a Single. tpsinfo and sptinfo repeat
''' the same five-member layout and differ only in the name of the key property, so on the wire the
''' key's element name and the type name are the only things that tell the three apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class tidinfo
    
    ''' <summary>
    ''' A reference field stays Nothing until it is set, and XmlSerializer writes no element for a
    ''' Nothing string, so after a round trip the reader gets Nothing back.
    ''' </summary>
    Private tidField As String
    
    ''' <summary>
    ''' Value-type fields like this default to 0, and XmlSerializer always writes them because no
    ''' matching Specified property exists. An unset value goes out as 0, and a missing element on
    ''' read also leaves 0, so a reader cannot tell absent from zero.
    ''' </summary>
    Private cntField As Integer
    
    ''' <summary>
    ''' SerializableAttribute makes formatter-based serialization use these private field names,
    ''' while XmlSerializer uses the property names. Renaming a field therefore breaks stored
    ''' formatter output but leaves the XML unchanged.
    ''' </summary>
    Private amtField As Double
    
    Private payField As Double
    
    ''' <summary>
    ''' Single, unlike the two Double fields beside it, keeps only about seven significant digits.
    ''' For example, 16777217 assigned here is stored as 16777216 before it is ever serialized.
    ''' </summary>
    Private avgField As Single
    
    ''' <summary>
    ''' The setter stores any value, Nothing included, without checks. No XmlElementAttribute
    ''' overrides the element name, so renaming this property changes the wire format.
    ''' </summary>
    Public Property tid() As String
        Get
            Return Me.tidField
        End Get
        Set
            Me.tidField = value
        End Set
    End Property
    
    Public Property cnt() As Integer
        Get
            Return Me.cntField
        End Get
        Set
            Me.cntField = value
        End Set
    End Property
    
    Public Property amt() As Double
        Get
            Return Me.amtField
        End Get
        Set
            Me.amtField = value
        End Set
    End Property
    
    Public Property pay() As Double
        Get
            Return Me.payField
        End Get
        Set
            Me.payField = value
        End Set
    End Property
    
    ''' <summary>
    ''' avg is not derived from cnt, amt or pay anywhere here. The setter accepts any Single,
    ''' including NaN and infinity, and XmlConvert writes those as NaN and INF.
    ''' </summary>
    Public Property avg() As Single
        Get
            Return Me.avgField
        End Get
        Set
            Me.avgField = value
        End Set
    End Property
End Class

''' <summary>
''' Same layout as tidinfo, with the key exposed as tps. XmlSerializer names array items after their
''' type, so renaming this class would also rename every item element inside DayReport's tps array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class tpsinfo
    
    Private tpsField As String
    
    Private cntField As Integer
    
    Private amtField As Double
    
    Private payField As Double
    
    Private avgField As Single
    
    ''' <summary>
    ''' This key property is independent of the String tps on transactioninfo. The two share only a
    ''' name, and no code here links a row to transactions.
    ''' </summary>
    Public Property tps() As String
        Get
            Return Me.tpsField
        End Get
        Set
            Me.tpsField = value
        End Set
    End Property
    
    Public Property cnt() As Integer
        Get
            Return Me.cntField
        End Get
        Set
            Me.cntField = value
        End Set
    End Property
    
    Public Property amt() As Double
        Get
            Return Me.amtField
        End Get
        Set
            Me.amtField = value
        End Set
    End Property
    
    Public Property pay() As Double
        Get
            Return Me.payField
        End Get
        Set
            Me.payField = value
        End Set
    End Property
    
    Public Property avg() As Single
        Get
            Return Me.avgField
        End Get
        Set
            Me.avgField = value
        End Set
    End Property
End Class

''' <summary>
''' Third copy of the row layout, keyed by spt. DayReport.spt holds these rows, and transactioninfo
''' also carries a String spt, but nothing here relates the two.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class sptinfo
    
    Private sptField As String
    
    Private cntField As Integer
    
    Private amtField As Double
    
    Private payField As Double
    
    ''' <summary>
    ''' When combined with amt or pay this Single widens to Double implicitly. Assigning a Double
    ''' result back narrows it, which Option Strict On rejects without CSng.
    ''' </summary>
    Private avgField As Single
    
    Public Property spt() As String
        Get
            Return Me.sptField
        End Get
        Set
            Me.sptField = value
        End Set
    End Property
    
    Public Property cnt() As Integer
        Get
            Return Me.cntField
        End Get
        Set
            Me.cntField = value
        End Set
    End Property
    
    Public Property amt() As Double
        Get
            Return Me.amtField
        End Get
        Set
            Me.amtField = value
        End Set
    End Property
    
    Public Property pay() As Double
        Get
            Return Me.payField
        End Get
        Set
            Me.payField = value
        End Set
    End Property
    
    Public Property avg() As Single
        Get
            Return Me.avgField
        End Get
        Set
            Me.avgField = value
        End Set
    End Property
End Class

''' <summary>
''' Report container made of a String header, four groups of one Integer and two Doubles under the
''' suffixes T, A, R and S, three Integer fields, and three row arrays. Each group is set
''' independently, and nothing computes or checks one group against another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class DayReport
    
    ''' <summary>
    ''' exm is declared separately in DayReport, VenueSummary, DateSummary, VenueStatus,
    ''' Transactions and transactioninfo. With no shared base type, a change to it must be repeated
    ''' in each class.
    ''' </summary>
    Private exmField As String
    
    ''' <summary>
    ''' Integer fields serialize as xsd:int. Incoming XML with a value above 2147483647 makes
    ''' XmlSerializer.Deserialize throw InvalidOperationException rather than wrap around.
    ''' </summary>
    Private cntTField As Integer
    
    Private amtTField As Double
    
    Private payTField As Double
    
    Private cntAField As Integer
    
    Private amtAField As Double
    
    Private payAField As Double
    
    Private cntRField As Integer
    
    Private amtRField As Double
    
    Private payRField As Double
    
    Private cntSField As Integer
    
    Private amtSField As Double
    
    Private paySField As Double
    
    ''' <summary>
    ''' cspt, ctps and ctid are plain Integers kept apart from the arrays below. A DayReport whose
    ''' cspt is 3 while spt holds 2 items serializes exactly those mismatched values, so readers
    ''' should size loops from the arrays themselves.
    ''' </summary>
    Private csptField As Integer
    
    Private ctpsField As Integer
    
    Private ctidField As Integer
    
    ''' <summary>
    ''' Arrays are stored by reference. The getter hands back this same array, so changing an
    ''' element through it changes this report, and the setter keeps the caller's array without
    ''' copying it.
    ''' </summary>
    Private sptField() As sptinfo
    
    ''' <summary>
    ''' With no XmlArray or XmlArrayItem attributes, XmlSerializer writes a tps wrapper element
    ''' holding one tpsinfo element per item. A Nothing array is omitted entirely, while a
    ''' zero-length array is written as an empty wrapper.
    ''' </summary>
    Private tpsField() As tpsinfo
    
    Private tidField() As tidinfo
    
    Public Property exm() As String
        Get
            Return Me.exmField
        End Get
        Set
            Me.exmField = value
        End Set
    End Property
    
    Public Property cntT() As Integer
        Get
            Return Me.cntTField
        End Get
        Set
            Me.cntTField = value
        End Set
    End Property
    
    Public Property amtT() As Double
        Get
            Return Me.amtTField
        End Get
        Set
            Me.amtTField = value
        End Set
    End Property
    
    Public Property payT() As Double
        Get
            Return Me.payTField
        End Get
        Set
            Me.payTField = value
        End Set
    End Property
    
    Public Property cntA() As Integer
        Get
            Return Me.cntAField
        End Get
        Set
            Me.cntAField = value
        End Set
    End Property
    
    Public Property amtA() As Double
        Get
            Return Me.amtAField
        End Get
        Set
            Me.amtAField = value
        End Set
    End Property
    
    Public Property payA() As Double
        Get
            Return Me.payAField
        End Get
        Set
            Me.payAField = value
        End Set
    End Property
    
    Public Property cntR() As Integer
        Get
            Return Me.cntRField
        End Get
        Set
            Me.cntRField = value
        End Set
    End Property
    
    Public Property amtR() As Double
        Get
            Return Me.amtRField
        End Get
        Set
            Me.amtRField = value
        End Set
    End Property
    
    Public Property payR() As Double
        Get
            Return Me.payRField
        End Get
        Set
            Me.payRField = value
        End Set
    End Property
    
    Public Property cntS() As Integer
        Get
            Return Me.cntSField
        End Get
        Set
            Me.cntSField = value
        End Set
    End Property
    
    Public Property amtS() As Double
        Get
            Return Me.amtSField
        End Get
        Set
            Me.amtSField = value
        End Set
    End Property
    
    Public Property payS() As Double
        Get
            Return Me.paySField
        End Get
        Set
            Me.paySField = value
        End Set
    End Property
    
    Public Property cspt() As Integer
        Get
            Return Me.csptField
        End Get
        Set
            Me.csptField = value
        End Set
    End Property
    
    Public Property ctps() As Integer
        Get
            Return Me.ctpsField
        End Get
        Set
            Me.ctpsField = value
        End Set
    End Property
    
    Public Property ctid() As Integer
        Get
            Return Me.ctidField
        End Get
        Set
            Me.ctidField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The field has no initializer, so this returns Nothing when the incoming XML had no spt
    ''' element. A For Each over it then throws NullReferenceException unless the caller checks for
    ''' Nothing first.
    ''' </summary>
    Public Property spt() As sptinfo()
        Get
            Return Me.sptField
        End Get
        Set
            Me.sptField = value
        End Set
    End Property
    
    Public Property tps() As tpsinfo()
        Get
            Return Me.tpsField
        End Get
        Set
            Me.tpsField = value
        End Set
    End Property
    
    Public Property tid() As tidinfo()
        Get
            Return Me.tidField
        End Get
        Set
            Me.tidField = value
        End Set
    End Property
End Class

''' <summary>
''' Row type keyed by ven. Unlike the three rows above, its avg is a Double, so copying a Single avg
''' into it widens exactly while copying the other way narrows.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class VenueSummaryinfo
    
    Private venField As String
    
    Private cntField As Integer
    
    Private amtField As Double
    
    Private payField As Double
    
    Private avgField As Double
    
    ''' <summary>
    ''' ven names a String here, but an array of venuestatusinfo on VenueStatus. Code that moves
    ''' between the two types cannot assign one to the other directly.
    ''' </summary>
    Public Property ven() As String
        Get
            Return Me.venField
        End Get
        Set
            Me.venField = value
        End Set
    End Property
    
    Public Property cnt() As Integer
        Get
            Return Me.cntField
        End Get
        Set
            Me.cntField = value
        End Set
    End Property
    
    Public Property amt() As Double
        Get
            Return Me.amtField
        End Get
        Set
            Me.amtField = value
        End Set
    End Property
    
    Public Property pay() As Double
        Get
            Return Me.payField
        End Get
        Set
            Me.payField = value
        End Set
    End Property
    
    Public Property avg() As Double
        Get
            Return Me.avgField
        End Get
        Set
            Me.avgField = value
        End Set
    End Property
End Class

''' <summary>
''' Container pairing header values with a trx array of VenueSummaryinfo rows. DateSummary has the
''' same members but no shared base type or interface, so a routine written against one cannot take
''' the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class VenueSummary
    
    Private exmField As String
    
    ''' <summary>
    ''' nvn is set independently of trx. Nothing here derives it from trx.Length or checks that the
    ''' two agree.
    ''' </summary>
    Private nvnField As Integer
    
    Private cntField As Integer
    
    Private amtField As Double
    
    Private payField As Double
    
    Private avgField As Double
    
    ''' <summary>
    ''' The wrapper element is named trx and each item VenueSummaryinfo, taken from the property and
    ''' the item type, because no attribute overrides either name.
    ''' </summary>
    Private trxField() As VenueSummaryinfo
    
    Public Property exm() As String
        Get
            Return Me.exmField
        End Get
        Set
            Me.exmField = value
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
    
    Public Property cnt() As Integer
        Get
            Return Me.cntField
        End Get
        Set
            Me.cntField = value
        End Set
    End Property
    
    Public Property amt() As Double
        Get
            Return Me.amtField
        End Get
        Set
            Me.amtField = value
        End Set
    End Property
    
    Public Property pay() As Double
        Get
            Return Me.payField
        End Get
        Set
            Me.payField = value
        End Set
    End Property
    
    Public Property avg() As Double
        Get
            Return Me.avgField
        End Get
        Set
            Me.avgField = value
        End Set
    End Property
    
    Public Property trx() As VenueSummaryinfo()
        Get
            Return Me.trxField
        End Get
        Set
            Me.trxField = value
        End Set
    End Property
End Class

''' <summary>
''' Row type keyed by a String dat. The serializer treats dat as text, so no parsing, culture
''' conversion or validation happens when it is read or written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class DateSummaryinfo
    
    Private datField As String
    
    Private cntField As Integer
    
    Private amtField As Double
    
    Private payField As Double
    
    Private avgField As Double
    
    Public Property dat() As String
        Get
            Return Me.datField
        End Get
        Set
            Me.datField = value
        End Set
    End Property
    
    Public Property cnt() As Integer
        Get
            Return Me.cntField
        End Get
        Set
            Me.cntField = value
        End Set
    End Property
    
    Public Property amt() As Double
        Get
            Return Me.amtField
        End Get
        Set
            Me.amtField = value
        End Set
    End Property
    
    Public Property pay() As Double
        Get
            Return Me.payField
        End Get
        Set
            Me.payField = value
        End Set
    End Property
    
    Public Property avg() As Double
        Get
            Return Me.avgField
        End Get
        Set
            Me.avgField = value
        End Set
    End Property
End Class

''' <summary>
''' Same members as VenueSummary, including nvn. Within the trx wrapper, the items are written as
''' DateSummaryinfo elements rather than VenueSummaryinfo.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class DateSummary
    
    Private exmField As String
    
    Private nvnField As Integer
    
    Private cntField As Integer
    
    Private amtField As Double
    
    Private payField As Double
    
    Private avgField As Double
    
    Private trxField() As DateSummaryinfo
    
    Public Property exm() As String
        Get
            Return Me.exmField
        End Get
        Set
            Me.exmField = value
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
    
    Public Property cnt() As Integer
        Get
            Return Me.cntField
        End Get
        Set
            Me.cntField = value
        End Set
    End Property
    
    Public Property amt() As Double
        Get
            Return Me.amtField
        End Get
        Set
            Me.amtField = value
        End Set
    End Property
    
    Public Property pay() As Double
        Get
            Return Me.payField
        End Get
        Set
            Me.payField = value
        End Set
    End Property
    
    Public Property avg() As Double
        Get
            Return Me.avgField
        End Get
        Set
            Me.avgField = value
        End Set
    End Property
    
    Public Property trx() As DateSummaryinfo()
        Get
            Return Me.trxField
        End Get
        Set
            Me.trxField = value
        End Set
    End Property
End Class

''' <summary>
''' Row type with a Long lid, a String ven, six Double fields and four Integer fields. No
''' constructor is declared, so VB supplies the public parameterless one that XmlSerializer needs;
''' adding a constructor with parameters removes it unless a parameterless one is also written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class venuestatusinfo
    
    ''' <summary>
    ''' Long maps to xsd:long, a 64-bit range up to 9223372036854775807. Converting it with CInt
    ''' throws OverflowException for values above 2147483647, because VB checks integer overflow by
    ''' default.
    ''' </summary>
    Private lidField As Long
    
    Private venField As String
    
    ''' <summary>
    ''' bal is a Double here but a String in transactioninfo, so moving a value between the two
    ''' needs an explicit conversion, with that conversion's culture rules.
    ''' </summary>
    Private balField As Double
    
    Private cshField As Double
    
    Private totField As Double
    
    Private cntField As Integer
    
    Private actField As Double
    
    Private cnaField As Integer
    
    Private resField As Double
    
    Private cnrField As Integer
    
    Private sldField As Double
    
    Private cnsField As Integer
    
    Public Property lid() As Long
        Get
            Return Me.lidField
        End Get
        Set
            Me.lidField = value
        End Set
    End Property
    
    Public Property ven() As String
        Get
            Return Me.venField
        End Get
        Set
            Me.venField = value
        End Set
    End Property
    
    Public Property bal() As Double
        Get
            Return Me.balField
        End Get
        Set
            Me.balField = value
        End Set
    End Property
    
    Public Property csh() As Double
        Get
            Return Me.cshField
        End Get
        Set
            Me.cshField = value
        End Set
    End Property
    
    Public Property tot() As Double
        Get
            Return Me.totField
        End Get
        Set
            Me.totField = value
        End Set
    End Property
    
    Public Property cnt() As Integer
        Get
            Return Me.cntField
        End Get
        Set
            Me.cntField = value
        End Set
    End Property
    
    Public Property act() As Double
        Get
            Return Me.actField
        End Get
        Set
            Me.actField = value
        End Set
    End Property
    
    Public Property cna() As Integer
        Get
            Return Me.cnaField
        End Get
        Set
            Me.cnaField = value
        End Set
    End Property
    
    Public Property res() As Double
        Get
            Return Me.resField
        End Get
        Set
            Me.resField = value
        End Set
    End Property
    
    Public Property cnr() As Integer
        Get
            Return Me.cnrField
        End Get
        Set
            Me.cnrField = value
        End Set
    End Property
    
    Public Property sld() As Double
        Get
            Return Me.sldField
        End Get
        Set
            Me.sldField = value
        End Set
    End Property
    
    Public Property cns() As Integer
        Get
            Return Me.cnsField
        End Get
        Set
            Me.cnsField = value
        End Set
    End Property
End Class

''' <summary>
''' Container with String header values exm, cmy, org and grp, an Integer nvn, and a ven array of
''' venuestatusinfo rows. nvn is stored separately from the array's length, and nothing here keeps
''' the two equal.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class VenueStatus
    
    Private exmField As String
    
    Private cmyField As String
    
    Private orgField As String
    
    Private grpField As String
    
    Private nvnField As Integer
    
    ''' <summary>
    ''' Written as a ven wrapper with one venuestatusinfo child per row. When the element is absent
    ''' on read the field stays Nothing, so readers must handle that case.
    ''' </summary>
    Private venField() As venuestatusinfo
    
    Public Property exm() As String
        Get
            Return Me.exmField
        End Get
        Set
            Me.exmField = value
        End Set
    End Property
    
    Public Property cmy() As String
        Get
            Return Me.cmyField
        End Get
        Set
            Me.cmyField = value
        End Set
    End Property
    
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
    
    Public Property nvn() As Integer
        Get
            Return Me.nvnField
        End Get
        Set
            Me.nvnField = value
        End Set
    End Property
    
    Public Property ven() As venuestatusinfo()
        Get
            Return Me.venField
        End Get
        Set
            Me.venField = value
        End Set
    End Property
End Class

''' <summary>
''' Container whose header values exm, cmy, org, grp, ven and lid reappear as fields on each
''' transactioninfo row. The header and row copies are independent, so nothing here ensures a row's
''' lid matches the container's.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class Transactions
    
    Private exmField As String
    
    Private cmyField As String
    
    Private orgField As String
    
    Private grpField As String
    
    Private venField As String
    
    Private lidField As Long
    
    ''' <summary>
    ''' ntx is held apart from trx and is written as given, even when it differs from trx.Length.
    ''' </summary>
    Private ntxField As Integer
    
    ''' <summary>
    ''' transactioninfo is declared later in the file. VB resolves types across the namespace
    ''' regardless of declaration order, so this forward reference needs nothing special.
    ''' </summary>
    Private trxField() As transactioninfo
    
    Public Property exm() As String
        Get
            Return Me.exmField
        End Get
        Set
            Me.exmField = value
        End Set
    End Property
    
    Public Property cmy() As String
        Get
            Return Me.cmyField
        End Get
        Set
            Me.cmyField = value
        End Set
    End Property
    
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
    
    Public Property ven() As String
        Get
            Return Me.venField
        End Get
        Set
            Me.venField = value
        End Set
    End Property
    
    Public Property lid() As Long
        Get
            Return Me.lidField
        End Get
        Set
            Me.lidField = value
        End Set
    End Property
    
    Public Property ntx() As Integer
        Get
            Return Me.ntxField
        End Get
        Set
            Me.ntxField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the stored array itself, like DayReport's array properties. A Nothing value here
    ''' produces no trx element at all.
    ''' </summary>
    Public Property trx() As transactioninfo()
        Get
            Return Me.trxField
        End Get
        Set
            Me.trxField = value
        End Set
    End Property
End Class

''' <summary>
''' The widest row type, with thirty fields of String, Long, Integer, Single and Double. Its tid,
''' tps and spt are Strings that share names with the keys of tidinfo, tpsinfo and sptinfo, but no
''' code here links a row to those types. Any conversion between these classes must be written
''' explicitly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class transactioninfo
    
    Private exmField As String
    
    Private cmyField As String
    
    Private orgField As String
    
    Private grpField As String
    
    Private lidField As Long
    
    Private venField As String
    
    Private tidField As String
    
    Private trkField As String
    
    Private serField As String
    
    ''' <summary>
    ''' dat, cdt and ctm are Strings, so the serializer passes their text through unchanged. Any
    ''' parsing, with its format and culture rules, falls to the caller.
    ''' </summary>
    Private datField As String
    
    Private btmField As String
    
    Private sigField As String
    
    Private racField As Integer
    
    ''' <summary>
    ''' Single keeps only about seven significant digits. Combining it with a Double widens it first
    ''' but cannot restore digits already lost when it was stored.
    ''' </summary>
    Private exrField As Single
    
    Private dolField As Double
    
    Private tpsField As String
    
    Private boxField As String
    
    Private txtField As String
    
    Private amtField As Double
    
    Private payField As Double
    
    Private rfdField As Double
    
    Private cdtField As String
    
    Private ctmField As String
    
    Private stsField As String
    
    ''' <summary>
    ''' flg is a plain Integer with no enum type attached, so any Integer value is stored and
    ''' written without a check.
    ''' </summary>
    Private flgField As Integer
    
    Private sptField As String
    
    ''' <summary>
    ''' ldx is a Long like lid. The two are stored separately, and no code here relates them.
    ''' </summary>
    Private ldxField As Long
    
    Private vnsField As String
    
    Private cntField As Integer
    
    ''' <summary>
    ''' Being a String, bal is left out of the XML when it is Nothing. The Double bal of
    ''' venuestatusinfo, by contrast, is always written, even when it is 0.
    ''' </summary>
    Private balField As String
    
    ''' <summary>
    ''' XmlSerializer handles only public properties that have both Get and Set. Making this setter
    ''' non-public would drop exm from the XML without any error.
    ''' </summary>
    Public Property exm() As String
        Get
            Return Me.exmField
        End Get
        Set
            Me.exmField = value
        End Set
    End Property
    
    Public Property cmy() As String
        Get
            Return Me.cmyField
        End Get
        Set
            Me.cmyField = value
        End Set
    End Property
    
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
    
    Public Property lid() As Long
        Get
            Return Me.lidField
        End Get
        Set
            Me.lidField = value
        End Set
    End Property
    
    Public Property ven() As String
        Get
            Return Me.venField
        End Get
        Set
            Me.venField = value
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
    
    Public Property trk() As String
        Get
            Return Me.trkField
        End Get
        Set
            Me.trkField = value
        End Set
    End Property
    
    Public Property ser() As String
        Get
            Return Me.serField
        End Get
        Set
            Me.serField = value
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
    
    Public Property btm() As String
        Get
            Return Me.btmField
        End Get
        Set
            Me.btmField = value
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
    
    Public Property rac() As Integer
        Get
            Return Me.racField
        End Get
        Set
            Me.racField = value
        End Set
    End Property
    
    Public Property exr() As Single
        Get
            Return Me.exrField
        End Get
        Set
            Me.exrField = value
        End Set
    End Property
    
    Public Property dol() As Double
        Get
            Return Me.dolField
        End Get
        Set
            Me.dolField = value
        End Set
    End Property
    
    Public Property tps() As String
        Get
            Return Me.tpsField
        End Get
        Set
            Me.tpsField = value
        End Set
    End Property
    
    Public Property box() As String
        Get
            Return Me.boxField
        End Get
        Set
            Me.boxField = value
        End Set
    End Property
    
    Public Property txt() As String
        Get
            Return Me.txtField
        End Get
        Set
            Me.txtField = value
        End Set
    End Property
    
    Public Property amt() As Double
        Get
            Return Me.amtField
        End Get
        Set
            Me.amtField = value
        End Set
    End Property
    
    Public Property pay() As Double
        Get
            Return Me.payField
        End Get
        Set
            Me.payField = value
        End Set
    End Property
    
    Public Property rfd() As Double
        Get
            Return Me.rfdField
        End Get
        Set
            Me.rfdField = value
        End Set
    End Property
    
    Public Property cdt() As String
        Get
            Return Me.cdtField
        End Get
        Set
            Me.cdtField = value
        End Set
    End Property
    
    Public Property ctm() As String
        Get
            Return Me.ctmField
        End Get
        Set
            Me.ctmField = value
        End Set
    End Property
    
    Public Property sts() As String
        Get
            Return Me.stsField
        End Get
        Set
            Me.stsField = value
        End Set
    End Property
    
    Public Property flg() As Integer
        Get
            Return Me.flgField
        End Get
        Set
            Me.flgField = value
        End Set
    End Property
    
    Public Property spt() As String
        Get
            Return Me.sptField
        End Get
        Set
            Me.sptField = value
        End Set
    End Property
    
    Public Property ldx() As Long
        Get
            Return Me.ldxField
        End Get
        Set
            Me.ldxField = value
        End Set
    End Property
    
    Public Property vns() As String
        Get
            Return Me.vnsField
        End Get
        Set
            Me.vnsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' cnt on a single row is an ordinary Integer. Nothing here relates it to the ntx of a
    ''' containing Transactions or counts anything itself.
    ''' </summary>
    Public Property cnt() As Integer
        Get
            Return Me.cntField
        End Get
        Set
            Me.cntField = value
        End Set
    End Property
    
    Public Property bal() As String
        Get
            Return Me.balField
        End Get
        Set
            Me.balField = value
        End Set
    End Property
End Class

End Namespace
