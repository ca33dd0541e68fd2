' Holds plain data classes that XmlSerializer maps to and from XML. Every class stores each value
' in a private backing field behind a read/write property with no logic, so values pass through
' unchanged in both directions. The types nest in one tree: EventInfo.rac holds EventRaceInfo
' items, each EventRaceInfo.run holds EventRunnerinfo items, and each EventRunnerinfo.lin holds
' EventLineinfo items imported from another namespace. Each class that is not used as an array
' element carries a String exm; most of them pair it with one or more Integer fields and an array
' of a row class. No member shares state with another or needs calls in any order.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports EventLineinfo = DraviNia.BELSAVIK.EventLineinfo

Namespace EVVETIX

    ''' <summary>
    ''' The four attributes recur on every class. Serializable lets runtime serialization copy the
    ''' private fields, DebuggerStepThrough makes the debugger skip these accessors,
    ''' DesignerCategory("code") keeps the designer from opening the class, and XmlTypeAttribute
    ''' maps the type into the service namespace. With XmlSerializer each public property becomes a
    ''' child element with exactly the property's name, written in declaration order, so renaming or
    ''' reordering a property changes the XML. EventRunnerinfo is the element type of
    ''' EventRaceInfo.run and owns the lin array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class EventRunnerinfo

        ''' <summary>
        ''' Integer fields start at 0. If incoming XML lacks the element, the property still reads
        ''' 0, so stl = 0 after deserialization cannot tell a sent zero from an absent one.
        ''' </summary>
        Private stlField As Integer

        ''' <summary>
        ''' pst is an Integer like stl, so it is always written to XML, 0 included; unlike the
        ''' String fields, it cannot be left out by setting it to Nothing.
        ''' </summary>
        Private pstField As Integer

        ''' <summary>
        ''' String fields start as Nothing. XmlSerializer writes no element for Nothing but writes
        ''' an empty element for String.Empty, so the two come back differently: Nothing stays
        ''' Nothing and "" stays "".
        ''' </summary>
        Private namField As String

        Private tagField As String

        Private mlnField As String

        Private dlrField As String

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
        ''' pps, pp1, pp2 and pp3 are four independent strings rather than an array, as are gds,
        ''' gd1, gd2 and gd3 below; code that walks them must name each one, and adding a fifth
        ''' means a new field and property, which also changes the XML shape.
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
        ''' ctk, cyr, cyw, cyp, cys, cye and ptk, pyr, pyw, pyp, pys, pye form two sets of six
        ''' strings with matching suffixes; nothing in the class links the two sets or checks one
        ''' against the other.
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
        ''' age is held as a String like almost every value in this class, so any numeric content is
        ''' neither parsed nor range-checked here; a caller needing a number must convert it and
        ''' handle a Nothing or non-numeric value itself.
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

        Private imgField As String

        ''' <summary>
        ''' nln is stored next to the lin array but set on its own; the class never compares it with
        ''' lin.Length, so nln = 3 with a two-element lin serializes both values as given.
        ''' </summary>
        Private nlnField As Integer

        ''' <summary>
        ''' Nothing until assigned, so a loop over lin needs a Nothing check before reading Length
        ''' or indexing.
        ''' </summary>
        Private linField() As EventLineinfo

        ''' <summary>
        ''' Every property in the file has this shape: Get returns the backing field and Set stores
        ''' value with no validation, conversion or change notification. Any range or format rule
        ''' must therefore be enforced by the caller that sets the value.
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

        ''' <summary>
        ''' Setting nam to Nothing drops its element from serialized output altogether, while
        ''' setting it to an empty string keeps an empty element; code reading nam back should
        ''' expect either.
        ''' </summary>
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

        Public Property img() As String
            Get
                Return Me.imgField
            End Get
            Set
                Me.imgField = value
            End Set
        End Property

        Public Property nln() As Integer
            Get
                Return Me.nlnField
            End Get
            Set
                Me.nlnField = value
            End Set
        End Property

        ''' <summary>
        ''' Get returns the stored array reference, not a copy, so writing an element through the
        ''' returned array changes this object's data, and two objects given the same array share
        ''' it.
        ''' </summary>
        Public Property lin() As EventLineinfo()
            Get
                Return Me.linField
            End Get
            Set
                Me.linField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The middle level of the event tree: EventInfo.rac holds these, and each one carries its
    ''' runners in run. Its Integer rac and mxr are value types, so they always appear in serialized
    ''' output, while each String is omitted whenever it is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class EventRaceInfo

        ''' <summary>
        ''' This rac is an Integer, whereas EventInfo.rac, one level up, is the array of
        ''' EventRaceInfo; code navigating the tree must keep the two apart despite the shared name.
        ''' </summary>
        Private racField As Integer

        Private ptmField As String

        Private prsField As String

        Private grdField As String

        Private dstField As String

        ''' <summary>
        ''' mxr and the length of run are stored separately; for example, mxr = 8 with six runners
        ''' serializes exactly that way, since no property checks one against the other.
        ''' </summary>
        Private mxrField As Integer

        ''' <summary>
        ''' znh, zna, znb and znf, and likewise se1 to se4 below, are separate strings rather than
        ''' arrays, so adding another means a new field and property and a new element in the XML.
        ''' </summary>
        Private znhField As String

        Private znaField As String

        Private znbField As String

        Private znfField As String

        Private se1Field As String

        Private se2Field As String

        Private se3Field As String

        Private se4Field As String

        ''' <summary>
        ''' rdg, rtm and rdt, and sdg, stm and sdt below, form two parallel groups of three strings;
        ''' any parsing of their contents happens outside this class.
        ''' </summary>
        Private rdgField As String

        Private rtmField As String

        Private rdtField As String

        Private sdgField As String

        Private stmField As String

        ''' <summary>
        ''' sdt is a String here but a Date in Voucher, so a value copied between the two needs
        ''' explicit parsing or formatting.
        ''' </summary>
        Private sdtField As String

        ''' <summary>
        ''' Nothing until assigned; elements are EventRunnerinfo objects, each with its own possibly
        ''' Nothing lin array, so walking the tree needs a Nothing check at each level.
        ''' </summary>
        Private runField() As EventRunnerinfo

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
        ''' Returns the live array reference, so replacing or editing runners through it changes
        ''' this race directly; assigning a new array replaces the old one and does not merge the
        ''' two.
        ''' </summary>
        Public Property run() As EventRunnerinfo()
            Get
                Return Me.runField
            End Get
            Set
                Me.runField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The root of the event tree, holding races in rac, each with runners, each with lines. nrs,
    ''' rcs and rce are Integers stored beside rac, and none is derived from rac's length, so the
    ''' caller that fills the object sets them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class EventInfo

        ''' <summary>
        ''' exm is a String carried by every top-level class in this namespace (EventInfo,
        ''' RaceResult, VideoList, JobInfo, BetsReport, BetsPaidReport, PoolsReport, Pools,
        ''' poolTotals and Voucher) but by none of the row types held in their arrays.
        ''' </summary>
        Private exmField As String

        Private tidField As String

        Private trkField As String

        Private natField As String

        ''' <summary>
        ''' dat is a String in every class that has it, so no date parsing or time-zone handling
        ''' happens here; comparing two dat values compares text.
        ''' </summary>
        Private datField As String

        Private sigField As String

        Private sptField As String

        ''' <summary>
        ''' nrs, rcs and rce are value types, so all three are written even when left at 0; a reader
        ''' cannot use their presence in the XML to tell whether they were set.
        ''' </summary>
        Private nrsField As Integer

        Private rcsField As Integer

        Private rceField As Integer

        Private racField() As EventRaceInfo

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

        ''' <summary>
        ''' Shares its name with the Integer rac of EventRaceInfo, RaceResult, raceresultinfo and
        ''' poolsReportInfo and with the String rac of betsReportInfo and poolTotals; here it is the
        ''' array of races, so code moving values between these classes must convert by type.
        ''' </summary>
        Public Property rac() As EventRaceInfo()
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The row type for RaceResult.res. Unlike EventRaceInfo it is flat, with no nested array, and
    ''' it repeats tid, trk, sig, spt and dat as its own strings rather than pointing at an
    ''' EventInfo, so those values are copied per row.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class raceresultinfo

        ''' <summary>
        ''' srt and rac are Integers and are always written; with srt left unset, every row carries
        ''' srt = 0, so any ordering by srt groups unset rows together at that value.
        ''' </summary>
        Private srtField As Integer

        Private datField As String

        Private tidField As String

        Private tcdField As String

        Private racField As Integer

        Private sigField As String

        Private sptField As String

        Private trkField As String

        ''' <summary>
        ''' tps and tpl also appear in poolsinfo, tpl in poolsReportInfo and tps in pTotals, all as
        ''' strings here except where noted there; matching rows across those classes compares these
        ''' strings as text.
        ''' </summary>
        Private tpsField As String

        Private tplField As String

        Private dolField As String

        Private txtField As String

        Private namField As String

        Private imgField As String

        ''' <summary>
        ''' fin is an Integer here but a String in pTotals, and pay below is a String here but a
        ''' Double in betsPaidReportInfo and Voucher; a value copied between them needs explicit
        ''' conversion.
        ''' </summary>
        Private finField As Integer

        Private winField As String

        Private plcField As String

        Private shwField As String

        ''' <summary>
        ''' Held as text, so a value such as "12.50" keeps whatever formatting the sender used; any
        ''' arithmetic on pay needs parsing first, with the culture chosen by the caller.
        ''' </summary>
        Private payField As String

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

        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set
                Me.tcdField = value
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

        Public Property img() As String
            Get
                Return Me.imgField
            End Get
            Set
                Me.imgField = value
            End Set
        End Property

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
    ''' A container of raceresultinfo rows in res. nre and rac are Integers stored beside res; nre
    ''' is not computed from res.Length, so for example nre = 5 with three rows stays 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class RaceResult

        Private exmField As String

        Private nreField As Integer

        Private racField As Integer

        ''' <summary>
        ''' Nothing until assigned; each element is a flat raceresultinfo, so one level of Nothing
        ''' checks covers the whole structure.
        ''' </summary>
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

        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property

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
    ''' The flat row type of VideoList.vid, holding nine strings and no numeric fields, so every
    ''' value arrives unparsed and an absent element leaves its property Nothing rather than empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class videolistinfo

        Private tidField As String

        Private tcdField As String

        Private trkField As String

        Private sptField As String

        Private sigField As String

        Private vidField As String

        Private repField As String

        ''' <summary>
        ''' Stored exactly as received with no Uri parsing here, so code that builds a Uri from url
        ''' must handle a parse failure at that point.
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
    ''' A container of videolistinfo rows. Its vid is the array, while videolistinfo.vid and
    ''' Voucher.vid are a String and a Long, so the same name means three types across the file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class VideoList

        Private exmField As String

        ''' <summary>
        ''' nvid is independent of vid.Length; a sender can report nvid = 0 while vid holds items,
        ''' and both serialize as given.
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
    ''' Stands alone with no array: exm plus job, tx1 and tx2, all strings, so a Nothing in any of
    ''' them is dropped from the XML and a reader sees Nothing back, not an empty string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class JobInfo

        Private exmField As String

        Private jobField As String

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

        Public Property job() As String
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
    ''' The row type of BetsReport.bets. stk is its only numeric field; amt, wnd, rfd, rac and the
    ''' rest are strings, so totals over amt need parsing while totals over stk do not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class betsReportInfo

        Private tidField As String

        Private datField As String

        Private chlField As String

        Private flxField As String

        Private qipField As String

        Private fcsField As String

        Private tcsField As String

        Private untField As String

        Private usrField As String

        ''' <summary>
        ''' Double is binary floating point, so a value such as 0.1 is held as the nearest binary
        ''' fraction; adding ten such stk values gives 0.9999999999999999 rather than 1, which
        ''' matters for equality tests on sums.
        ''' </summary>
        Private stkField As Double

        Private sysField As String

        Private typField As String

        Private bopField As String

        Private btsField As String

        Private wndField As String

        ''' <summary>
        ''' rac is a String here but an Integer in EventRaceInfo and raceresultinfo, so joining
        ''' these rows to race data requires converting one side.
        ''' </summary>
        Private racField As String

        Private amtField As String

        Private rfdField As String

        Private shpField As String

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

        Public Property chl() As String
            Get
                Return Me.chlField
            End Get
            Set
                Me.chlField = value
            End Set
        End Property

        Public Property flx() As String
            Get
                Return Me.flxField
            End Get
            Set
                Me.flxField = value
            End Set
        End Property

        Public Property qip() As String
            Get
                Return Me.qipField
            End Get
            Set
                Me.qipField = value
            End Set
        End Property

        Public Property fcs() As String
            Get
                Return Me.fcsField
            End Get
            Set
                Me.fcsField = value
            End Set
        End Property

        Public Property tcs() As String
            Get
                Return Me.tcsField
            End Get
            Set
                Me.tcsField = value
            End Set
        End Property

        Public Property unt() As String
            Get
                Return Me.untField
            End Get
            Set
                Me.untField = value
            End Set
        End Property

        Public Property usr() As String
            Get
                Return Me.usrField
            End Get
            Set
                Me.usrField = value
            End Set
        End Property

        Public Property stk() As Double
            Get
                Return Me.stkField
            End Get
            Set
                Me.stkField = value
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

        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set
                Me.typField = value
            End Set
        End Property

        Public Property bop() As String
            Get
                Return Me.bopField
            End Get
            Set
                Me.bopField = value
            End Set
        End Property

        Public Property bts() As String
            Get
                Return Me.btsField
            End Get
            Set
                Me.btsField = value
            End Set
        End Property

        Public Property wnd() As String
            Get
                Return Me.wndField
            End Get
            Set
                Me.wndField = value
            End Set
        End Property

        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property

        Public Property amt() As String
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property

        Public Property rfd() As String
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property

        Public Property shp() As String
            Get
                Return Me.shpField
            End Get
            Set
                Me.shpField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A container of betsReportInfo rows in bets; cnt is stored separately and never derived from
    ''' bets.Length, so with cnt = 10 and seven rows both values pass through as set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class BetsReport

        Private exmField As String

        Private cntField As Integer

        ''' <summary>
        ''' Nothing until assigned; the element name in XML comes from the property name bets, so
        ''' renaming the property breaks readers expecting that element.
        ''' </summary>
        Private betsField() As betsReportInfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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

        Public Property bets() As betsReportInfo()
            Get
                Return Me.betsField
            End Get
            Set
                Me.betsField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The row type of BetsPaidReport.betsPaid: three strings and one Double. pay here is a Double,
    ''' unlike the String pay of raceresultinfo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class betsPaidReportInfo

        Private serField As String

        Private cdtField As String

        Private ctmField As String

        ''' <summary>
        ''' A Double like Voucher.pay; the same binary-fraction caveat as stk applies when summing
        ''' paid amounts across rows.
        ''' </summary>
        Private payField As Double

        Public Property ser() As String
            Get
                Return Me.serField
            End Get
            Set
                Me.serField = value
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

        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Same container shape as BetsReport, with exm, a cnt not tied to the array length, and the
    ''' array itself, here of betsPaidReportInfo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class BetsPaidReport

        Private exmField As String

        Private cntField As Integer

        Private betsPaidField() As betsPaidReportInfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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

        Public Property betsPaid() As betsPaidReportInfo()
            Get
                Return Me.betsPaidField
            End Get
            Set
                Me.betsPaidField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The row type of PoolsReport.pools. rac, mtn and imp are Integers and are always written,
    ''' even at 0; tpl, dat, trk and mmm are strings and are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class poolsReportInfo

        Private tplField As String

        Private racField As Integer

        ''' <summary>
        ''' mtn and imp are plain Integers with no range check; a negative value such as -1 is
        ''' stored and serialized unchanged.
        ''' </summary>
        Private mtnField As Integer

        Private datField As String

        Private trkField As String

        Private impField As Integer

        Private mmmField As String

        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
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

        Public Property mtn() As Integer
            Get
                Return Me.mtnField
            End Get
            Set
                Me.mtnField = value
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

        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property

        Public Property imp() As Integer
            Get
                Return Me.impField
            End Get
            Set
                Me.impField = value
            End Set
        End Property

        Public Property mmm() As String
            Get
                Return Me.mmmField
            End Get
            Set
                Me.mmmField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A container of poolsReportInfo rows, with cnt kept separately from the array length like the
    ''' other report containers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class PoolsReport

        Private exmField As String

        Private cntField As Integer

        Private poolsField() As poolsReportInfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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

        Public Property pools() As poolsReportInfo()
            Get
                Return Me.poolsField
            End Get
            Set
                Me.poolsField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The smallest row type: two strings, tps and tpl, used as elements of Pools.pl; either may be
    ''' Nothing, and is then left out of the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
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
    ''' A container of poolsinfo rows in pl, with nps stored beside them and not computed from
    ''' pl.Length.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class Pools

        Private exmField As String

        Private npsField As Integer

        ''' <summary>
        ''' Nothing until assigned; each element is a poolsinfo with two strings, so a caller
        ''' building the array fills each element before assignment or the XML carries empty
        ''' entries.
        ''' </summary>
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
    ''' The row type of poolTotals.ptls. tot and net are independent Doubles; net is not computed
    ''' from tot here, so tot = 100 with net never set still reads net = 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class pTotals

        Private tpsField As String

        ''' <summary>
        ''' fin is a String here, unlike the Integer fin of raceresultinfo, so matching a pTotals
        ''' row to a result row by fin needs a conversion.
        ''' </summary>
        Private finField As String

        Private totField As Double

        Private netField As Double

        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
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

        Public Property tot() As Double
            Get
                Return Me.totField
            End Get
            Set
                Me.totField = value
            End Set
        End Property

        Public Property net() As Double
            Get
                Return Me.netField
            End Get
            Set
                Me.netField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A container of pTotals rows that also carries tid, trk, dat and rac as strings; rac being a
    ''' String here and an Integer in raceresultinfo means the two do not compare directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class poolTotals

        Private exmField As String

        Private tidField As String

        Private trkField As String

        Private datField As String

        Private racField As String

        ''' <summary>
        ''' npl is separate from ptls.Length; with npl = 4 and a three-element ptls both values
        ''' serialize unchanged.
        ''' </summary>
        Private nplField As Integer

        Private ptlsField() As pTotals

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

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property

        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property

        Public Property npl() As Integer
            Get
                Return Me.nplField
            End Get
            Set
                Me.nplField = value
            End Set
        End Property

        Public Property ptls() As pTotals()
            Get
                Return Me.ptlsField
            End Get
            Set
                Me.ptlsField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Stands alone with no array and more value types than any other class: Long ids, two Dates,
    ''' four Doubles and an Integer flag, all written to XML whether or not they were set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/")>  _
    Public Class Voucher

        Private exmField As String

        ''' <summary>
        ''' vid is a Long here, a String in videolistinfo and an array in VideoList; a Long holds up
        ''' to 9,223,372,036,854,775,807, and an unset vid serializes as 0.
        ''' </summary>
        Private vidField As Long

        Private venField As String

        ''' <summary>
        ''' cid, lid and ldx are also Long and default to 0, so an unset id is indistinguishable in
        ''' the XML from an id of 0.
        ''' </summary>
        Private cidField As Long

        Private accField As String

        Private pinField As String

        ''' <summary>
        ''' sdt and edt are Dates here, whereas sdt in EventRaceInfo is a String; this class does
        ''' not enforce that edt follows sdt, and an unset Date is written as Date.MinValue.
        ''' </summary>
        Private sdtField As Date

        Private edtField As Date

        ''' <summary>
        ''' amt, pay, esc and bal are four separate Doubles; bal is not derived from the others, so
        ''' with amt = 100 and pay = 30, bal stays whatever was assigned, 0 if it was never set.
        ''' </summary>
        Private amtField As Double

        Private payField As Double

        Private escField As Double

        Private balField As Double

        Private lidField As Long

        Private ldxField As Long

        ''' <summary>
        ''' flg is a plain Integer with no enumeration or bit masks declared in this class; any
        ''' meaning attached to its values is applied by the code that reads it.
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

        Public Property vid() As Long
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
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

        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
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

        Public Property pin() As String
            Get
                Return Me.pinField
            End Get
            Set
                Me.pinField = value
            End Set
        End Property

        Public Property sdt() As Date
            Get
                Return Me.sdtField
            End Get
            Set
                Me.sdtField = value
            End Set
        End Property

        Public Property edt() As Date
            Get
                Return Me.edtField
            End Get
            Set
                Me.edtField = value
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

        Public Property esc() As Double
            Get
                Return Me.escField
            End Get
            Set
                Me.escField = value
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

        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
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

        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set
                Me.flgField = value
            End Set
        End Property

    End Class

End Namespace
