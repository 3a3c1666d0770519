' Holds plain data classes that XmlSerializer maps to and from XML in one fixed namespace: each
' public property becomes an element of the same name and is read and written through a private
' backing field, with no logic in between. Container classes pair a String exm, and usually an
' Integer count, with an array of a lowercase item class, such as RaceResult with raceresultinfo
' or TrkMap with trkmapinfo; the rest are flat records. No state is shared between instances and
' no call order is needed: the serializer or a caller creates an instance through the implicit
' parameterless constructor, sets properties, and reads them back. Nothing here checks that a
' count matches the length of the array beside it, or that strings follow any format.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA

    ''' <summary>
    ''' Flat record of mostly String members, plus an array of Runnerinfo items. XmlType puts its
    ''' XML type in the service namespace, so elements in any other namespace are ignored on reading
    ''' and their properties keep their defaults. DebuggerStepThrough makes the debugger step over
    ''' these accessors instead of into them. DesignerCategory("code") makes the designer open the
    ''' file as code. Adding a constructor that takes parameters, without also declaring a
    ''' parameterless one, would stop XmlSerializer from creating instances.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class RaceProgram

        ''' <summary>
        ''' SerializableAttribute lets runtime formatters such as BinaryFormatter copy the private
        ''' backing fields. Renaming a field such as exmField therefore changes that stored shape,
        ''' even though the XML, which follows the property names, stays the same.
        ''' </summary>
        Private exmField As String

        Private tidField As String

        Private trkField As String

        Private natField As String

        Private datField As String

        Private sigField As String

        ''' <summary>
        ''' Integer fields start at 0 and keep 0 when the element is missing, so callers cannot tell
        ''' a missing rac from a rac sent as 0. No racSpecified companion property exists to tell
        ''' the two cases apart.
        ''' </summary>
        Private racField As Integer

        Private ptmField As String

        Private prsField As String

        Private grdField As String

        Private dstField As String

        ''' <summary>
        ''' Text that is not a whole number within Int32 range, such as "12.5" or "3000000000"
        ''' (above 2147483647), makes the whole deserialization throw rather than leaving mxr at 0.
        ''' </summary>
        Private mxrField As Integer

        Private znhField As String

        Private znaField As String

        Private znbField As String

        Private znfField As String

        ''' <summary>
        ''' se1 to se4 are four separate sibling elements rather than an array. A fifth value would
        ''' need its own field and property; it cannot simply be appended.
        ''' </summary>
        Private se1Field As String

        Private se2Field As String

        Private se3Field As String

        Private se4Field As String

        Private rdgField As String

        Private rtmField As String

        ''' <summary>
        ''' Kept as text with no parsing, so whatever the service sends, well formed or not, is
        ''' stored unchanged. An empty element yields an empty string, while a missing element
        ''' leaves Nothing.
        ''' </summary>
        Private rdtField As String

        Private sdgField As String

        Private stmField As String

        Private sdtField As String

        ''' <summary>
        ''' Starts as Nothing and stays Nothing when the reply carries no run element. Callers must
        ''' test for Nothing before reading Length or looping.
        ''' </summary>
        Private runField() As Runnerinfo

        ''' <summary>
        ''' Each property name is the XML element name. Renaming exm would stop it binding to the
        ''' element the service sends, and the value would then silently stay Nothing.
        ''' </summary>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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

        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set
                Me.natField = value
            End Set
        End Property

        ''' <summary>
        ''' No conversion to a date type happens here. Comparing two dat values compares strings, so
        ''' their order depends entirely on the text layout the service chooses.
        ''' </summary>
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
        ''' The same name and Integer type appear as rac on raceresultinfo, FilePath, Runners and
        ''' raceinfo, so a value can be copied across with a plain assignment.
        ''' </summary>
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property

        Public Property ptm() As String
            Get
                Return Me.ptmField
            End Get
            Set
                Me.ptmField = value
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

        Public Property mxr() As Integer
            Get
                Return Me.mxrField
            End Get
            Set
                Me.mxrField = value
            End Set
        End Property

        Public Property znh() As String
            Get
                Return Me.znhField
            End Get
            Set
                Me.znhField = value
            End Set
        End Property

        Public Property zna() As String
            Get
                Return Me.znaField
            End Get
            Set
                Me.znaField = value
            End Set
        End Property

        Public Property znb() As String
            Get
                Return Me.znbField
            End Get
            Set
                Me.znbField = value
            End Set
        End Property

        Public Property znf() As String
            Get
                Return Me.znfField
            End Get
            Set
                Me.znfField = value
            End Set
        End Property

        Public Property se1() As String
            Get
                Return Me.se1Field
            End Get
            Set
                Me.se1Field = value
            End Set
        End Property

        Public Property se2() As String
            Get
                Return Me.se2Field
            End Get
            Set
                Me.se2Field = value
            End Set
        End Property

        Public Property se3() As String
            Get
                Return Me.se3Field
            End Get
            Set
                Me.se3Field = value
            End Set
        End Property

        Public Property se4() As String
            Get
                Return Me.se4Field
            End Get
            Set
                Me.se4Field = value
            End Set
        End Property

        Public Property rdg() As String
            Get
                Return Me.rdgField
            End Get
            Set
                Me.rdgField = value
            End Set
        End Property

        Public Property rtm() As String
            Get
                Return Me.rtmField
            End Get
            Set
                Me.rtmField = value
            End Set
        End Property

        Public Property rdt() As String
            Get
                Return Me.rdtField
            End Get
            Set
                Me.rdtField = value
            End Set
        End Property

        Public Property sdg() As String
            Get
                Return Me.sdgField
            End Get
            Set
                Me.sdgField = value
            End Set
        End Property

        Public Property stm() As String
            Get
                Return Me.stmField
            End Get
            Set
                Me.stmField = value
            End Set
        End Property

        Public Property sdt() As String
            Get
                Return Me.sdtField
            End Get
            Set
                Me.sdtField = value
            End Set
        End Property

        ''' <summary>
        ''' No XmlArrayItem attribute renames the items, so the XML shape is a run element wrapping
        ''' one Runnerinfo element per item. The getter returns the stored array itself, not a copy,
        ''' so changing an element through it changes this object.
        ''' </summary>
        Public Property run() As Runnerinfo()
            Get
                Return Me.runField
            End Get
            Set
                Me.runField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type of RaceResult.res. Inside that array each entry is written and read as an element
    ''' named raceresultinfo, after this class name. Renaming the class therefore changes the
    ''' element name the XML must carry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class raceresultinfo

        ''' <summary>
        ''' srt, rac and fin are the only Integer members. Every other value, including win, plc,
        ''' shw and pay, is kept as text, so any arithmetic on them needs an explicit conversion by
        ''' the caller.
        ''' </summary>
        Private srtField As Integer

        Private datField As String

        Private tidField As String

        Private racField As Integer

        Private sigField As String

        Private sptField As String

        Private trkField As String

        Private tpsField As String

        Private tplField As String

        Private dolField As String

        Private txtField As String

        Private namField As String

        Private finField As Integer

        Private winField As String

        Private plcField As String

        Private shwField As String

        Private payField As String

        ''' <summary>
        ''' The serializer writes elements in property declaration order. Moving a property changes
        ''' the element order in any XML this class produces.
        ''' </summary>
        Public Property srt() As Integer
            Get
                Return Me.srtField
            End Get
            Set
                Me.srtField = value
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

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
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

        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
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

        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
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

        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
            End Set
        End Property

        Public Property dol() As String
            Get
                Return Me.dolField
            End Get
            Set
                Me.dolField = value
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

        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property

        ''' <summary>
        ''' As with srt and rac, a missing fin element reads as 0. Sorting results by fin puts such
        ''' rows first.
        ''' </summary>
        Public Property fin() As Integer
            Get
                Return Me.finField
            End Get
            Set
                Me.finField = value
            End Set
        End Property

        Public Property win() As String
            Get
                Return Me.winField
            End Get
            Set
                Me.winField = value
            End Set
        End Property

        Public Property plc() As String
            Get
                Return Me.plcField
            End Get
            Set
                Me.plcField = value
            End Set
        End Property

        Public Property shw() As String
            Get
                Return Me.shwField
            End Get
            Set
                Me.shwField = value
            End Set
        End Property

        ''' <summary>
        ''' Because pay is a String, a value such as "12.40" keeps its trailing zero. A Double round
        ''' trip would write it back as 12.4.
        ''' </summary>
        Public Property pay() As String
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Container for a list of raceresultinfo entries, alongside exm and a count nre. The count and
    ''' the array are independent properties: an nre of 5 with a res of 3 items is kept exactly as
    ''' given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class RaceResult

        Private exmField As String

        ''' <summary>
        ''' Nothing ties nre to res.Length. Loops should be bounded by the array itself, for example
        ''' For i = 0 To res.Length - 1, not by nre.
        ''' </summary>
        Private nreField As Integer

        Private resField() As raceresultinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property nre() As Integer
            Get
                Return Me.nreField
            End Get
            Set
                Me.nreField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting res replaces the reference only. Assigning Nothing clears the list, and the
        ''' serializer then writes no res element at all.
        ''' </summary>
        Public Property res() As raceresultinfo()
            Get
                Return Me.resField
            End Get
            Set
                Me.resField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Flat record of String members plus one Integer, rac; it holds no array. It shares element
    ''' names such as trk, nat, tid, tcd, sig and spt with other classes here, all with the same
    ''' String type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class FilePath

        Private exmField As String

        Private trkField As String

        Private natField As String

        Private tidField As String

        Private tcdField As String

        ''' <summary>
        ''' dat and yer are separate strings. Nothing here derives one from the other, so both must
        ''' be set on their own.
        ''' </summary>
        Private datField As String

        Private yerField As String

        Private sigField As String

        Private sptField As String

        Private racField As Integer

        ''' <summary>
        ''' pth is the last property, so the serializer writes it after rac. Its text is stored
        ''' exactly as received, with no check of its content.
        ''' </summary>
        Private pthField As String

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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

        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set
                Me.natField = value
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

        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set
                Me.tcdField = value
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

        Public Property yer() As String
            Get
                Return Me.yerField
            End Get
            Set
                Me.yerField = value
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

        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting rac here to a negative number is accepted; the only limit on any Integer member
        ''' is the Int32 range enforced while reading XML.
        ''' </summary>
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property

        Public Property pth() As String
            Get
                Return Me.pthField
            End Get
            Set
                Me.pthField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type of VideoList.vid. Every member is a String, so each value survives a round trip as
    ''' exact text, and none falls back to 0 when missing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class videolistinfo

        Private tidField As String

        Private tcdField As String

        Private trkField As String

        Private sptField As String

        Private sigField As String

        Private vidField As String

        Private repField As String

        ''' <summary>
        ''' url is plain text and is not parsed into System.Uri here. A malformed value is stored
        ''' without error and only fails where a caller converts it.
        ''' </summary>
        Private urlField As String

        Private srcField As String

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property

        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set
                Me.tcdField = value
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

        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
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
        ''' This vid shares its element name with the array property on VideoList. Nesting keeps
        ''' them apart: VideoList's vid element wraps videolistinfo elements, each of which contains
        ''' its own vid text element.
        ''' </summary>
        Public Property vid() As String
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property

        Public Property rep() As String
            Get
                Return Me.repField
            End Get
            Set
                Me.repField = value
            End Set
        End Property

        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property

        Public Property src() As String
            Get
                Return Me.srcField
            End Get
            Set
                Me.srcField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Container pairing exm and the count nvid with an array of videolistinfo items. Its structure
    ''' matches RaceResult, but its item type and member names differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class VideoList

        Private exmField As String

        ''' <summary>
        ''' Independent of vid.Length. A caller that trusts nvid over the array risks an
        ''' IndexOutOfRangeException when the two disagree.
        ''' </summary>
        Private nvidField As Integer

        Private vidField() As videolistinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property nvid() As Integer
            Get
                Return Me.nvidField
            End Get
            Set
                Me.nvidField = value
            End Set
        End Property

        ''' <summary>
        ''' With no XmlArrayItem attribute, each item is written as a videolistinfo element inside
        ''' vid. A vid of Nothing is omitted from the output.
        ''' </summary>
        Public Property vid() As videolistinfo()
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Small record of exm, an Integer job and two strings, tx1 and tx2. Terminal and Tracks have
    ''' all four members with the same names and types, so values can be copied between them member
    ''' by member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class JobInfo

        Private exmField As String

        ''' <summary>
        ''' Reads 0 when the job element is absent. With no jobSpecified companion, that case looks
        ''' the same as a job explicitly set to 0.
        ''' </summary>
        Private jobField As Integer

        Private tx1Field As String

        Private tx2Field As String

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property job() As Integer
            Get
                Return Me.jobField
            End Get
            Set
                Me.jobField = value
            End Set
        End Property

        Public Property tx1() As String
            Get
                Return Me.tx1Field
            End Get
            Set
                Me.tx1Field = value
            End Set
        End Property

        Public Property tx2() As String
            Get
                Return Me.tx2Field
            End Get
            Set
                Me.tx2Field = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type of Pools.pl, with two String members. tps and tpl also appear as strings on
    ''' raceresultinfo, so a value can be assigned across directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class poolsinfo

        Private tpsField As String

        Private tplField As String

        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
            End Set
        End Property

        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Container of exm, the count nps and an array of poolsinfo. The count is not derived from the
    ''' array, and the array is not sized from the count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class Pools

        Private exmField As String

        ''' <summary>
        ''' Stays 0 when missing, even if pl holds items. Checking pl for Nothing and its Length
        ''' gives the actual number held.
        ''' </summary>
        Private npsField As Integer

        Private plField() As poolsinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property nps() As Integer
            Get
                Return Me.npsField
            End Get
            Set
                Me.npsField = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike most containers here, the array property is named pl, so the wrapping element is
        ''' pl and each item inside it is a poolsinfo element.
        ''' </summary>
        Public Property pl() As poolsinfo()
            Get
                Return Me.plField
            End Get
            Set
                Me.plField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The widest flat record: strings, Doubles, a Long, a Single array and Integers, with no
    ''' nested class. Reading fails as a whole if any numeric element holds text that cannot be
    ''' parsed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class Terminal

        ''' <summary>
        ''' exm, dat, rep, tvc, hlp and tot match AxsCtl's members of the same names, all Strings.
        ''' An AxsCtl can therefore be filled from a Terminal with plain assignments.
        ''' </summary>
        Private exmField As String

        Private datField As String

        Private repField As String

        Private tvcField As String

        Private hlpField As String

        Private totField As String

        Private hubField As String

        Private cmyField As String

        Private sysField As String

        Private webField As String

        Private navField As String

        Private pwdField As String

        Private excField As String

        ''' <summary>
        ''' Double values are read and written with invariant culture through XmlConvert. For
        ''' example, 1234.5 appears as 1234.5 even on a machine whose culture uses a comma as the
        ''' decimal separator.
        ''' </summary>
        Private exrField As Double

        Private extField As String

        Private exoField As Double

        Private exyField As String

        Private exxField As Double

        ''' <summary>
        ''' Array of Single. With no XmlArrayItem attribute, each value is written as a child
        ''' element named float inside uv, so three values produce three float elements.
        ''' </summary>
        Private uvField() As Single

        ''' <summary>
        ''' The only 64-bit integer in these classes. Values up to 9223372036854775807 fit here,
        ''' where an Integer member would fail above 2147483647.
        ''' </summary>
        Private lidField As Long

        Private orgField As String

        Private grpField As String

        Private venField As String

        Private typField As String

        ''' <summary>
        ''' bal is a Double here, while Tracks.bal is a String. Copying between them needs an
        ''' explicit conversion, for example Double.Parse with CultureInfo.InvariantCulture, to
        ''' match the XML number format.
        ''' </summary>
        Private balField As Double

        ''' <summary>
        ''' Like bal and the other Doubles, this reads as 0 when missing. A Double can also hold
        ''' values such as NaN, which XmlConvert writes as the text NaN.
        ''' </summary>
        Private cshField As Double

        Private accField As String

        Private pinField As String

        Private jobField As Integer

        Private tx1Field As String

        Private tx2Field As String

        ''' <summary>
        ''' An Integer that reads as 0 when absent. Nothing in this class limits its range or checks
        ''' it against job.
        ''' </summary>
        Private flgField As Integer

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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

        Public Property rep() As String
            Get
                Return Me.repField
            End Get
            Set
                Me.repField = value
            End Set
        End Property

        Public Property tvc() As String
            Get
                Return Me.tvcField
            End Get
            Set
                Me.tvcField = value
            End Set
        End Property

        Public Property hlp() As String
            Get
                Return Me.hlpField
            End Get
            Set
                Me.hlpField = value
            End Set
        End Property

        Public Property tot() As String
            Get
                Return Me.totField
            End Get
            Set
                Me.totField = value
            End Set
        End Property

        Public Property hub() As String
            Get
                Return Me.hubField
            End Get
            Set
                Me.hubField = value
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

        Public Property sys() As String
            Get
                Return Me.sysField
            End Get
            Set
                Me.sysField = value
            End Set
        End Property

        Public Property web() As String
            Get
                Return Me.webField
            End Get
            Set
                Me.webField = value
            End Set
        End Property

        Public Property nav() As String
            Get
                Return Me.navField
            End Get
            Set
                Me.navField = value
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

        Public Property exc() As String
            Get
                Return Me.excField
            End Get
            Set
                Me.excField = value
            End Set
        End Property

        Public Property exr() As Double
            Get
                Return Me.exrField
            End Get
            Set
                Me.exrField = value
            End Set
        End Property

        Public Property ext() As String
            Get
                Return Me.extField
            End Get
            Set
                Me.extField = value
            End Set
        End Property

        Public Property exo() As Double
            Get
                Return Me.exoField
            End Get
            Set
                Me.exoField = value
            End Set
        End Property

        Public Property exy() As String
            Get
                Return Me.exyField
            End Get
            Set
                Me.exyField = value
            End Set
        End Property

        Public Property exx() As Double
            Get
                Return Me.exxField
            End Get
            Set
                Me.exxField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter hands out the stored array, so code that writes uv(0) changes this Terminal's
        ''' data. Call Clone on it first if a separate copy is needed.
        ''' </summary>
        Public Property uv() As Single()
            Get
                Return Me.uvField
            End Get
            Set
                Me.uvField = value
            End Set
        End Property

        ''' <summary>
        ''' Read and written as an xs:long value. Text with a fraction or thousands separators makes
        ''' deserialization throw.
        ''' </summary>
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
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

        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set
                Me.typField = value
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

        Public Property acc() As String
            Get
                Return Me.accField
            End Get
            Set
                Me.accField = value
            End Set
        End Property

        ''' <summary>
        ''' Stored and serialized like any other String member. No trimming or length check is
        ''' applied, so leading zeros in the text are kept.
        ''' </summary>
        Public Property pin() As String
            Get
                Return Me.pinField
            End Get
            Set
                Me.pinField = value
            End Set
        End Property

        Public Property job() As Integer
            Get
                Return Me.jobField
            End Get
            Set
                Me.jobField = value
            End Set
        End Property

        Public Property tx1() As String
            Get
                Return Me.tx1Field
            End Get
            Set
                Me.tx1Field = value
            End Set
        End Property

        Public Property tx2() As String
            Get
                Return Me.tx2Field
            End Get
            Set
                Me.tx2Field = value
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
    End Class

    ''' <summary>
    ''' Flat record with exm and tid, two Integers, crc and mtp, and four further strings. crc and
    ''' mtp also exist as Integers on tracksinfo, so they can be copied across directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class Tote

        Private exmField As String

        Private tidField As String

        ''' <summary>
        ''' Any Int32 text is accepted, including negatives such as "-5". Nothing here limits the
        ''' sign or the range beyond what Int32 parsing enforces.
        ''' </summary>
        Private crcField As Integer

        Private mtpField As Integer

        Private winField As String

        Private quiField As String

        Private exaField As String

        ''' <summary>
        ''' Like win, qui, exa and ptd, this is kept as text. An empty element yields "", which
        ''' differs from Nothing for a missing element.
        ''' </summary>
        Private dblField As String

        Private ptdField As String

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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

        Public Property crc() As Integer
            Get
                Return Me.crcField
            End Get
            Set
                Me.crcField = value
            End Set
        End Property

        Public Property mtp() As Integer
            Get
                Return Me.mtpField
            End Get
            Set
                Me.mtpField = value
            End Set
        End Property

        Public Property win() As String
            Get
                Return Me.winField
            End Get
            Set
                Me.winField = value
            End Set
        End Property

        Public Property qui() As String
            Get
                Return Me.quiField
            End Get
            Set
                Me.quiField = value
            End Set
        End Property

        Public Property exa() As String
            Get
                Return Me.exaField
            End Get
            Set
                Me.exaField = value
            End Set
        End Property

        Public Property dbl() As String
            Get
                Return Me.dblField
            End Get
            Set
                Me.dblField = value
            End Set
        End Property

        Public Property ptd() As String
            Get
                Return Me.ptdField
            End Get
            Set
                Me.ptdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type of Runners.run: an Integer pst and a String nam. pst reads 0 when missing, so a
    ''' row without pst cannot be told from one at 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class racrunnersinfo

        Private pstField As Integer

        Private namField As String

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
    End Class

    ''' <summary>
    ''' Container holding exm, tid, rac and mxr beside an array. Unlike RaceProgram, whose run array
    ''' is typed Runnerinfo, this run array holds racrunnersinfo items, so the two run properties
    ''' are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class Runners

        Private exmField As String

        Private tidField As String

        Private racField As Integer

        ''' <summary>
        ''' Independent of run.Length. An mxr of 8 with six run items is stored as given.
        ''' </summary>
        Private mxrField As Integer

        Private runField() As racrunnersinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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

        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property

        Public Property mxr() As Integer
            Get
                Return Me.mxrField
            End Get
            Set
                Me.mxrField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as a run element wrapping one racrunnersinfo element per item. The getter
        ''' returns the same array reference the setter stored.
        ''' </summary>
        Public Property run() As racrunnersinfo()
            Get
                Return Me.runField
            End Get
            Set
                Me.runField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type of Races.rac. Here run is a String and rac an Integer, while the same names carry
    ''' arrays on other classes, so code moving values between them must go by type as well as name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class raceinfo

        Private tidField As String

        Private datField As String

        Private sigField As String

        Private racField As Integer

        Private mxrField As Integer

        ''' <summary>
        ''' A String, unlike the run arrays on RaceProgram and Runners. Assigning one of those
        ''' arrays here does not compile under Option Strict.
        ''' </summary>
        Private runField As String

        Private namField As String

        Private scrField As String

        Private plsField As String

        Private pllField As String

        Private pmuField As String

        Private pmbField As String

        Private lgsField As String

        ''' <summary>
        ''' The last Integer member, written after lgs. Like mxr and rac, it reads 0 when its
        ''' element is absent.
        ''' </summary>
        Private rofField As Integer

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

        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property

        Public Property mxr() As Integer
            Get
                Return Me.mxrField
            End Get
            Set
                Me.mxrField = value
            End Set
        End Property

        Public Property run() As String
            Get
                Return Me.runField
            End Get
            Set
                Me.runField = value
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

        Public Property scr() As String
            Get
                Return Me.scrField
            End Get
            Set
                Me.scrField = value
            End Set
        End Property

        Public Property pls() As String
            Get
                Return Me.plsField
            End Get
            Set
                Me.plsField = value
            End Set
        End Property

        Public Property pll() As String
            Get
                Return Me.pllField
            End Get
            Set
                Me.pllField = value
            End Set
        End Property

        Public Property pmu() As String
            Get
                Return Me.pmuField
            End Get
            Set
                Me.pmuField = value
            End Set
        End Property

        Public Property pmb() As String
            Get
                Return Me.pmbField
            End Get
            Set
                Me.pmbField = value
            End Set
        End Property

        Public Property lgs() As String
            Get
                Return Me.lgsField
            End Get
            Set
                Me.lgsField = value
            End Set
        End Property

        Public Property rof() As Integer
            Get
                Return Me.rofField
            End Get
            Set
                Me.rofField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Container of exm, the count nrs and an array of raceinfo. The array property is named rac,
    ''' which on the item type names an Integer instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class Races

        Private exmField As String

        ''' <summary>
        ''' Not derived from rac.Length, and the array is not sized from it. Both are set
        ''' independently by whoever fills the object.
        ''' </summary>
        Private nrsField As Integer

        Private racField() As raceinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set
                Me.nrsField = value
            End Set
        End Property

        ''' <summary>
        ''' Each raceinfo item also has its own rac property. In the XML, the rac element of Races
        ''' wraps raceinfo elements that each contain their own numeric rac element.
        ''' </summary>
        Public Property rac() As raceinfo()
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type of Tracks.trk. Its Integer members tdx, nrs, rcs, rce, crc, mtp, stp and dun each
    ''' read 0 when absent; dat, sig, nat, trk and spt are kept as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class tracksinfo

        Private tdxField As Integer

        Private tidField As String

        Private datField As String

        Private sigField As String

        Private natField As String

        Private trkField As String

        Private sptField As String

        ''' <summary>
        ''' Same name and type as Races.nrs, but set per track item. Nothing keeps the two equal.
        ''' </summary>
        Private nrsField As Integer

        ''' <summary>
        ''' rcs and rce are separate Integers. Nothing here requires rcs to be at most rce, so code
        ''' that builds a range from them should check the order itself.
        ''' </summary>
        Private rcsField As Integer

        Private rceField As Integer

        Private crcField As Integer

        Private mtpField As Integer

        Private stpField As Integer

        Private dunField As Integer

        Public Property tdx() As Integer
            Get
                Return Me.tdxField
            End Get
            Set
                Me.tdxField = value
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

        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set
                Me.natField = value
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

        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property

        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set
                Me.nrsField = value
            End Set
        End Property

        Public Property rcs() As Integer
            Get
                Return Me.rcsField
            End Get
            Set
                Me.rcsField = value
            End Set
        End Property

        Public Property rce() As Integer
            Get
                Return Me.rceField
            End Get
            Set
                Me.rceField = value
            End Set
        End Property

        Public Property crc() As Integer
            Get
                Return Me.crcField
            End Get
            Set
                Me.crcField = value
            End Set
        End Property

        Public Property mtp() As Integer
            Get
                Return Me.mtpField
            End Get
            Set
                Me.mtpField = value
            End Set
        End Property

        Public Property stp() As Integer
            Get
                Return Me.stpField
            End Get
            Set
                Me.stpField = value
            End Set
        End Property

        Public Property dun() As Integer
            Get
                Return Me.dunField
            End Get
            Set
                Me.dunField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Container of tracksinfo items that also carries bal, job, tx1 and tx2. Its job, tx1 and tx2
    ''' match JobInfo member for member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class Tracks

        Private exmField As String

        ''' <summary>
        ''' A String here but a Double on Terminal. Text such as "1,234.50" is stored unchanged, and
        ''' converting it later depends on the culture the caller uses.
        ''' </summary>
        Private balField As String

        Private jobField As Integer

        Private tx1Field As String

        Private tx2Field As String

        ''' <summary>
        ''' Independent of trk.Length. An nts of 0 can sit beside a populated trk array.
        ''' </summary>
        Private ntsField As Integer

        Private trkField() As tracksinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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

        Public Property job() As Integer
            Get
                Return Me.jobField
            End Get
            Set
                Me.jobField = value
            End Set
        End Property

        Public Property tx1() As String
            Get
                Return Me.tx1Field
            End Get
            Set
                Me.tx1Field = value
            End Set
        End Property

        Public Property tx2() As String
            Get
                Return Me.tx2Field
            End Get
            Set
                Me.tx2Field = value
            End Set
        End Property

        Public Property nts() As Integer
            Get
                Return Me.ntsField
            End Get
            Set
                Me.ntsField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as a trk element wrapping tracksinfo elements. A trk list holding trkmapinfo
        ''' elements would not fill this array, because the item element names differ.
        ''' </summary>
        Public Property trk() As tracksinfo()
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Flat record of seven String members. The first six match Terminal's exm, dat, rep, tvc, hlp
    ''' and tot, so data can move between the two types with plain assignments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class AxsCtl

        Private exmField As String

        Private datField As String

        Private repField As String

        Private tvcField As String

        Private hlpField As String

        Private totField As String

        ''' <summary>
        ''' pdf is the only member AxsCtl has beyond the six it shares with Terminal. It is written
        ''' last.
        ''' </summary>
        Private pdfField As String

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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

        Public Property rep() As String
            Get
                Return Me.repField
            End Get
            Set
                Me.repField = value
            End Set
        End Property

        Public Property tvc() As String
            Get
                Return Me.tvcField
            End Get
            Set
                Me.tvcField = value
            End Set
        End Property

        Public Property hlp() As String
            Get
                Return Me.hlpField
            End Get
            Set
                Me.hlpField = value
            End Set
        End Property

        Public Property tot() As String
            Get
                Return Me.totField
            End Get
            Set
                Me.totField = value
            End Set
        End Property

        Public Property pdf() As String
            Get
                Return Me.pdfField
            End Get
            Set
                Me.pdfField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type of TrkMap.trk: seven strings (tid, tcd, nat, trk, sig, spt, asp) followed by six
    ''' Integers. The serializer writes them in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class trkmapinfo

        Private tidField As String

        Private tcdField As String

        Private natField As String

        Private trkField As String

        Private sigField As String

        Private sptField As String

        Private aspField As String

        ''' <summary>
        ''' iom and the five Integers after it each read 0 when missing. Text outside Int32 range or
        ''' with a fraction makes the whole read throw.
        ''' </summary>
        Private iomField As Integer

        Private gtlField As Integer

        Private pleField As Integer

        Private codField As Integer

        Private pydField As Integer

        Private eotField As Integer

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property

        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set
                Me.tcdField = value
            End Set
        End Property

        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set
                Me.natField = value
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

        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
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

        Public Property asp() As String
            Get
                Return Me.aspField
            End Get
            Set
                Me.aspField = value
            End Set
        End Property

        Public Property iom() As Integer
            Get
                Return Me.iomField
            End Get
            Set
                Me.iomField = value
            End Set
        End Property

        Public Property gtl() As Integer
            Get
                Return Me.gtlField
            End Get
            Set
                Me.gtlField = value
            End Set
        End Property

        Public Property ple() As Integer
            Get
                Return Me.pleField
            End Get
            Set
                Me.pleField = value
            End Set
        End Property

        Public Property cod() As Integer
            Get
                Return Me.codField
            End Get
            Set
                Me.codField = value
            End Set
        End Property

        Public Property pyd() As Integer
            Get
                Return Me.pydField
            End Get
            Set
                Me.pydField = value
            End Set
        End Property

        Public Property eot() As Integer
            Get
                Return Me.eotField
            End Get
            Set
                Me.eotField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Shaped like Tracks in that its array is named trk and its count nts, but its items are
    ''' trkmapinfo. XML for one does not fill the other's array, because the inner element names
    ''' differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class TrkMap

        Private exmField As String

        ''' <summary>
        ''' Not tied to trk.Length. Code should bound its loops by the array and check it for
        ''' Nothing first.
        ''' </summary>
        Private ntsField As Integer

        Private trkField() As trkmapinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property nts() As Integer
            Get
                Return Me.ntsField
            End Get
            Set
                Me.ntsField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored trkmapinfo array itself. Sorting or editing it in place
        ''' changes this TrkMap's contents.
        ''' </summary>
        Public Property trk() As trkmapinfo()
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
    End Class

End Namespace
