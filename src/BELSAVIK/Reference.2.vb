Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELSAVIK
    
    ''' <summary>
    ''' Holds one entry of EventRaceInfo.run as plain data. Each public property reads and writes
    ''' only its private backing field, with no checks. XmlSerializer turns each property into a
    ''' child element of the same name, in the XML namespace given by XmlTypeAttribute. Integer and
    ''' Single members start at zero, and String and array members start at Nothing, until code sets
    ''' them or a document is read into them. Because DebuggerStepThrough is applied to the class,
    ''' stepping into these properties in the debugger skips over their bodies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racedata.example/")>  _
    Public Class EventRunnerinfo
        
        ''' <summary>
        ''' stl and pst are Integer here, but EventReserveLineInfo declares members with the same
        ''' names as String, and EventReserveRaceInfo has neither. Moving a value between these
        ''' types therefore needs an explicit conversion step. Like every Integer member without a
        ''' matching Specified member, they are written even when zero. On reading, an absent
        ''' element leaves them at 0.
        ''' </summary>
        Private stlField As Integer
        
        ''' <summary>
        ''' Text in this element that is not a whole number within Int32 range, such as 3.5 or
        ''' 99999999999, makes XmlSerializer throw InvalidOperationException for the whole document,
        ''' not just for this member.
        ''' </summary>
        Private pstField As Integer
        
        ''' <summary>
        ''' Every field from nam down to img is a String, kept exactly as received. Nothing in the
        ''' class trims, parses or range-checks it, so numeric-looking text stays text, and any
        ''' format rule belongs to the code that reads or fills these objects.
        ''' </summary>
        Private namField As String
        
        ''' <summary>
        ''' tag, like the other strings, goes to XML only when it is not Nothing. An empty string is
        ''' written as an empty element and reads back as an empty string, while Nothing produces no
        ''' element and reads back as Nothing.
        ''' </summary>
        Private tagField As String
        
        Private mlnField As String
        
        Private dlrField As String
        
        Private jkyField As String
        
        ''' <summary>
        ''' wgt is a String here and also a String on EventReserveLineInfo, so the two can be copied
        ''' directly without conversion, unlike stl and pst.
        ''' </summary>
        Private wgtField As String
        
        Private alwField As String
        
        Private kenField As String
        
        Private trnField As String
        
        Private tstField As String
        
        Private btmField As String
        
        Private hgdField As String
        
        Private lgdField As String
        
        ''' <summary>
        ''' pps and pp1 to pp3 are four independent strings. The class keeps nothing consistent
        ''' between them, and the same holds for gds with gd1 to gd3 below.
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
        ''' ctk and the cy fields form six strings with the same shape as ptk and the py fields
        ''' further down. The class treats all twelve as unrelated members, and no property reads
        ''' another.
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
        ''' age and the strings after it are copied one-for-one by name into EventReserveRaceInfo.
        ''' Renaming one in only one class breaks any code that maps between the two by matching
        ''' names.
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
        ''' img ends the run of String fields. From psc onward the fields hold numeric value types,
        ''' which XmlSerializer reads and writes with XmlConvert and not with the current culture.
        ''' </summary>
        Private imgField As String
        
        ''' <summary>
        ''' psc, esc, gsc, ssc and fsc are Integer value types. With no Specified member beside
        ''' them, XmlSerializer writes each of them every time, so a stored 0 and a value the sender
        ''' never filled in look the same after a round trip.
        ''' </summary>
        Private pscField As Integer
        
        Private escField As Integer
        
        Private gscField As Integer
        
        Private sscField As Integer
        
        Private fscField As Integer
        
        ''' <summary>
        ''' idx and edx are Single, which keeps about seven significant digits. For example, a value
        ''' sent as 12.3456789 is stored as 12.34568, and writing it back out gives that shorter
        ''' text, not the original.
        ''' </summary>
        Private idxField As Single
        
        Private edxField As Single
        
        ''' <summary>
        ''' ist, est and pcm go back to String storage between the Single and the trailing Integer
        ''' groups. Their position matters only for the order of elements XmlSerializer writes.
        ''' </summary>
        Private istField As String
        
        Private estField As String
        
        Private pcmField As String
        
        ''' <summary>
        ''' sfg also exists on EventRaceInfo as an Integer. The two are separate fields with no code
        ''' linking them, so a runner's sfg does not follow its race's sfg.
        ''' </summary>
        Private sfgField As Integer
        
        ''' <summary>
        ''' bhz, bvt, thz and tvt are four plain Integers. There is no range check, so negative
        ''' values and Int32 extremes are stored and serialized as given.
        ''' </summary>
        Private bhzField As Integer
        
        Private bvtField As Integer
        
        Private thzField As Integer
        
        Private tvtField As Integer
        
        ''' <summary>
        ''' nln is stored apart from lin. Nothing here sets it from lin.Length or checks that the
        ''' two agree, so code needing the item count must decide which one it relies on.
        ''' </summary>
        Private nlnField As Integer
        
        ''' <summary>
        ''' Holds Nothing until assigned. When it is Nothing, XmlSerializer writes no lin element.
        ''' When reading, a missing lin element leaves it Nothing rather than an empty array, so
        ''' callers must test for Nothing before using Length or For Each.
        ''' </summary>
        Private linField() As EventLineinfo
        
        ''' <summary>
        ''' Each property in these classes has this shape: the getter returns the backing field and
        ''' the setter overwrites it. The public name becomes the XML element name, and names are
        ''' case-sensitive, so renaming a property stops it matching existing documents.
        ''' </summary>
        Public Property stl() As Integer
            Get
                Return Me.stlField
            End Get
            Set
                ' The setter accepts any Integer, including negatives, with no side effect on
                ' other members. In particular, nothing here recalculates nln or the parent race's
                ' counts.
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
        ''' A nam of Nothing is left out of the XML completely. Readers of a serialized runner must
        ''' therefore cope with the element being absent as well as empty.
        ''' </summary>
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                ' Assigning a string stores the reference itself. Strings are immutable, so later
                ' changes elsewhere cannot alter what this property holds.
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
        
        ''' <summary>
        ''' psc through fsc are read from XML with XmlConvert, so leading or trailing whitespace is
        ''' tolerated, but a value such as 1,000 with a grouping comma fails the deserialization.
        ''' </summary>
        Public Property psc() As Integer
            Get
                Return Me.pscField
            End Get
            Set
                Me.pscField = value
            End Set
        End Property
        
        Public Property esc() As Integer
            Get
                Return Me.escField
            End Get
            Set
                Me.escField = value
            End Set
        End Property
        
        Public Property gsc() As Integer
            Get
                Return Me.gscField
            End Get
            Set
                Me.gscField = value
            End Set
        End Property
        
        Public Property ssc() As Integer
            Get
                Return Me.sscField
            End Get
            Set
                Me.sscField = value
            End Set
        End Property
        
        Public Property fsc() As Integer
            Get
                Return Me.fscField
            End Get
            Set
                Me.fscField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XML float text such as 1.5, -0.25 or 1E3 is accepted when read. Parsing ignores the
        ''' current culture, so a comma decimal like 1,5 causes deserialization to fail.
        ''' </summary>
        Public Property idx() As Single
            Get
                Return Me.idxField
            End Get
            Set
                Me.idxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' edx holds the same kind of value as idx and has the same precision limit. A comparison
        ''' like edx = 0.1 can be False after a round trip, because 0.1 has no exact Single form.
        ''' </summary>
        Public Property edx() As Single
            Get
                Return Me.edxField
            End Get
            Set
                Me.edxField = value
            End Set
        End Property
        
        Public Property ist() As String
            Get
                Return Me.istField
            End Get
            Set
                Me.istField = value
            End Set
        End Property
        
        Public Property est() As String
            Get
                Return Me.estField
            End Get
            Set
                Me.estField = value
            End Set
        End Property
        
        Public Property pcm() As String
            Get
                Return Me.pcmField
            End Get
            Set
                Me.pcmField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This Integer property reads and writes only sfgField. Setting it has no effect on the
        ''' EventRaceInfo that lists this runner.
        ''' </summary>
        Public Property sfg() As Integer
            Get
                Return Me.sfgField
            End Get
            Set
                Me.sfgField = value
            End Set
        End Property
        
        Public Property bhz() As Integer
            Get
                Return Me.bhzField
            End Get
            Set
                Me.bhzField = value
            End Set
        End Property
        
        Public Property bvt() As Integer
            Get
                Return Me.bvtField
            End Get
            Set
                Me.bvtField = value
            End Set
        End Property
        
        Public Property thz() As Integer
            Get
                Return Me.thzField
            End Get
            Set
                Me.thzField = value
            End Set
        End Property
        
        Public Property tvt() As Integer
            Get
                Return Me.tvtField
            End Get
            Set
                Me.tvtField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored count unchanged. For example, after lin is set to a
        ''' three-item array, nln still returns whatever it held before, zero for a new object,
        ''' until it is set too.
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
        ''' Returns the stored array itself, not a copy, so changing an element through the returned
        ''' reference changes this object. When serialized, the array becomes a lin element that
        ''' wraps one child element per item, each named after the item type.
        ''' </summary>
        Public Property lin() As EventLineinfo()
            Get
                Return Me.linField
            End Get
            Set
                ' Assigning replaces the whole array reference. The previous array is not copied
                ' or cleared, so any other code still holding it keeps seeing the old items.
                Me.linField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one race in EventInfo.rac and carries its runners in run, each an EventRunnerinfo.
    ''' It follows the same pattern of plain field-backed properties, with no validation, serialized
    ''' as one element per property in the XmlTypeAttribute namespace. It is marked Serializable, so
    ''' runtime binary serialization stores the private field names and would break if those fields
    ''' were renamed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racedata.example/")>  _
    Public Class EventRaceInfo
        
        ''' <summary>
        ''' The name rac has a different type in each class that uses it: Integer here and in
        ''' reservesInfo, an array of EventRaceInfo on EventInfo, and a String on
        ''' EventReserveLineInfo. Matching by name alone between these classes is not enough.
        ''' </summary>
        Private racField As Integer
        
        ''' <summary>
        ''' From ptm to dst, these are strings with no parsing. On EventReserveLineInfo, grd, dst
        ''' and prs are also strings, so those three can be copied across directly.
        ''' </summary>
        Private ptmField As String
        
        Private prsField As String
        
        Private grdField As String
        
        Private dstField As String
        
        ''' <summary>
        ''' mxr is an Integer kept apart from run. The class never compares it with run.Length, and
        ''' it does not limit how many EventRunnerinfo items run may hold.
        ''' </summary>
        Private mxrField As Integer
        
        ''' <summary>
        ''' znh, zna, znb and znf are four independent strings. So are se1 to se4 below, and none of
        ''' them is derived from another.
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
        ''' rdg, rtm and rdt are followed by sdg, stm and sdt, which have the same three-string
        ''' shape. Each holds raw text, so any parsing of these values happens outside this class
        ''' and depends on the format of the incoming text.
        ''' </summary>
        Private rdgField As String
        
        Private rtmField As String
        
        Private rdtField As String
        
        Private sdgField As String
        
        Private stmField As String
        
        Private sdtField As String
        
        ''' <summary>
        ''' sfg, cyc and sf1 to sf4 are Integers written on every serialization, so sf1 to sf4
        ''' appear in the XML as zeros even when the race carries no such values.
        ''' </summary>
        Private sfgField As Integer
        
        Private cycField As Integer
        
        Private sf1Field As Integer
        
        Private sf2Field As Integer
        
        Private sf3Field As Integer
        
        Private sf4Field As Integer
        
        ''' <summary>
        ''' fcd and wcd are plain strings placed just before the runner array. XmlSerializer writes
        ''' them in that declared position.
        ''' </summary>
        Private fcdField As String
        
        Private wcdField As String
        
        ''' <summary>
        ''' Runner list for this race, Nothing until assigned or read. A race element with no run
        ''' child leaves it Nothing, not a zero-length array.
        ''' </summary>
        Private runField() As EventRunnerinfo
        
        ''' <summary>
        ''' This Integer property is unrelated to the array-typed rac on EventInfo, even though that
        ''' array holds objects of this class. Assigning one does not touch the other.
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
        
        ''' <summary>
        ''' mxr's setter stores the value only. Lowering it below the current run length neither
        ''' trims run nor raises an error.
        ''' </summary>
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
        ''' This sfg is the race's own copy. The runners in run each carry a separate sfg that this
        ''' setter does not update.
        ''' </summary>
        Public Property sfg() As Integer
            Get
                Return Me.sfgField
            End Get
            Set
                Me.sfgField = value
            End Set
        End Property
        
        Public Property cyc() As Integer
            Get
                Return Me.cycField
            End Get
            Set
                Me.cycField = value
            End Set
        End Property
        
        Public Property sf1() As Integer
            Get
                Return Me.sf1Field
            End Get
            Set
                Me.sf1Field = value
            End Set
        End Property
        
        Public Property sf2() As Integer
            Get
                Return Me.sf2Field
            End Get
            Set
                Me.sf2Field = value
            End Set
        End Property
        
        Public Property sf3() As Integer
            Get
                Return Me.sf3Field
            End Get
            Set
                Me.sf3Field = value
            End Set
        End Property
        
        Public Property sf4() As Integer
            Get
                Return Me.sf4Field
            End Get
            Set
                Me.sf4Field = value
            End Set
        End Property
        
        Public Property fcd() As String
            Get
                Return Me.fcdField
            End Get
            Set
                Me.fcdField = value
            End Set
        End Property
        
        Public Property wcd() As String
            Get
                Return Me.wcdField
            End Get
            Set
                Me.wcdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the live array reference. Callers that sort or replace items through it are
        ''' changing the race itself, and any EventInfo that holds this race sees the change.
        ''' </summary>
        Public Property run() As EventRunnerinfo()
            Get
                Return Me.runField
            End Get
            Set
                ' Setting run to Nothing removes the run element from the next serialization.
                ' Setting it to a zero-length array also writes no items, but reading that output
                ' back gives Nothing or an empty array depending on the XML produced, so code
                ' should handle both.
                Me.runField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Sits at the top of the event tree. EventInfo.rac holds EventRaceInfo items, each of those
    ''' holds EventRunnerinfo items in run, and each runner holds EventLineinfo items in lin.
    ''' Building or walking one object means passing through these three array levels, and any of
    ''' them may be Nothing. Like the others, it has no constructor logic, so a new instance has
    ''' every array Nothing and every number zero.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racedata.example/")>  _
    Public Class EventInfo
        
        ''' <summary>
        ''' exm, tid, tcd, trk, nat, dat, sig and spt are stored as text. tid, dat and sig also
        ''' appear on EventReserveLineInfo, and tcd and trk on EventReserves, as separate fields
        ''' with no shared storage.
        ''' </summary>
        Private exmField As String
        
        Private tidField As String
        
        Private tcdField As String
        
        Private trkField As String
        
        Private natField As String
        
        Private datField As String
        
        Private sigField As String
        
        Private sptField As String
        
        ''' <summary>
        ''' nrs, rcs and rce are stored Integers. None of them is computed from rac, so replacing or
        ''' resizing rac leaves all three unchanged.
        ''' </summary>
        Private nrsField As Integer
        
        Private rcsField As Integer
        
        Private rceField As Integer
        
        ''' <summary>
        ''' Races for this event, Nothing until set. Each item is an EventRaceInfo whose own rac
        ''' member is an Integer, not this array.
        ''' </summary>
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
        
        ''' <summary>
        ''' The getter returns the stored nrs and does not count anything, so it can differ from the
        ''' total number of runners under rac.
        ''' </summary>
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
        ''' The getter gives back the array reference directly. For example, with three races
        ''' stored, rac(0) to rac(2) are valid and rac(3) throws IndexOutOfRangeException. If rac
        ''' was never set, indexing it throws NullReferenceException instead.
        ''' </summary>
        Public Property rac() As EventRaceInfo()
            Get
                Return Me.racField
            End Get
            Set
                ' Replacing the array does not change nrs, rcs or rce, even when the new array has
                ' a different length.
                Me.racField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Flat record of 37 String members, serving as the item type of EventReserveRaceInfo.lin.
    ''' Unlike the other classes here, every member is a String, including stl, pst and rac, which
    ''' are Integer elsewhere. Those arrive as unparsed text and need an explicit conversion
    ''' wherever a number is required.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racedata.example/")>  _
    Public Class EventReserveLineInfo
        
        ''' <summary>
        ''' nam, tid, dat and sig share names with members of EventInfo, EventReserves and
        ''' EventRunnerinfo, but they are independent fields on this object only.
        ''' </summary>
        Private namField As String
        
        Private tidField As String
        
        Private datField As String
        
        Private sigField As String
        
        ''' <summary>
        ''' rac is text here. Turning it into the Integer used by EventRaceInfo or reservesInfo
        ''' needs a parse, and text such as an empty value or letters will not convert.
        ''' </summary>
        Private racField As String
        
        Private grdField As String
        
        Private dstField As String
        
        Private prsField As String
        
        ''' <summary>
        ''' clm, wtm, gng and srf are four more strings with no link to each other or to any other
        ''' class.
        ''' </summary>
        Private clmField As String
        
        Private wtmField As String
        
        Private gngField As String
        
        Private srfField As String
        
        ''' <summary>
        ''' wgt, pst and stl keep text as given. For example, CInt("7") turns a pst of 7 into the
        ''' Integer 7 expected on EventRunnerinfo, while CInt("x") throws InvalidCastException.
        ''' </summary>
        Private wgtField As String
        
        Private pstField As String
        
        Private stlField As String
        
        ''' <summary>
        ''' brk, then ca1, by1, ca2, by2, fin and fby are seven strings. Their pairing by name is
        ''' not enforced anywhere, so one of a pair can be set while the other stays Nothing.
        ''' </summary>
        Private brkField As String
        
        Private ca1Field As String
        
        Private by1Field As String
        
        Private ca2Field As String
        
        Private by2Field As String
        
        Private finField As String
        
        Private fbyField As String
        
        ''' <summary>
        ''' atm, scr, fav, odd, com and jky are plain strings. jky also exists on EventRunnerinfo
        ''' and EventReserveRaceInfo, each as a separate copy.
        ''' </summary>
        Private atmField As String
        
        Private scrField As String
        
        Private favField As String
        
        Private oddField As String
        
        Private comField As String
        
        Private jkyField As String
        
        ''' <summary>
        ''' ar1 to ar4 and aw1 to aw4 form four name pairs, followed by arn. The class stores them
        ''' as nine unrelated strings and checks nothing across them.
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
        ''' The first property of this class. Like the rest, it only passes the value through its
        ''' field, so a Nothing stored here leaves the nam element out of this line's XML.
        ''' </summary>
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
        ''' String typed, unlike the Integer rac on EventRaceInfo. Assigning an Integer here relies
        ''' on VB's implicit conversion and gives its decimal text, for example 5 becomes "5".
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
        ''' pst as text means that an empty element reads back as an empty string, not 0. Code
        ''' comparing it with the Integer pst of EventRunnerinfo must convert first.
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
        ''' arn is the last member. XmlSerializer writes elements in declared property order, so it
        ''' comes out last within each line element.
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
    ''' Same members as EventRunnerinfo except that stl and pst are absent and lin holds
    ''' EventReserveLineInfo items instead of EventLineinfo. The two classes share no base type or
    ''' interface, so code handling both must copy member by member. Serves as the item type of
    ''' EventReserves.run.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racedata.example/")>  _
    Public Class EventReserveRaceInfo
        
        ''' <summary>
        ''' From nam to img the fields repeat EventRunnerinfo's string fields in the same order.
        ''' Each is stored raw, with no validation.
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
        
        Private ppsField As String
        
        Private pp1Field As String
        
        Private pp2Field As String
        
        Private pp3Field As String
        
        Private gdsField As String
        
        Private gd1Field As String
        
        Private gd2Field As String
        
        Private gd3Field As String
        
        ''' <summary>
        ''' ctk with the cy fields, and ptk with the py fields, are two groups of six strings with
        ''' the same shape. Nothing ties one group to the other.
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
        ''' psc through fsc are Integers that XmlSerializer always writes. An absent element on
        ''' reading leaves 0, which cannot be told apart from a real 0.
        ''' </summary>
        Private pscField As Integer
        
        Private escField As Integer
        
        Private gscField As Integer
        
        Private sscField As Integer
        
        Private fscField As Integer
        
        ''' <summary>
        ''' idx and edx are Single values, limited to about seven significant digits. A value such
        ''' as 3.14159265 is stored as 3.141593.
        ''' </summary>
        Private idxField As Single
        
        Private edxField As Single
        
        Private istField As String
        
        Private estField As String
        
        Private pcmField As String
        
        ''' <summary>
        ''' sfg, bhz, bvt, thz and tvt are Integers with no range limits. They are independent of
        ''' the identically named fields on EventRunnerinfo.
        ''' </summary>
        Private sfgField As Integer
        
        Private bhzField As Integer
        
        Private bvtField As Integer
        
        Private thzField As Integer
        
        Private tvtField As Integer
        
        ''' <summary>
        ''' nln is not derived from lin. A new object has nln 0 and lin Nothing, and setting either
        ''' one leaves the other as it was.
        ''' </summary>
        Private nlnField As Integer
        
        ''' <summary>
        ''' Line items for this entry, each an EventReserveLineInfo made entirely of strings. The
        ''' array is Nothing until assigned or read from a lin element.
        ''' </summary>
        Private linField() As EventReserveLineInfo
        
        ''' <summary>
        ''' Passes nam straight through its field. Here it is only the entry's own value, and an
        ''' EventReserveLineInfo beneath it has a separate nam of its own.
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
        
        Public Property psc() As Integer
            Get
                Return Me.pscField
            End Get
            Set
                Me.pscField = value
            End Set
        End Property
        
        Public Property esc() As Integer
            Get
                Return Me.escField
            End Get
            Set
                Me.escField = value
            End Set
        End Property
        
        Public Property gsc() As Integer
            Get
                Return Me.gscField
            End Get
            Set
                Me.gscField = value
            End Set
        End Property
        
        Public Property ssc() As Integer
            Get
                Return Me.sscField
            End Get
            Set
                Me.sscField = value
            End Set
        End Property
        
        Public Property fsc() As Integer
            Get
                Return Me.fscField
            End Get
            Set
                Me.fscField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parsed from XML with XmlConvert, so only invariant-format numbers such as 2.5 or 2.5E1
        ''' deserialize. Text like 2,5 makes the whole read fail.
        ''' </summary>
        Public Property idx() As Single
            Get
                Return Me.idxField
            End Get
            Set
                Me.idxField = value
            End Set
        End Property
        
        Public Property edx() As Single
            Get
                Return Me.edxField
            End Get
            Set
                Me.edxField = value
            End Set
        End Property
        
        Public Property ist() As String
            Get
                Return Me.istField
            End Get
            Set
                Me.istField = value
            End Set
        End Property
        
        Public Property est() As String
            Get
                Return Me.estField
            End Get
            Set
                Me.estField = value
            End Set
        End Property
        
        Public Property pcm() As String
            Get
                Return Me.pcmField
            End Get
            Set
                Me.pcmField = value
            End Set
        End Property
        
        Public Property sfg() As Integer
            Get
                Return Me.sfgField
            End Get
            Set
                Me.sfgField = value
            End Set
        End Property
        
        Public Property bhz() As Integer
            Get
                Return Me.bhzField
            End Get
            Set
                Me.bhzField = value
            End Set
        End Property
        
        Public Property bvt() As Integer
            Get
                Return Me.bvtField
            End Get
            Set
                Me.bvtField = value
            End Set
        End Property
        
        Public Property thz() As Integer
            Get
                Return Me.thzField
            End Get
            Set
                Me.thzField = value
            End Set
        End Property
        
        Public Property tvt() As Integer
            Get
                Return Me.tvtField
            End Get
            Set
                Me.tvtField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored count without consulting lin. Code that loops to nln rather than
        ''' lin.Length depends on whoever filled the object keeping the two equal.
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
        ''' Returns the live array reference, not a copy. Serialized, it becomes a lin element
        ''' wrapping one child per EventReserveLineInfo item.
        ''' </summary>
        Public Property lin() As EventReserveLineInfo()
            Get
                Return Me.linField
            End Get
            Set
                Me.linField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Top of the reserve tree. run holds EventReserveRaceInfo entries, each with its own lin array
    ''' of EventReserveLineInfo. The property named run here holds EventReserveRaceInfo, while
    ''' EventRaceInfo.run holds EventRunnerinfo, so the same element name carries different content
    ''' depending on its parent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racedata.example/")>  _
    Public Class EventReserves
        
        ''' <summary>
        ''' exm, tid, dat, tcd and trk are plain strings. They match names on EventInfo but share no
        ''' storage with it.
        ''' </summary>
        Private exmField As String
        
        Private tidField As String
        
        Private datField As String
        
        Private tcdField As String
        
        Private trkField As String
        
        ''' <summary>
        ''' nrr is an Integer set independently of run. Nothing in the class updates it when run
        ''' changes.
        ''' </summary>
        Private nrrField As Integer
        
        ''' <summary>
        ''' Entries for this reserve set, Nothing until assigned. A document without a run child
        ''' leaves it Nothing.
        ''' </summary>
        Private runField() As EventReserveRaceInfo
        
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
        
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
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
        
        Public Property nrr() As Integer
            Get
                Return Me.nrrField
            End Get
            Set
                Me.nrrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored array reference, so edits through it change this object directly. The
        ''' setter replaces the reference without copying or touching nrr.
        ''' </summary>
        Public Property run() As EventReserveRaceInfo()
            Get
                Return Me.runField
            End Get
            Set
                Me.runField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Small record of two Integers and one String, used as the item type of meetingInfo.reserves.
    ''' It has no array member, so it ends the meetingReserves nesting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racedata.example/")>  _
    Public Class reservesInfo
        
        ''' <summary>
        ''' rac and trp are Integers, written even when zero. Non-numeric text in either element
        ''' makes deserialization throw InvalidOperationException.
        ''' </summary>
        Private racField As Integer
        
        Private trpField As Integer
        
        ''' <summary>
        ''' nam is the only reference-type member. Left as Nothing, it produces no nam element, so a
        ''' written reservesInfo can contain only rac and trp.
        ''' </summary>
        Private namField As String
        
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        Public Property trp() As Integer
            Get
                Return Me.trpField
            End Get
            Set
                Me.trpField = value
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
    ''' One entry in meetingReserves.meetings, holding three strings, a Boolean, a count and an
    ''' array of reservesInfo. Like the other classes, it is a pure field container, and
    ''' serialization maps each property to one element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racedata.example/")>  _
    Public Class meetingInfo
        
        ''' <summary>
        ''' exm, tcd and dat are stored as received text. They are separate from the identically
        ''' named members on EventInfo and EventReserves.
        ''' </summary>
        Private exmField As String
        
        Private tcdField As String
        
        Private datField As String
        
        ''' <summary>
        ''' Boolean value type, so it is always written as true or false. On reading, XmlConvert
        ''' also accepts 1 and 0, and an absent element leaves False.
        ''' </summary>
        Private tmrField As Boolean
        
        ''' <summary>
        ''' nrr is stored separately from reserves. The class does not make it match
        ''' reserves.Length.
        ''' </summary>
        Private nrrField As Integer
        
        ''' <summary>
        ''' Array of reservesInfo, Nothing until assigned. It serializes as a reserves element that
        ''' wraps one reservesInfo child per item.
        ''' </summary>
        Private reservesField() As reservesInfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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
        
        Public Property tmr() As Boolean
            Get
                Return Me.tmrField
            End Get
            Set
                Me.tmrField = value
            End Set
        End Property
        
        Public Property nrr() As Integer
            Get
                Return Me.nrrField
            End Get
            Set
                Me.nrrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored array reference. Assigning a new array does not change nrr.
        ''' </summary>
        Public Property reserves() As reservesInfo()
            Get
                Return Me.reservesField
            End Get
            Set
                Me.reservesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Root of the meeting tree, with an array of meetingInfo in meetings. Each of those holds
    ''' reservesInfo items in reserves. Walking it takes two array levels, and either may be Nothing
    ''' on a freshly read object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.racedata.example/")>  _
    Public Class meetingReserves
        
        Private exmField As String
        
        ''' <summary>
        ''' ntk is an Integer kept apart from meetings. Nothing here derives it from
        ''' meetings.Length.
        ''' </summary>
        Private ntkField As Integer
        
        ''' <summary>
        ''' Meetings for this root object, Nothing until set. When it is Nothing, no meetings
        ''' element is written.
        ''' </summary>
        Private meetingsField() As meetingInfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property ntk() As Integer
            Get
                Return Me.ntkField
            End Get
            Set
                Me.ntkField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the live array. For example, with two meetings stored, meetings(1) is the last
        ''' and meetings(2) throws IndexOutOfRangeException.
        ''' </summary>
        Public Property meetings() As meetingInfo()
            Get
                Return Me.meetingsField
            End Get
            Set
                Me.meetingsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event data passed to a completion handler after an asynchronous operation finishes. The
    ''' AsyncCompletedEventArgs base holds Error, Cancelled and UserState, and this class adds the
    ''' raw results array plus a String view of its first element through Result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Class getErrorCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Object array handed in by whoever raises the event. Only element 0 is ever read, through
        ''' Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can create these arguments. Handlers receive
        ''' them and never build them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor must run first, because it stores the exception, cancelled flag
            ' and user state that RaiseExceptionIfNecessary inspects later.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array reference, not a copy, so changing that array afterwards
            ' changes what Result returns.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read this only after checking Error and Cancelled, or inside a Try block, because
        ''' reading it is the point where a failed or cancelled operation turns into an exception.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Throws TargetInvocationException with Error as its inner exception if Error is
                ' set. If the operation was cancelled, it throws InvalidOperationException
                ' instead. Only when neither applies does execution reach the cast below.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to String. A Nothing element gives Nothing, results being
                ' Nothing throws NullReferenceException, and an empty array throws
                ' IndexOutOfRangeException. For example, results holding one string returns that
                ' same string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getErrorCodeCompletedEventArgs: it wraps an AsyncCompletedEventArgs with a
    ''' results array and exposes element 0 as a String through Result. The two classes share no
    ''' code, so a change to one is not reflected in the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Class makeBetViewPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Filled once by the constructor. Only index 0 is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, callable only inside this assembly. It forwards the error,
        ''' cancellation and state values to the base class before storing results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference as given, so the caller must not reuse or clear it before
            ' handlers read Result.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Turns a stored error into TargetInvocationException and a cancellation into
                ' InvalidOperationException before any result is returned. Handlers that check
                ' Error first avoid both.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as a String. If that element is Nothing, the result is
                ' Nothing, and an empty or Nothing results array throws instead.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
