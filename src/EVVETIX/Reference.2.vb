' Defines the XML data types exchanged with a web service. Each type is a plain holder whose
' public read-write properties the XmlSerializer maps one-to-one to child elements in the
' service's XML namespace. Data only passes through these types: the serializer builds the objects
' from XML, or reads them to write XML, and no member here converts, checks or combines a value.
' Several types nest through arrays: Race holds racinfo, racinfo holds runnerinfo, and runnerinfo
' holds runExtended. BetList, BetDates and balanceComs each wrap an array of betinfo, dateinfo or
' account records. Instances share no state, and properties may be set in any order.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EVVETIX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class runExtended

        ''' <summary>
        ''' runExtended, like every class here, carries the attributes above. Serializable lets the
        ''' runtime's binary and session-state serializers copy it field by field.
        ''' DebuggerStepThrough makes the debugger step over its accessors. DesignerCategory code
        ''' keeps Visual Studio from opening it in a designer. XmlType places its XML type in the
        ''' service's namespace, so changing that namespace changes the qualified names written and
        ''' expected.
        ''' </summary>
        Private exmField As String

        ''' <summary>
        ''' Integer fields start at 0 and, unlike the strings, are always written, because no
        ''' matching Specified member tells the serializer a value is absent. On reading, a missing
        ''' element leaves 0, so a 0 from the service and a missing element look the same.
        ''' Non-numeric or empty text in the element makes deserialization throw instead.
        ''' </summary>
        Private pstField As Integer

        Private stlField As Integer

        ''' <summary>
        ''' Each private field backs exactly one public property. The XmlSerializer reads and writes
        ''' only public properties, so a field added without a matching public property never
        ''' reaches the XML. String fields start as Nothing, and a String property left at Nothing
        ''' is omitted from the written XML rather than written as an empty element.
        ''' </summary>
        Private namField As String

        Private jkyField As String

        Private slkField As String

        Private imgField As String

        Private mlnField As String

        Private kenField As String

        Private trnField As String

        Private wgtField As String

        Private btmField As String

        Private hgdField As String

        Private lgdField As String

        Private colField As String

        Private genField As String

        Private wlpField As String

        Private sirField As String

        Private damField As String

        Private ownField As String

        Private ppsField As String

        Private pp1Field As String

        Private pp2Field As String

        Private pp3Field As String

        Private gdsField As String

        Private gd1Field As String

        Private gd2Field As String

        Private gd3Field As String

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
        ''' Property names are the XML element names, and the serializer matches them
        ''' case-sensitively. Renaming exm or any other property therefore changes which element is
        ''' read or written. On reading, an element with no matching property is skipped without
        ''' error, so a misspelt name silently leaves the property at its default.
        ''' </summary>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                ' The setter stores the value exactly as given. No property in these classes
                ' trims, limits, converts or validates, so whatever text the service sends,
                ' including an empty string, is what callers see.
                Me.exmField = value
            End Set
        End Property

        ''' <summary>
        ''' pst and stl are the only Integer properties of runExtended. Every other value here is
        ''' text and must be converted by the caller before arithmetic or numeric comparison.
        ''' Integer.Parse on an empty wgt value throws, and Integer.TryParse returns False for it.
        ''' </summary>
        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set(ByVal value As Integer)
                Me.pstField = value
            End Set
        End Property

        Public Property stl() As Integer
            Get
                Return Me.stlField
            End Get
            Set(ByVal value As Integer)
                Me.stlField = value
            End Set
        End Property

        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set(ByVal value As String)
                Me.namField = value
            End Set
        End Property

        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set(ByVal value As String)
                Me.jkyField = value
            End Set
        End Property

        Public Property slk() As String
            Get
                Return Me.slkField
            End Get
            Set(ByVal value As String)
                Me.slkField = value
            End Set
        End Property

        Public Property img() As String
            Get
                Return Me.imgField
            End Get
            Set(ByVal value As String)
                Me.imgField = value
            End Set
        End Property

        Public Property mln() As String
            Get
                Return Me.mlnField
            End Get
            Set(ByVal value As String)
                Me.mlnField = value
            End Set
        End Property

        Public Property ken() As String
            Get
                Return Me.kenField
            End Get
            Set(ByVal value As String)
                Me.kenField = value
            End Set
        End Property

        ''' <summary>
        ''' trn is a String here and in runnerinfo but an Integer in TellerTotals. A value with this
        ''' name cannot be assigned from one type to the other without conversion, even though the
        ''' element names match.
        ''' </summary>
        Public Property trn() As String
            Get
                Return Me.trnField
            End Get
            Set(ByVal value As String)
                Me.trnField = value
            End Set
        End Property

        Public Property wgt() As String
            Get
                Return Me.wgtField
            End Get
            Set(ByVal value As String)
                Me.wgtField = value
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

        Public Property hgd() As String
            Get
                Return Me.hgdField
            End Get
            Set(ByVal value As String)
                Me.hgdField = value
            End Set
        End Property

        Public Property lgd() As String
            Get
                Return Me.lgdField
            End Get
            Set(ByVal value As String)
                Me.lgdField = value
            End Set
        End Property

        Public Property col() As String
            Get
                Return Me.colField
            End Get
            Set(ByVal value As String)
                Me.colField = value
            End Set
        End Property

        Public Property gen() As String
            Get
                Return Me.genField
            End Get
            Set(ByVal value As String)
                Me.genField = value
            End Set
        End Property

        Public Property wlp() As String
            Get
                Return Me.wlpField
            End Get
            Set(ByVal value As String)
                Me.wlpField = value
            End Set
        End Property

        Public Property sir() As String
            Get
                Return Me.sirField
            End Get
            Set(ByVal value As String)
                Me.sirField = value
            End Set
        End Property

        Public Property dam() As String
            Get
                Return Me.damField
            End Get
            Set(ByVal value As String)
                Me.damField = value
            End Set
        End Property

        Public Property own() As String
            Get
                Return Me.ownField
            End Get
            Set(ByVal value As String)
                Me.ownField = value
            End Set
        End Property

        Public Property pps() As String
            Get
                Return Me.ppsField
            End Get
            Set(ByVal value As String)
                Me.ppsField = value
            End Set
        End Property

        ''' <summary>
        ''' pps with the numbered pp1 to pp3, and gds with gd1 to gd3, are separate independent
        ''' strings. Nothing here relates the numbered ones to the unnumbered one or requires them
        ''' to be filled in order, so any of them may be Nothing while the others hold text.
        ''' </summary>
        Public Property pp1() As String
            Get
                Return Me.pp1Field
            End Get
            Set(ByVal value As String)
                Me.pp1Field = value
            End Set
        End Property

        Public Property pp2() As String
            Get
                Return Me.pp2Field
            End Get
            Set(ByVal value As String)
                Me.pp2Field = value
            End Set
        End Property

        Public Property pp3() As String
            Get
                Return Me.pp3Field
            End Get
            Set(ByVal value As String)
                Me.pp3Field = value
            End Set
        End Property

        Public Property gds() As String
            Get
                Return Me.gdsField
            End Get
            Set(ByVal value As String)
                Me.gdsField = value
            End Set
        End Property

        Public Property gd1() As String
            Get
                Return Me.gd1Field
            End Get
            Set(ByVal value As String)
                Me.gd1Field = value
            End Set
        End Property

        Public Property gd2() As String
            Get
                Return Me.gd2Field
            End Get
            Set(ByVal value As String)
                Me.gd2Field = value
            End Set
        End Property

        Public Property gd3() As String
            Get
                Return Me.gd3Field
            End Get
            Set(ByVal value As String)
                Me.gd3Field = value
            End Set
        End Property

        Public Property ctk() As String
            Get
                Return Me.ctkField
            End Get
            Set(ByVal value As String)
                Me.ctkField = value
            End Set
        End Property

        ''' <summary>
        ''' cyr, cyw, cyp, cys and cye mirror pyr, pyw, pyp, pys and pye letter for letter, with ctk
        ''' and ptk alongside each group. Each property is set and read on its own, so filling one
        ''' group leaves the other at Nothing.
        ''' </summary>
        Public Property cyr() As String
            Get
                Return Me.cyrField
            End Get
            Set(ByVal value As String)
                Me.cyrField = value
            End Set
        End Property

        Public Property cyw() As String
            Get
                Return Me.cywField
            End Get
            Set(ByVal value As String)
                Me.cywField = value
            End Set
        End Property

        Public Property cyp() As String
            Get
                Return Me.cypField
            End Get
            Set(ByVal value As String)
                Me.cypField = value
            End Set
        End Property

        Public Property cys() As String
            Get
                Return Me.cysField
            End Get
            Set(ByVal value As String)
                Me.cysField = value
            End Set
        End Property

        Public Property cye() As String
            Get
                Return Me.cyeField
            End Get
            Set(ByVal value As String)
                Me.cyeField = value
            End Set
        End Property

        Public Property ptk() As String
            Get
                Return Me.ptkField
            End Get
            Set(ByVal value As String)
                Me.ptkField = value
            End Set
        End Property

        Public Property pyr() As String
            Get
                Return Me.pyrField
            End Get
            Set(ByVal value As String)
                Me.pyrField = value
            End Set
        End Property

        Public Property pyw() As String
            Get
                Return Me.pywField
            End Get
            Set(ByVal value As String)
                Me.pywField = value
            End Set
        End Property

        Public Property pyp() As String
            Get
                Return Me.pypField
            End Get
            Set(ByVal value As String)
                Me.pypField = value
            End Set
        End Property

        Public Property pys() As String
            Get
                Return Me.pysField
            End Get
            Set(ByVal value As String)
                Me.pysField = value
            End Set
        End Property

        ''' <summary>
        ''' pye is the last property of runExtended. runnerinfo repeats the whole list up to this
        ''' point and then adds nex and run, so a property added to one class exists in the other
        ''' only if it is added there too.
        ''' </summary>
        Public Property pye() As String
            Get
                Return Me.pyeField
            End Get
            Set(ByVal value As String)
                Me.pyeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Partial Public Class runnerinfo

        ''' <summary>
        ''' runnerinfo repeats every property of runExtended with the same names and types, but the
        ''' two are separate classes with no inheritance between them. A runnerinfo cannot be passed
        ''' where a runExtended is expected, and copying between them means assigning each property
        ''' in turn. Its accessors reach fields without Me, which behaves the same as the Me form
        ''' used in runExtended.
        ''' </summary>
        Private exmField As String

        Private pstField As Integer

        Private stlField As Integer

        Private namField As String

        Private jkyField As String

        Private slkField As String

        Private imgField As String

        Private mlnField As String

        Private kenField As String

        Private trnField As String

        Private wgtField As String

        Private btmField As String

        Private hgdField As String

        Private lgdField As String

        Private colField As String

        Private genField As String

        Private wlpField As String

        Private sirField As String

        Private damField As String

        Private ownField As String

        Private ppsField As String

        Private pp1Field As String

        Private pp2Field As String

        Private pp3Field As String

        Private gdsField As String

        Private gd1Field As String

        Private gd2Field As String

        Private gd3Field As String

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
        ''' nex is stored apart from run. Nothing in this class compares it with run.Length or
        ''' updates it when the array is replaced, so code walking run should rely on the array's
        ''' own bounds.
        ''' </summary>
        Private nexField As Integer

        ''' <summary>
        ''' runField holds child runExtended records. Under default XmlSerializer array handling,
        ''' the array is written as a run element wrapping one runExtended element per item. An
        ''' empty wrapper reads back as a zero-length array, while a missing one leaves Nothing, so
        ''' For Each over run needs a Nothing check first.
        ''' </summary>
        Private runField() As runExtended

        Public Property exm() As String
            Get
                Return exmField
            End Get
            Set(ByVal value As String)
                exmField = value
            End Set
        End Property

        Public Property pst() As Integer
            Get
                Return pstField
            End Get
            Set(ByVal value As Integer)
                pstField = value
            End Set
        End Property

        Public Property stl() As Integer
            Get
                Return stlField
            End Get
            Set(ByVal value As Integer)
                stlField = value
            End Set
        End Property

        Public Property nam() As String
            Get
                Return namField
            End Get
            Set(ByVal value As String)
                namField = value
            End Set
        End Property

        Public Property jky() As String
            Get
                Return jkyField
            End Get
            Set(ByVal value As String)
                jkyField = value
            End Set
        End Property

        Public Property slk() As String
            Get
                Return slkField
            End Get
            Set(ByVal value As String)
                slkField = value
            End Set
        End Property

        Public Property img() As String
            Get
                Return imgField
            End Get
            Set(ByVal value As String)
                imgField = value
            End Set
        End Property

        Public Property mln() As String
            Get
                Return mlnField
            End Get
            Set(ByVal value As String)
                mlnField = value
            End Set
        End Property

        Public Property ken() As String
            Get
                Return kenField
            End Get
            Set(ByVal value As String)
                kenField = value
            End Set
        End Property

        Public Property trn() As String
            Get
                Return trnField
            End Get
            Set(ByVal value As String)
                trnField = value
            End Set
        End Property

        Public Property wgt() As String
            Get
                Return wgtField
            End Get
            Set(ByVal value As String)
                wgtField = value
            End Set
        End Property

        Public Property btm() As String
            Get
                Return btmField
            End Get
            Set(ByVal value As String)
                btmField = value
            End Set
        End Property

        Public Property hgd() As String
            Get
                Return hgdField
            End Get
            Set(ByVal value As String)
                hgdField = value
            End Set
        End Property

        Public Property lgd() As String
            Get
                Return lgdField
            End Get
            Set(ByVal value As String)
                lgdField = value
            End Set
        End Property

        Public Property col() As String
            Get
                Return colField
            End Get
            Set(ByVal value As String)
                colField = value
            End Set
        End Property

        Public Property gen() As String
            Get
                Return genField
            End Get
            Set(ByVal value As String)
                genField = value
            End Set
        End Property

        Public Property wlp() As String
            Get
                Return wlpField
            End Get
            Set(ByVal value As String)
                wlpField = value
            End Set
        End Property

        Public Property sir() As String
            Get
                Return sirField
            End Get
            Set(ByVal value As String)
                sirField = value
            End Set
        End Property

        Public Property dam() As String
            Get
                Return damField
            End Get
            Set(ByVal value As String)
                damField = value
            End Set
        End Property

        Public Property own() As String
            Get
                Return ownField
            End Get
            Set(ByVal value As String)
                ownField = value
            End Set
        End Property

        Public Property pps() As String
            Get
                Return ppsField
            End Get
            Set(ByVal value As String)
                ppsField = value
            End Set
        End Property

        Public Property pp1() As String
            Get
                Return pp1Field
            End Get
            Set(ByVal value As String)
                pp1Field = value
            End Set
        End Property

        Public Property pp2() As String
            Get
                Return pp2Field
            End Get
            Set(ByVal value As String)
                pp2Field = value
            End Set
        End Property

        Public Property pp3() As String
            Get
                Return pp3Field
            End Get
            Set(ByVal value As String)
                pp3Field = value
            End Set
        End Property

        Public Property gds() As String
            Get
                Return gdsField
            End Get
            Set(ByVal value As String)
                gdsField = value
            End Set
        End Property

        Public Property gd1() As String
            Get
                Return gd1Field
            End Get
            Set(ByVal value As String)
                gd1Field = value
            End Set
        End Property

        Public Property gd2() As String
            Get
                Return gd2Field
            End Get
            Set(ByVal value As String)
                gd2Field = value
            End Set
        End Property

        Public Property gd3() As String
            Get
                Return gd3Field
            End Get
            Set(ByVal value As String)
                gd3Field = value
            End Set
        End Property

        Public Property ctk() As String
            Get
                Return ctkField
            End Get
            Set(ByVal value As String)
                ctkField = value
            End Set
        End Property

        Public Property cyr() As String
            Get
                Return cyrField
            End Get
            Set(ByVal value As String)
                cyrField = value
            End Set
        End Property

        Public Property cyw() As String
            Get
                Return cywField
            End Get
            Set(ByVal value As String)
                cywField = value
            End Set
        End Property

        Public Property cyp() As String
            Get
                Return cypField
            End Get
            Set(ByVal value As String)
                cypField = value
            End Set
        End Property

        Public Property cys() As String
            Get
                Return cysField
            End Get
            Set(ByVal value As String)
                cysField = value
            End Set
        End Property

        Public Property cye() As String
            Get
                Return cyeField
            End Get
            Set(ByVal value As String)
                cyeField = value
            End Set
        End Property

        Public Property ptk() As String
            Get
                Return ptkField
            End Get
            Set(ByVal value As String)
                ptkField = value
            End Set
        End Property

        Public Property pyr() As String
            Get
                Return pyrField
            End Get
            Set(ByVal value As String)
                pyrField = value
            End Set
        End Property

        Public Property pyw() As String
            Get
                Return pywField
            End Get
            Set(ByVal value As String)
                pywField = value
            End Set
        End Property

        Public Property pyp() As String
            Get
                Return pypField
            End Get
            Set(ByVal value As String)
                pypField = value
            End Set
        End Property

        Public Property pys() As String
            Get
                Return pysField
            End Get
            Set(ByVal value As String)
                pysField = value
            End Set
        End Property

        Public Property pye() As String
            Get
                Return pyeField
            End Get
            Set(ByVal value As String)
                pyeField = value
            End Set
        End Property

        Public Property nex() As Integer
            Get
                Return nexField
            End Get
            Set(ByVal value As Integer)
                nexField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored array itself, not a copy, so changing run(i) through any
        ''' reference changes this runnerinfo. Assigning a new array through the setter replaces the
        ''' reference and leaves the old array untouched.
        ''' </summary>
        Public Property run() As runExtended()
            Get
                Return runField
            End Get
            Set(ByVal value As runExtended())
                runField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Partial Public Class racinfo

        ''' <summary>
        ''' racinfo groups scalar values with ent, an array of runnerinfo, and forms the middle
        ''' level of the Race, racinfo, runnerinfo, runExtended chain. Reaching a runExtended from a
        ''' Race means indexing three arrays, as in race.rac(0).ent(0).run(0), and each of the three
        ''' may be Nothing after reading.
        ''' </summary>
        Private exmField As String

        Private tidField As String

        Private trkField As String

        Private sigField As String

        ''' <summary>
        ''' dat stays text, because the serializer does no date parsing for a String property.
        ''' Comparisons between dat values here and in betinfo, Ticket and dateinfo are plain string
        ''' comparisons unless the caller parses them, so two spellings of the same day do not
        ''' match.
        ''' </summary>
        Private datField As String

        ''' <summary>
        ''' rac is an Integer here, a String in betinfo and Ticket, and an array of racinfo in Race.
        ''' Matching a betinfo to this record needs a conversion: rac = 3 here and rac = "3" there
        ''' agree only after CStr on this side or Integer.Parse on the other.
        ''' </summary>
        Private racField As Integer

        Private ptmField As String

        Private grdField As String

        Private dstField As String

        Private oddField As String

        Private mxrField As Integer

        Private scrField As String

        Private znhField As String

        Private znaField As String

        Private znbField As String

        Private znfField As String

        Private se1Field As String

        Private plsField As String

        Private pllField As String

        Private pmuField As String

        Private pmbField As String

        Private lgsField As String

        ''' <summary>
        ''' mxr and nrn, like rac, are Integers that default to 0 when their elements are missing.
        ''' nrn is stored apart from ent and is never checked against ent.Length in this class.
        ''' </summary>
        Private nrnField As Integer

        Private ptdField As String

        ''' <summary>
        ''' entField is written the same way as run in runnerinfo: an ent wrapper holds one
        ''' runnerinfo element per item. It is Nothing when the wrapper is absent and a zero-length
        ''' array when the wrapper is empty.
        ''' </summary>
        Private entField() As runnerinfo

        Public Property exm() As String
            Get
                Return exmField
            End Get
            Set(ByVal value As String)
                exmField = value
            End Set
        End Property

        Public Property tid() As String
            Get
                Return tidField
            End Get
            Set(ByVal value As String)
                tidField = value
            End Set
        End Property

        ''' <summary>
        ''' tid and trk are Strings here and in betinfo, so those two can be compared between the
        ''' types directly, unlike rac.
        ''' </summary>
        Public Property trk() As String
            Get
                Return trkField
            End Get
            Set(ByVal value As String)
                trkField = value
            End Set
        End Property

        Public Property sig() As String
            Get
                Return sigField
            End Get
            Set(ByVal value As String)
                sigField = value
            End Set
        End Property

        Public Property dat() As String
            Get
                Return datField
            End Get
            Set(ByVal value As String)
                datField = value
            End Set
        End Property

        Public Property rac() As Integer
            Get
                Return racField
            End Get
            Set(ByVal value As Integer)
                racField = value
            End Set
        End Property

        Public Property ptm() As String
            Get
                Return ptmField
            End Get
            Set(ByVal value As String)
                ptmField = value
            End Set
        End Property

        Public Property grd() As String
            Get
                Return grdField
            End Get
            Set(ByVal value As String)
                grdField = value
            End Set
        End Property

        Public Property dst() As String
            Get
                Return dstField
            End Get
            Set(ByVal value As String)
                dstField = value
            End Set
        End Property

        Public Property odd() As String
            Get
                Return oddField
            End Get
            Set(ByVal value As String)
                oddField = value
            End Set
        End Property

        Public Property mxr() As Integer
            Get
                Return mxrField
            End Get
            Set(ByVal value As Integer)
                mxrField = value
            End Set
        End Property

        Public Property scr() As String
            Get
                Return scrField
            End Get
            Set(ByVal value As String)
                scrField = value
            End Set
        End Property

        Public Property znh() As String
            Get
                Return znhField
            End Get
            Set(ByVal value As String)
                znhField = value
            End Set
        End Property

        Public Property zna() As String
            Get
                Return znaField
            End Get
            Set(ByVal value As String)
                znaField = value
            End Set
        End Property

        Public Property znb() As String
            Get
                Return znbField
            End Get
            Set(ByVal value As String)
                znbField = value
            End Set
        End Property

        Public Property znf() As String
            Get
                Return znfField
            End Get
            Set(ByVal value As String)
                znfField = value
            End Set
        End Property

        Public Property se1() As String
            Get
                Return se1Field
            End Get
            Set(ByVal value As String)
                se1Field = value
            End Set
        End Property

        Public Property pls() As String
            Get
                Return plsField
            End Get
            Set(ByVal value As String)
                plsField = value
            End Set
        End Property

        Public Property pll() As String
            Get
                Return pllField
            End Get
            Set(ByVal value As String)
                pllField = value
            End Set
        End Property

        Public Property pmu() As String
            Get
                Return pmuField
            End Get
            Set(ByVal value As String)
                pmuField = value
            End Set
        End Property

        Public Property pmb() As String
            Get
                Return pmbField
            End Get
            Set(ByVal value As String)
                pmbField = value
            End Set
        End Property

        Public Property lgs() As String
            Get
                Return lgsField
            End Get
            Set(ByVal value As String)
                lgsField = value
            End Set
        End Property

        Public Property nrn() As Integer
            Get
                Return nrnField
            End Get
            Set(ByVal value As Integer)
                nrnField = value
            End Set
        End Property

        Public Property ptd() As String
            Get
                Return ptdField
            End Get
            Set(ByVal value As String)
                ptdField = value
            End Set
        End Property

        ''' <summary>
        ''' Like run, the ent getter hands back the live array. Sorting it in place, for example
        ''' with Array.Sort and a comparer on pst, reorders the entries seen by every holder of this
        ''' racinfo.
        ''' </summary>
        Public Property ent() As runnerinfo()
            Get
                Return entField
            End Get
            Set(ByVal value As runnerinfo())
                entField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Partial Public Class Race

        ''' <summary>
        ''' Race is the outermost level of the chain: exm, an Integer nrs, and rac, an array of
        ''' racinfo. nrs is a separate value with no link to rac.Length in this class, so one can
        ''' disagree with the other after reading.
        ''' </summary>
        Private exmField As String

        Private nrsField As Integer

        Private racField() As racinfo

        Public Property exm() As String
            Get
                Return exmField
            End Get
            Set(ByVal value As String)
                exmField = value
            End Set
        End Property

        Public Property nrs() As Integer
            Get
                Return nrsField
            End Get
            Set(ByVal value As Integer)
                nrsField = value
            End Set
        End Property

        ''' <summary>
        ''' Here the property named rac is an array, while each element's own rac is an Integer.
        ''' race.rac(0).rac reads the Integer of the first racinfo: the two share a name but not a
        ''' type.
        ''' </summary>
        Public Property rac() As racinfo()
            Get
                Return racField
            End Get
            Set(ByVal value As racinfo())
                racField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Partial Public Class betinfo

        ''' <summary>
        ''' betinfo keeps every value as a String, including amt, pay and rfd, which TellerTotals
        ''' holds as Double. Summing them needs parsing, and Double.Parse without a culture uses the
        ''' current culture. The text "1.50" reads as 1.5 where the decimal separator is a point,
        ''' but as 150 where the point is a group separator.
        ''' </summary>
        Private datField As String

        Private serField As String

        Private tidField As String

        Private trkField As String

        ''' <summary>
        ''' racField is text here, so rac "03" and rac "3" are different strings even though both
        ''' parse to 3.
        ''' </summary>
        Private racField As String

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
                Return datField
            End Get
            Set(ByVal value As String)
                datField = value
            End Set
        End Property

        Public Property ser() As String
            Get
                Return serField
            End Get
            Set(ByVal value As String)
                serField = value
            End Set
        End Property

        Public Property tid() As String
            Get
                Return tidField
            End Get
            Set(ByVal value As String)
                tidField = value
            End Set
        End Property

        Public Property trk() As String
            Get
                Return trkField
            End Get
            Set(ByVal value As String)
                trkField = value
            End Set
        End Property

        Public Property rac() As String
            Get
                Return racField
            End Get
            Set(ByVal value As String)
                racField = value
            End Set
        End Property

        Public Property dol() As String
            Get
                Return dolField
            End Get
            Set(ByVal value As String)
                dolField = value
            End Set
        End Property

        Public Property tps() As String
            Get
                Return tpsField
            End Get
            Set(ByVal value As String)
                tpsField = value
            End Set
        End Property

        Public Property tpl() As String
            Get
                Return tplField
            End Get
            Set(ByVal value As String)
                tplField = value
            End Set
        End Property

        Public Property prm() As String
            Get
                Return prmField
            End Get
            Set(ByVal value As String)
                prmField = value
            End Set
        End Property

        Public Property txt() As String
            Get
                Return txtField
            End Get
            Set(ByVal value As String)
                txtField = value
            End Set
        End Property

        Public Property amt() As String
            Get
                Return amtField
            End Get
            Set(ByVal value As String)
                amtField = value
            End Set
        End Property

        Public Property pay() As String
            Get
                Return payField
            End Get
            Set(ByVal value As String)
                payField = value
            End Set
        End Property

        Public Property rfd() As String
            Get
                Return rfdField
            End Get
            Set(ByVal value As String)
                rfdField = value
            End Set
        End Property

        ''' <summary>
        ''' sts, like every value in betinfo, is free text with no set of allowed values enforced
        ''' here. A test against one particular value leaves every other text, including Nothing, to
        ''' fall through to whatever branch the caller chose.
        ''' </summary>
        Public Property sts() As String
            Get
                Return stsField
            End Get
            Set(ByVal value As String)
                stsField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Partial Public Class BetList

        ''' <summary>
        ''' BetList wraps an array of betinfo records together with exm, lid, sdt, edt and bct. lid
        ''' is a Long here and in Ticket and TellerTotals, but a String in account, so joining
        ''' account records to these needs Long.Parse or CStr on one side.
        ''' </summary>
        Private exmField As String

        Private lidField As Long

        Private sdtField As String

        Private edtField As String

        ''' <summary>
        ''' bct is an Integer stored independently of bet. This class never sets it from bet.Length
        ''' or checks the two against each other.
        ''' </summary>
        Private bctField As Integer

        ''' <summary>
        ''' betField is written as a bet wrapper holding betinfo elements. As with the other arrays
        ''' here, it is Nothing when the wrapper is missing, so check it before reading bet.Length.
        ''' </summary>
        Private betField() As betinfo

        Public Property exm() As String
            Get
                Return exmField
            End Get
            Set(ByVal value As String)
                exmField = value
            End Set
        End Property

        Public Property lid() As Long
            Get
                Return lidField
            End Get
            Set(ByVal value As Long)
                lidField = value
            End Set
        End Property

        ''' <summary>
        ''' sdt and edt are text like dat. Nothing here checks that one comes before the other or
        ''' that the dat of each bet entry falls between them.
        ''' </summary>
        Public Property sdt() As String
            Get
                Return sdtField
            End Get
            Set(ByVal value As String)
                sdtField = value
            End Set
        End Property

        Public Property edt() As String
            Get
                Return edtField
            End Get
            Set(ByVal value As String)
                edtField = value
            End Set
        End Property

        Public Property bct() As Integer
            Get
                Return bctField
            End Get
            Set(ByVal value As Integer)
                bctField = value
            End Set
        End Property

        Public Property bet() As betinfo()
            Get
                Return betField
            End Get
            Set(ByVal value As betinfo())
                betField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Partial Public Class dateinfo

        ''' <summary>
        ''' dateinfo wraps a single dat string so that a list of dates can travel as an array of
        ''' elements. Inside BetDates, each entry is written as a dateinfo element containing its
        ''' own dat element.
        ''' </summary>
        Private datField As String

        Public Property dat() As String
            Get
                Return datField
            End Get
            Set(ByVal value As String)
                datField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Partial Public Class BetDates

        ''' <summary>
        ''' BetDates pairs exm, sid and an Integer dct with the dateinfo array dt. dct is stored
        ''' separately and is not checked against dt.Length, so loops should use dt's bounds after a
        ''' Nothing check.
        ''' </summary>
        Private exmField As String

        Private sidField As String

        Private dctField As Integer

        Private dtField() As dateinfo

        Public Property exm() As String
            Get
                Return exmField
            End Get
            Set(ByVal value As String)
                exmField = value
            End Set
        End Property

        Public Property sid() As String
            Get
                Return sidField
            End Get
            Set(ByVal value As String)
                sidField = value
            End Set
        End Property

        Public Property dct() As Integer
            Get
                Return dctField
            End Get
            Set(ByVal value As Integer)
                dctField = value
            End Set
        End Property

        ''' <summary>
        ''' The dt property returns the array itself, and each entry's text sits one level down in
        ''' dat. Listing the strings therefore means reading dt(i).dat for each i rather than using
        ''' the entries directly.
        ''' </summary>
        Public Property dt() As dateinfo()
            Get
                Return dtField
            End Get
            Set(ByVal value As dateinfo())
                dtField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' account is the only class here declared without Partial. VB still lets other Partial
    ''' declarations of the same name in this namespace merge with it, and it carries the same
    ''' serializer attributes as the rest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
     Public Class account
        ''' <summary>
        ''' account keeps four name pairs: exm with exmUS, acc with accUS, pin with pinUS, and bal
        ''' with balUS. Each member of a pair is its own string, and setting one never updates the
        ''' other.
        ''' </summary>
        Private exmField As String

        Private exmUSField As String

        Private lidField As String

        Private orgField As String

        Private grpField As String

        Private venField As String

        Private accField As String

        Private pinField As String

        Private accUSField As String

        Private pinUSField As String

        Private balField As String

        Private balUSField As String

        Public Property exm() As String
            Get
                Return exmField
            End Get
            Set(ByVal value As String)
                exmField = value
            End Set
        End Property

        Public Property exmUS() As String
            Get
                Return exmUSField
            End Get
            Set(ByVal value As String)
                exmUSField = value
            End Set
        End Property

        ''' <summary>
        ''' lid is a String in account but a Long in BetList, Ticket and TellerTotals. A lid element
        ''' with leading zeros keeps them here but loses them when read into a Long.
        ''' </summary>
        Public Property lid() As String
            Get
                Return lidField
            End Get
            Set(ByVal value As String)
                lidField = value
            End Set
        End Property

        Public Property org() As String
            Get
                Return orgField
            End Get
            Set(ByVal value As String)
                orgField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return grpField
            End Get
            Set(ByVal value As String)
                grpField = value
            End Set
        End Property

        Public Property ven() As String
            Get
                Return venField
            End Get
            Set(ByVal value As String)
                venField = value
            End Set
        End Property

        Public Property acc() As String
            Get
                Return accField
            End Get
            Set(ByVal value As String)
                accField = value
            End Set
        End Property

        Public Property pin() As String
            Get
                Return pinField
            End Get
            Set(ByVal value As String)
                pinField = value
            End Set
        End Property

        Public Property accUS() As String
            Get
                Return accUSField
            End Get
            Set(ByVal value As String)
                accUSField = value
            End Set
        End Property

        Public Property pinUS() As String
            Get
                Return pinUSField
            End Get
            Set(ByVal value As String)
                pinUSField = value
            End Set
        End Property

        ''' <summary>
        ''' bal and balUS are strings, so this class never computes or rounds a balance: the text
        ''' arrives and leaves as written. The same two names recur in balance with the same String
        ''' type.
        ''' </summary>
        Public Property bal() As String
            Get
                Return balField
            End Get
            Set(ByVal value As String)
                balField = value
            End Set
        End Property

        Public Property balUS() As String
            Get
                Return balUSField
            End Get
            Set(ByVal value As String)
                balUSField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Partial Public Class balanceComs

        ''' <summary>
        ''' balanceComs wraps an array of account records with exm and an Integer cnt. cnt is stored
        ''' apart from the array and is not compared with its length here.
        ''' </summary>
        Private exmField As String

        Private cntField As Integer

        ''' <summary>
        ''' The array property is named venue while its items are account objects. Under default
        ''' array handling, the XML is a venue wrapper containing account elements, so renaming
        ''' either the property or the class changes a different element name.
        ''' </summary>
        Private venueField() As account

        Public Property exm() As String
            Get
                Return exmField
            End Get
            Set(ByVal value As String)
                exmField = value
            End Set
        End Property

        Public Property cnt() As Integer
            Get
                Return cntField
            End Get
            Set(ByVal value As Integer)
                cntField = value
            End Set
        End Property

        ''' <summary>
        ''' The venue getter returns the stored array itself. Code that edits venue(i).bal in place
        ''' changes this balanceComs directly.
        ''' </summary>
        Public Property venue() As account()
            Get
                Return venueField
            End Get
            Set(ByVal value As account())
                venueField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Partial Public Class balance

        ''' <summary>
        ''' balance carries exm, exmUS, bal and balUS with the same names and String types as in
        ''' account, but the two are separate classes. An account cannot be used as a balance
        ''' without copying those four properties across.
        ''' </summary>
        Private exmField As String

        Private exmUSField As String

        Private balField As String

        Private balUSField As String

        Public Property exm() As String
            Get
                Return exmField
            End Get
            Set(ByVal value As String)
                exmField = value
            End Set
        End Property

        Public Property exmUS() As String
            Get
                Return exmUSField
            End Get
            Set(ByVal value As String)
                exmUSField = value
            End Set
        End Property

        Public Property bal() As String
            Get
                Return balField
            End Get
            Set(ByVal value As String)
                balField = value
            End Set
        End Property

        Public Property balUS() As String
            Get
                Return balUSField
            End Get
            Set(ByVal value As String)
                balUSField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Partial Public Class UserInfo

        ''' <summary>
        ''' UserInfo holds nam, pwd, cmy, org and grp as text, plus two Integer values, log and lev.
        ''' Those two default to 0 and read back as 0 when their elements are missing.
        ''' </summary>
        Private exmField As String

        Private namField As String

        Private pwdField As String

        Private cmyField As String

        Private orgField As String

        Private grpField As String

        Private logField As Integer

        Private levField As Integer

        Public Property exm() As String
            Get
                Return exmField
            End Get
            Set(ByVal value As String)
                exmField = value
            End Set
        End Property

        Public Property nam() As String
            Get
                Return namField
            End Get
            Set(ByVal value As String)
                namField = value
            End Set
        End Property

        Public Property pwd() As String
            Get
                Return pwdField
            End Get
            Set(ByVal value As String)
                pwdField = value
            End Set
        End Property

        Public Property cmy() As String
            Get
                Return cmyField
            End Get
            Set(ByVal value As String)
                cmyField = value
            End Set
        End Property

        Public Property org() As String
            Get
                Return orgField
            End Get
            Set(ByVal value As String)
                orgField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return grpField
            End Get
            Set(ByVal value As String)
                grpField = value
            End Set
        End Property

        Public Property log() As Integer
            Get
                Return logField
            End Get
            Set(ByVal value As Integer)
                logField = value
            End Set
        End Property

        Public Property lev() As Integer
            Get
                Return levField
            End Get
            Set(ByVal value As Integer)
                levField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Partial Public Class Ticket

        ''' <summary>
        ''' Ticket shares many String names with betinfo (dat, ser, trk, rac, dol, tps, tpl, prm,
        ''' txt, amt, pay and sts) but has no tid or rfd. It adds lid as a Long, grp, btm, ven, fpc,
        ''' bts, cdt and ctm as Strings, and flg as an Integer.
        ''' </summary>
        Private exmField As String

        ''' <summary>
        ''' lidField is a Long, so values beyond Integer's range fit. A lid element holding
        ''' non-numeric text makes deserialization of the whole Ticket throw.
        ''' </summary>
        Private lidField As Long

        Private grpField As String

        Private datField As String

        Private btmField As String

        Private serField As String

        Private venField As String

        Private racField As String

        Private trkField As String

        Private dolField As String

        Private tpsField As String

        Private tplField As String

        Private prmField As String

        Private fpcField As String

        Private txtField As String

        Private btsField As String

        Private stsField As String

        Private amtField As String

        Private payField As String

        Private cdtField As String

        Private ctmField As String

        ''' <summary>
        ''' flg is an Integer here and in TellerTotals. It reads back as 0 when the element is
        ''' missing, the same as an explicit 0.
        ''' </summary>
        Private flgField As Integer

        Public Property exm() As String
            Get
                Return exmField
            End Get
            Set(ByVal value As String)
                exmField = value
            End Set
        End Property

        Public Property lid() As Long
            Get
                Return lidField
            End Get
            Set(ByVal value As Long)
                lidField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return grpField
            End Get
            Set(ByVal value As String)
                grpField = value
            End Set
        End Property

        Public Property dat() As String
            Get
                Return datField
            End Get
            Set(ByVal value As String)
                datField = value
            End Set
        End Property

        Public Property btm() As String
            Get
                Return btmField
            End Get
            Set(ByVal value As String)
                btmField = value
            End Set
        End Property

        Public Property ser() As String
            Get
                Return serField
            End Get
            Set(ByVal value As String)
                serField = value
            End Set
        End Property

        Public Property ven() As String
            Get
                Return venField
            End Get
            Set(ByVal value As String)
                venField = value
            End Set
        End Property

        Public Property rac() As String
            Get
                Return racField
            End Get
            Set(ByVal value As String)
                racField = value
            End Set
        End Property

        Public Property trk() As String
            Get
                Return trkField
            End Get
            Set(ByVal value As String)
                trkField = value
            End Set
        End Property

        Public Property dol() As String
            Get
                Return dolField
            End Get
            Set(ByVal value As String)
                dolField = value
            End Set
        End Property

        Public Property tps() As String
            Get
                Return tpsField
            End Get
            Set(ByVal value As String)
                tpsField = value
            End Set
        End Property

        Public Property tpl() As String
            Get
                Return tplField
            End Get
            Set(ByVal value As String)
                tplField = value
            End Set
        End Property

        Public Property prm() As String
            Get
                Return prmField
            End Get
            Set(ByVal value As String)
                prmField = value
            End Set
        End Property

        Public Property fpc() As String
            Get
                Return fpcField
            End Get
            Set(ByVal value As String)
                fpcField = value
            End Set
        End Property

        Public Property txt() As String
            Get
                Return txtField
            End Get
            Set(ByVal value As String)
                txtField = value
            End Set
        End Property

        Public Property bts() As String
            Get
                Return btsField
            End Get
            Set(ByVal value As String)
                btsField = value
            End Set
        End Property

        Public Property sts() As String
            Get
                Return stsField
            End Get
            Set(ByVal value As String)
                stsField = value
            End Set
        End Property

        ''' <summary>
        ''' amt and pay are Strings on Ticket but Doubles on TellerTotals. Moving a value from one
        ''' to the other needs Double.Parse on the way in and a ToString on the way out, and the
        ''' culture used by each decides the decimal separator.
        ''' </summary>
        Public Property amt() As String
            Get
                Return amtField
            End Get
            Set(ByVal value As String)
                amtField = value
            End Set
        End Property

        Public Property pay() As String
            Get
                Return payField
            End Get
            Set(ByVal value As String)
                payField = value
            End Set
        End Property

        Public Property cdt() As String
            Get
                Return cdtField
            End Get
            Set(ByVal value As String)
                cdtField = value
            End Set
        End Property

        Public Property ctm() As String
            Get
                Return ctmField
            End Get
            Set(ByVal value As String)
                ctmField = value
            End Set
        End Property

        Public Property flg() As Integer
            Get
                Return flgField
            End Get
            Set(ByVal value As Integer)
                flgField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Partial Public Class TellerTotals

        ''' <summary>
        ''' TellerTotals is the only class here built mostly from numbers: exm, typ, nam and atm are
        ''' its only Strings, idx and lid are Longs, and the rest are Integers and Doubles. Every
        ''' numeric property is always written, even at 0.
        ''' </summary>
        Private exmField As String

        Private actField As Integer

        Private typField As String

        ''' <summary>
        ''' idx and lid are both Longs, and each defaults to 0 until set or read from XML.
        ''' </summary>
        Private idxField As Long

        Private lidField As Long

        Private tlrField As Integer

        Private flgField As Integer

        Private namField As String

        Private atmField As String

        Private fdjField As Integer

        ''' <summary>
        ''' The serializer writes Double values through XmlConvert with invariant formatting, so
        ''' 12.5 goes out as 12.5 whatever the thread culture. On reading, text with a comma
        ''' decimal, such as 12,5, makes deserialization throw.
        ''' </summary>
        Private fltField As Double

        Private cdbField As Integer

        Private cctField As Integer

        Private cmtField As Double

        Private trnField As Integer

        ''' <summary>
        ''' The numeric fields come in adjacent Integer and Double pairs: cct with cmt, trn with
        ''' amt, rct with rfd, pct with pay, rtn with rmt, and pnt with pmt. Each is stored on its
        ''' own, and setting one never changes its neighbour.
        ''' </summary>
        Private amtField As Double

        Private rctField As Integer

        Private rfdField As Double

        Private pctField As Integer

        Private payField As Double

        Private rtnField As Integer

        Private rmtField As Double

        Private pntField As Integer

        Private pmtField As Double

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property act() As Integer
            Get
                Return Me.actField
            End Get
            Set(ByVal value As Integer)
                Me.actField = value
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

        Public Property idx() As Long
            Get
                Return Me.idxField
            End Get
            Set(ByVal value As Long)
                Me.idxField = value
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

        Public Property tlr() As Integer
            Get
                Return Me.tlrField
            End Get
            Set(ByVal value As Integer)
                Me.tlrField = value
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

        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set(ByVal value As String)
                Me.namField = value
            End Set
        End Property

        Public Property atm() As String
            Get
                Return Me.atmField
            End Get
            Set(ByVal value As String)
                Me.atmField = value
            End Set
        End Property

        Public Property fdj() As Integer
            Get
                Return Me.fdjField
            End Get
            Set(ByVal value As Integer)
                Me.fdjField = value
            End Set
        End Property

        Public Property flt() As Double
            Get
                Return Me.fltField
            End Get
            Set(ByVal value As Double)
                Me.fltField = value
            End Set
        End Property

        Public Property cdb() As Integer
            Get
                Return Me.cdbField
            End Get
            Set(ByVal value As Integer)
                Me.cdbField = value
            End Set
        End Property

        Public Property cct() As Integer
            Get
                Return Me.cctField
            End Get
            Set(ByVal value As Integer)
                Me.cctField = value
            End Set
        End Property

        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set(ByVal value As Double)
                Me.cmtField = value
            End Set
        End Property

        Public Property trn() As Integer
            Get
                Return Me.trnField
            End Get
            Set(ByVal value As Integer)
                Me.trnField = value
            End Set
        End Property

        ''' <summary>
        ''' Double arithmetic on these values carries binary rounding: adding 0.1 and 0.2 gives
        ''' 0.30000000000000004. An equality test between a sum of amt values and an expected total
        ''' can therefore fail unless both are rounded first.
        ''' </summary>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set(ByVal value As Double)
                Me.amtField = value
            End Set
        End Property

        Public Property rct() As Integer
            Get
                Return Me.rctField
            End Get
            Set(ByVal value As Integer)
                Me.rctField = value
            End Set
        End Property

        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set(ByVal value As Double)
                Me.rfdField = value
            End Set
        End Property

        Public Property pct() As Integer
            Get
                Return Me.pctField
            End Get
            Set(ByVal value As Integer)
                Me.pctField = value
            End Set
        End Property

        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set(ByVal value As Double)
                Me.payField = value
            End Set
        End Property

        Public Property rtn() As Integer
            Get
                Return Me.rtnField
            End Get
            Set(ByVal value As Integer)
                Me.rtnField = value
            End Set
        End Property

        Public Property rmt() As Double
            Get
                Return Me.rmtField
            End Get
            Set(ByVal value As Double)
                Me.rmtField = value
            End Set
        End Property

        Public Property pnt() As Integer
            Get
                Return Me.pntField
            End Get
            Set(ByVal value As Integer)
                Me.pntField = value
            End Set
        End Property

        ''' <summary>
        ''' pmt is the last property of TellerTotals. Like every Double here, it defaults to 0.0 and
        ''' is always written, so after reading, a zero from the service and a missing element
        ''' cannot be told apart.
        ''' </summary>
        Public Property pmt() As Double
            Get
                Return Me.pmtField
            End Get
            Set(ByVal value As Double)
                Me.pmtField = value
            End Set
        End Property
    End Class

End Namespace
