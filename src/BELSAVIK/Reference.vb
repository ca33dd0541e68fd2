' Defines the data records that a SOAP web-service client sends and receives as XML, organised
' into four groups. The first is a venue-totals tree (VenTotals, then orginfo, then grpinfo, then
' veninfo). The others are a flat teller list (TellerVenuesClass holding telven rows), a
' race-entries tree (Entries, EntriesRaceInfo, EntriesRunnerinfo) and a soccer tree (Soccer,
' SoccerMatchInfo, SoccerPropInfo), plus flat transaction and runner records. Every class except
' VirtualLineinfo is a passive holder: private fields behind public read/write properties with no
' logic. XmlSerializer fills these through the setters when reading and reads them back through
' the getters when writing. Nesting exists only through array properties, and each class that
' holds an array also has Integer members that no code here ties to the array's length. All types
' are qualified by the namespace in their XmlType attribute, so property names plus that namespace
' make up the wire contract.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELSAVIK
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tote-service.example/")>  _
    Partial Public Class transactioninfo
        
        ''' <summary>
        ''' A flat record with no nested arrays: 42 private fields, each exposed by one property of
        ''' the same type whose accessors only read or write it. The Serializable attribute also
        ''' lets runtime formatters copy these private fields directly, so any new field must be of
        ''' a serializable type.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' String members become Nothing when their element is missing from the incoming XML, and
        ''' XmlSerializer omits them from output while Nothing. Callers must test for Nothing before
        ''' calling string methods on them.
        ''' </summary>
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        ''' <summary>
        ''' Declared Long (Int64), so it can carry values above 2,147,483,647. telven declares lid
        ''' as String, so moving a value between the two classes needs CLng or Long.Parse, which
        ''' throws on non-numeric text.
        ''' </summary>
        Private lidField As Long
        
        ''' <summary>
        ''' Declared Integer here, but veninfo and telven declare tlr as String. An XML value
        ''' outside the Int32 range, such as 3000000000, makes deserialization of the whole response
        ''' fail instead of truncating the value.
        ''' </summary>
        Private tlrField As Integer
        
        Private venField As String
        
        Private tidField As String
        
        Private trkField As String
        
        Private ticField As String
        
        Private serField As String
        
        ''' <summary>
        ''' Kept as a String, so the serializer does no date or time parsing. Whatever text the
        ''' service sends is passed through unchanged, and any parsing or format checking has to
        ''' happen in calling code.
        ''' </summary>
        Private datField As String
        
        Private btmField As String
        
        Private sigField As String
        
        ''' <summary>
        ''' An Integer here, while in Entries the same name rac is an array of EntriesRaceInfo. Code
        ''' that handles several of these classes cannot assume one type for a given member name.
        ''' </summary>
        Private racField As Integer
        
        ''' <summary>
        ''' Single keeps only about seven significant digits. An XML value of 0.1 reads back as
        ''' roughly 0.100000001 once widened to Double, and that error carries into any Double
        ''' arithmetic done with it.
        ''' </summary>
        Private exrField As Single
        
        ''' <summary>
        ''' Doubles are binary fractions, so 0.1 + 0.2 yields 0.30000000000000004. Values that are
        ''' summed or compared for equality need rounding to the intended number of decimals first.
        ''' </summary>
        Private dolField As Double
        
        ''' <summary>
        ''' Value-type members such as this Integer have no companion Specified member, so they are
        ''' always written. A missing element leaves 0, which cannot be told apart from an explicit
        ''' 0.
        ''' </summary>
        Private wonField As Integer
        
        Private tpsField As String
        
        Private boxField As String
        
        Private txtField As String
        
        Private curField As String
        
        ''' <summary>
        ''' amt, pay, rfd and cmt are four independent Doubles. This class computes none of them
        ''' from the others, so any relationship between them holds only if whoever fills the record
        ''' keeps it.
        ''' </summary>
        Private amtField As Double
        
        Private payField As Double
        
        Private rfdField As Double
        
        Private cmtField As Double
        
        ''' <summary>
        ''' Like dat, a String with no parsing applied, so its format is whatever the sender
        ''' produced.
        ''' </summary>
        Private rtmField As String
        
        Private cdtField As String
        
        Private ctmField As String
        
        Private stsField As String
        
        Private rsnField As String
        
        ''' <summary>
        ''' An Integer here but a String in telven. Comparing the two requires converting the text
        ''' first, for example Integer.Parse("1") = 1, and that call throws on blank or non-numeric
        ''' input.
        ''' </summary>
        Private flgField As Integer
        
        Private sptField As String
        
        ''' <summary>
        ''' An Integer here but a String in veninfo. Text such as "007" would become 7 if converted
        ''' for this member, so leading zeros do not survive a copy in that direction.
        ''' </summary>
        Private clrField As Integer
        
        ''' <summary>
        ''' A second Long member, with the same Int64 range as lid. Assigning it to an Integer
        ''' variable raises an OverflowException for values above 2,147,483,647.
        ''' </summary>
        Private ldxField As Long
        
        Private vnsField As String
        
        ''' <summary>
        ''' Also a Long. telven has no member of this name, so nothing in the teller rows lines up
        ''' with it directly.
        ''' </summary>
        Private cidField As Long
        
        Private cntField As Integer
        
        ''' <summary>
        ''' An independent Double. No code here derives it from amt, pay or the other totals in this
        ''' record.
        ''' </summary>
        Private balField As Double
        
        ''' <summary>
        ''' An Integer like won; a missing element reads as 0.
        ''' </summary>
        Private w2gField As Integer
        
        ''' <summary>
        ''' stx and wtx are the last two Doubles of the record. They are written in round-trip form,
        ''' so a value that is read and then re-sent keeps its exact binary value.
        ''' </summary>
        Private stxField As Double
        
        Private wtxField As Double
        
        ''' <summary>
        ''' Each property has the same shape: Get returns the backing field and Set stores the value
        ''' without checks. No XmlElement attribute fixes the XML name, so renaming a property
        ''' renames its element and breaks exchange with the service.
        ''' </summary>
        Public Property exm() As String
            Get
                ' Returns the field itself, with no default substituted, so an unset string yields
                ' Nothing.
                Return Me.exmField
            End Get
            Set
                ' Stores the incoming value verbatim; there is no trimming, length limit or
                ' validation anywhere in this class.
                Me.exmField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated on several classes (transactioninfo, VenTotals, telven, TellerVenuesClass).
        ''' Each copy is separate, so setting it on one record never changes another.
        ''' </summary>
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
        
        ''' <summary>
        ''' The property type must stay Long to match the field. Narrowing it to Integer would make
        ''' any incoming value above the Int32 range fail deserialization.
        ''' </summary>
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Named the same as the String tlr in veninfo and telven but typed Integer, so generic
        ''' code that copies by name must convert rather than assign directly.
        ''' </summary>
        Public Property tlr() As Integer
            Get
                Return Me.tlrField
            End Get
            Set
                Me.tlrField = value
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
        
        Public Property tic() As String
            Get
                Return Me.ticField
            End Get
            Set
                Me.ticField = value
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
        
        ''' <summary>
        ''' Getter and setter pass the text through unchanged; callers that need a date must parse
        ''' it themselves and handle failure.
        ''' </summary>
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
        
        ''' <summary>
        ''' A plain Integer property; a missing element on input leaves 0.
        ''' </summary>
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Single travels as text and is parsed back as Single, so precision beyond about seven
        ''' digits sent by the service is lost at this point.
        ''' </summary>
        Public Property exr() As Single
            Get
                Return Me.exrField
            End Get
            Set
                Me.exrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored Double unchanged; rounding for display is left to the caller.
        ''' </summary>
        Public Property dol() As Double
            Get
                Return Me.dolField
            End Get
            Set
                Me.dolField = value
            End Set
        End Property
        
        Public Property won() As Integer
            Get
                Return Me.wonField
            End Get
            Set
                Me.wonField = value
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
        
        Public Property cur() As String
            Get
                Return Me.curField
            End Get
            Set
                Me.curField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No setter logic ties this to pay, rfd or cmt, so updating one does not adjust the
        ''' others.
        ''' </summary>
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
        
        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set
                Me.cmtField = value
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
        
        ''' <summary>
        ''' cdt and ctm are separate Strings. Combining them into one moment in time requires
        ''' caller-side parsing of both.
        ''' </summary>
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
        
        Public Property rsn() As String
            Get
                Return Me.rsnField
            End Get
            Set
                Me.rsnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer-typed; an incoming value such as "Y" fails to parse and stops deserialization of
        ''' the response.
        ''' </summary>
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
        
        ''' <summary>
        ''' Remains Integer in this class even though veninfo.clr is a String.
        ''' </summary>
        Public Property clr() As Integer
            Get
                Return Me.clrField
            End Get
            Set
                Me.clrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Long-typed like lid, and handled the same way.
        ''' </summary>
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
        ''' Long-typed; values above the Int32 range are legal here.
        ''' </summary>
        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain Integer. This record has no array, so nothing here relates it to any element
        ''' count.
        ''' </summary>
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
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
        
        ''' <summary>
        ''' A missing element reads as 0, the same as the other Integer members.
        ''' </summary>
        Public Property w2g() As Integer
            Get
                Return Me.w2gField
            End Get
            Set
                Me.w2gField = value
            End Set
        End Property
        
        Public Property stx() As Double
            Get
                Return Me.stxField
            End Get
            Set
                Me.stxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last property of transactioninfo; like every member here, it has no cross-field
        ''' logic.
        ''' </summary>
        Public Property wtx() As Double
            Get
                Return Me.wtxField
            End Get
            Set
                Me.wtxField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tote-service.example/")>  _
    Partial Public Class veninfo
        
        ''' <summary>
        ''' A per-venue totals row with 26 members: String identifiers, eight Double sums and seven
        ''' Integer tallies. grpinfo collects these rows in its venue array.
        ''' </summary>
        Private exmField As String
        
        Private atmField As String
        
        Private venField As String
        
        Private vnsField As String
        
        Private typField As String
        
        Private slrField As String
        
        ''' <summary>
        ''' Unlike transactioninfo.clr, this is a String, so the text is kept exactly as sent,
        ''' leading zeros or spaces included.
        ''' </summary>
        Private clrField As String
        
        ''' <summary>
        ''' Also a String here, so it cannot be compared with transactioninfo.tlr (Integer) without
        ''' converting one side.
        ''' </summary>
        Private tlrField As String
        
        Private samField As String
        
        Private camField As String
        
        Private namField As String
        
        ''' <summary>
        ''' The eight Doubles from amt to cdb are stored independently. Nothing checks them against
        ''' the same-named totals in grpinfo or orginfo, so parent and child figures agree only as
        ''' far as the service sent them that way.
        ''' </summary>
        Private amtField As Double
        
        Private payField As Double
        
        Private rfdField As Double
        
        Private rmtField As Double
        
        Private cmtField As Double
        
        Private fmtField As Double
        
        Private pmtField As Double
        
        Private cdbField As Double
        
        ''' <summary>
        ''' The seven Integers from pnt to rfs are Int32. An out-of-range value in the XML fails the
        ''' whole deserialization rather than wrapping.
        ''' </summary>
        Private pntField As Integer
        
        Private btsField As Integer
        
        Private ptsField As Integer
        
        Private ctsField As Integer
        
        Private ftsField As Integer
        
        Private rtsField As Integer
        
        Private rfsField As Integer
        
        ''' <summary>
        ''' Present on each class of the totals tree (VenTotals, orginfo, grpinfo, veninfo). Each
        ''' level keeps its own copy, which is not inherited from the parent.
        ''' </summary>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        ''' <summary>
        ''' atm is held as a String with no parsing, as are the other text members of this row.
        ''' </summary>
        Public Property atm() As String
            Get
                Return Me.atmField
            End Get
            Set
                Me.atmField = value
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
        
        Public Property vns() As String
            Get
                Return Me.vnsField
            End Get
            Set
                Me.vnsField = value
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
        
        Public Property slr() As String
            Get
                Return Me.slrField
            End Get
            Set
                Me.slrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the text as received; converting it to match transactioninfo.clr needs an
        ''' explicit parse.
        ''' </summary>
        Public Property clr() As String
            Get
                Return Me.clrField
            End Get
            Set
                Me.clrField = value
            End Set
        End Property
        
        Public Property tlr() As String
            Get
                Return Me.tlrField
            End Get
            Set
                Me.tlrField = value
            End Set
        End Property
        
        Public Property sam() As String
            Get
                Return Me.samField
            End Get
            Set
                Me.samField = value
            End Set
        End Property
        
        Public Property cam() As String
            Get
                Return Me.camField
            End Get
            Set
                Me.camField = value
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
        ''' Reads the venue-level Double as stored; summing these across a grpinfo.venue array is
        ''' left to the caller.
        ''' </summary>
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
        
        Public Property rmt() As Double
            Get
                Return Me.rmtField
            End Get
            Set
                Me.rmtField = value
            End Set
        End Property
        
        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set
                Me.cmtField = value
            End Set
        End Property
        
        Public Property fmt() As Double
            Get
                Return Me.fmtField
            End Get
            Set
                Me.fmtField = value
            End Set
        End Property
        
        Public Property pmt() As Double
            Get
                Return Me.pmtField
            End Get
            Set
                Me.pmtField = value
            End Set
        End Property
        
        Public Property cdb() As Double
            Get
                Return Me.cdbField
            End Get
            Set
                Me.cdbField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Integer tallies expose their fields directly, so a missing element shows as 0.
        ''' </summary>
        Public Property pnt() As Integer
            Get
                Return Me.pntField
            End Get
            Set
                Me.pntField = value
            End Set
        End Property
        
        Public Property bts() As Integer
            Get
                Return Me.btsField
            End Get
            Set
                Me.btsField = value
            End Set
        End Property
        
        Public Property pts() As Integer
            Get
                Return Me.ptsField
            End Get
            Set
                Me.ptsField = value
            End Set
        End Property
        
        Public Property cts() As Integer
            Get
                Return Me.ctsField
            End Get
            Set
                Me.ctsField = value
            End Set
        End Property
        
        Public Property fts() As Integer
            Get
                Return Me.ftsField
            End Get
            Set
                Me.ftsField = value
            End Set
        End Property
        
        Public Property rts() As Integer
            Get
                Return Me.rtsField
            End Get
            Set
                Me.rtsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last member of veninfo. Adding members after it adds new elements that the service
        ''' side must also expect.
        ''' </summary>
        Public Property rfs() As Integer
            Get
                Return Me.rfsField
            End Get
            Set
                Me.rfsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tote-service.example/")>  _
    Partial Public Class grpinfo
        
        ''' <summary>
        ''' The middle level of the totals tree, with the same Double and Integer members as veninfo
        ''' plus nvn and the venue array. Because the class is Partial, members can be added in
        ''' another file, but it must keep a public parameterless constructor or XmlSerializer
        ''' cannot create it.
        ''' </summary>
        Private exmField As String
        
        Private grpField As String
        
        ''' <summary>
        ''' Stored separately from venue, and nothing keeps nvn equal to venue.Length. Loops must
        ''' use the array's own length and check venue for Nothing even when nvn is above 0.
        ''' </summary>
        Private nvnField As Integer
        
        ''' <summary>
        ''' The group's own Doubles are not computed from the venue rows; they hold whatever was
        ''' assigned or received.
        ''' </summary>
        Private amtField As Double
        
        Private payField As Double
        
        Private rfdField As Double
        
        Private rmtField As Double
        
        Private cmtField As Double
        
        Private fmtField As Double
        
        Private pmtField As Double
        
        Private cdbField As Double
        
        Private pntField As Integer
        
        Private btsField As Integer
        
        Private ptsField As Integer
        
        Private ctsField As Integer
        
        Private ftsField As Integer
        
        Private rtsField As Integer
        
        Private rfsField As Integer
        
        ''' <summary>
        ''' Nothing until assigned. After a read it is Nothing when the venue element is missing,
        ''' and a zero-length array when the element is present but empty.
        ''' </summary>
        Private venueField() As veninfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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
        
        Public Property rmt() As Double
            Get
                Return Me.rmtField
            End Get
            Set
                Me.rmtField = value
            End Set
        End Property
        
        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set
                Me.cmtField = value
            End Set
        End Property
        
        Public Property fmt() As Double
            Get
                Return Me.fmtField
            End Get
            Set
                Me.fmtField = value
            End Set
        End Property
        
        Public Property pmt() As Double
            Get
                Return Me.pmtField
            End Get
            Set
                Me.pmtField = value
            End Set
        End Property
        
        Public Property cdb() As Double
            Get
                Return Me.cdbField
            End Get
            Set
                Me.cdbField = value
            End Set
        End Property
        
        Public Property pnt() As Integer
            Get
                Return Me.pntField
            End Get
            Set
                Me.pntField = value
            End Set
        End Property
        
        Public Property bts() As Integer
            Get
                Return Me.btsField
            End Get
            Set
                Me.btsField = value
            End Set
        End Property
        
        Public Property pts() As Integer
            Get
                Return Me.ptsField
            End Get
            Set
                Me.ptsField = value
            End Set
        End Property
        
        Public Property cts() As Integer
            Get
                Return Me.ctsField
            End Get
            Set
                Me.ctsField = value
            End Set
        End Property
        
        Public Property fts() As Integer
            Get
                Return Me.ftsField
            End Get
            Set
                Me.ftsField = value
            End Set
        End Property
        
        Public Property rts() As Integer
            Get
                Return Me.rtsField
            End Get
            Set
                Me.rtsField = value
            End Set
        End Property
        
        Public Property rfs() As Integer
            Get
                Return Me.rfsField
            End Get
            Set
                Me.rfsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no XmlArray or XmlArrayItem attribute, this is written as a venue element
        ''' containing one veninfo element per entry. A null entry inside the array is written as an
        ''' empty nil-marked veninfo element.
        ''' </summary>
        Public Property venue() As veninfo()
            Get
                ' Returns the live array reference, not a copy, so editing an entry through it
                ' changes this grpinfo.
                Return Me.venueField
            End Get
            Set
                ' Replaces the whole array. XmlSerializer builds the array at its final size and
                ' assigns it here in a single call.
                Me.venueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tote-service.example/")>  _
    Partial Public Class orginfo
        
        ''' <summary>
        ''' One level above grpinfo, with the same Double and Integer totals, the ngp Integer and a
        ''' group array of grpinfo.
        ''' </summary>
        Private exmField As String
        
        Private orgField As String
        
        ''' <summary>
        ''' Like grpinfo.nvn, set independently of group.Length. Code must rely on the array's
        ''' actual length, not this value.
        ''' </summary>
        Private ngpField As Integer
        
        ''' <summary>
        ''' Stored, not summed from the group array; equality with the sum of child amt values is
        ''' not enforced.
        ''' </summary>
        Private amtField As Double
        
        Private payField As Double
        
        Private rfdField As Double
        
        Private rmtField As Double
        
        Private cmtField As Double
        
        Private fmtField As Double
        
        Private pmtField As Double
        
        Private cdbField As Double
        
        Private pntField As Integer
        
        Private btsField As Integer
        
        Private ptsField As Integer
        
        Private ctsField As Integer
        
        Private ftsField As Integer
        
        Private rtsField As Integer
        
        Private rfsField As Integer
        
        ''' <summary>
        ''' Nothing until set, zero-length after reading an empty group element, and Nothing when
        ''' that element is missing.
        ''' </summary>
        Private groupField() As grpinfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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
        
        Public Property ngp() As Integer
            Get
                Return Me.ngpField
            End Get
            Set
                Me.ngpField = value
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
        
        Public Property rmt() As Double
            Get
                Return Me.rmtField
            End Get
            Set
                Me.rmtField = value
            End Set
        End Property
        
        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set
                Me.cmtField = value
            End Set
        End Property
        
        Public Property fmt() As Double
            Get
                Return Me.fmtField
            End Get
            Set
                Me.fmtField = value
            End Set
        End Property
        
        Public Property pmt() As Double
            Get
                Return Me.pmtField
            End Get
            Set
                Me.pmtField = value
            End Set
        End Property
        
        Public Property cdb() As Double
            Get
                Return Me.cdbField
            End Get
            Set
                Me.cdbField = value
            End Set
        End Property
        
        Public Property pnt() As Integer
            Get
                Return Me.pntField
            End Get
            Set
                Me.pntField = value
            End Set
        End Property
        
        Public Property bts() As Integer
            Get
                Return Me.btsField
            End Get
            Set
                Me.btsField = value
            End Set
        End Property
        
        Public Property pts() As Integer
            Get
                Return Me.ptsField
            End Get
            Set
                Me.ptsField = value
            End Set
        End Property
        
        Public Property cts() As Integer
            Get
                Return Me.ctsField
            End Get
            Set
                Me.ctsField = value
            End Set
        End Property
        
        Public Property fts() As Integer
            Get
                Return Me.ftsField
            End Get
            Set
                Me.ftsField = value
            End Set
        End Property
        
        Public Property rts() As Integer
            Get
                Return Me.rtsField
            End Get
            Set
                Me.rtsField = value
            End Set
        End Property
        
        Public Property rfs() As Integer
            Get
                Return Me.rfsField
            End Get
            Set
                Me.rfsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a group element wrapping one grpinfo element per entry, each with its own
        ''' venue wrapper inside.
        ''' </summary>
        Public Property group() As grpinfo()
            Get
                ' Hands back the same array instance the setter stored.
                Return Me.groupField
            End Get
            Set
                ' Assigning here replaces the previous array outright; the old grpinfo objects are
                ' no longer referenced by this record.
                Me.groupField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tote-service.example/")>  _
    Partial Public Class VenTotals
        
        ''' <summary>
        ''' The root of the totals tree: identifying strings, three Single members, nor, the
        ''' curMisMatch flag and the organization array. Reaching every veninfo means walking
        ''' organization, then each group, then each venue, checking each array for Nothing along
        ''' the way.
        ''' </summary>
        Private exmField As String
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        ''' <summary>
        ''' exz, exr and exy are Single, with about seven significant digits. Widening to Double
        ''' does not restore digits lost when the XML text was parsed.
        ''' </summary>
        Private exzField As Single
        
        Private exrField As Single
        
        Private exyField As Single
        
        ''' <summary>
        ''' An Integer kept beside the organization array but not derived from it.
        ''' </summary>
        Private norField As Integer
        
        ''' <summary>
        ''' Written as true or false. On input XmlConvert also accepts 1 and 0, and a missing
        ''' element leaves False.
        ''' </summary>
        Private curMisMatchField As Boolean
        
        ''' <summary>
        ''' Holds the orginfo records directly; Nothing when the organization element is missing
        ''' from the response.
        ''' </summary>
        Private organizationField() As orginfo
        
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
        
        Public Property exz() As Single
            Get
                Return Me.exzField
            End Get
            Set
                Me.exzField = value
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
        
        Public Property exy() As Single
            Get
                Return Me.exyField
            End Get
            Set
                Me.exyField = value
            End Set
        End Property
        
        Public Property nor() As Integer
            Get
                Return Me.norField
            End Get
            Set
                Me.norField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this class computes the flag from the nested records, so it reflects only
        ''' what was received or set.
        ''' </summary>
        Public Property curMisMatch() As Boolean
            Get
                Return Me.curMisMatchField
            End Get
            Set
                Me.curMisMatchField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an organization element wrapping orginfo elements, each of which nests
        ''' group and venue arrays in turn.
        ''' </summary>
        Public Property organization() As orginfo()
            Get
                ' Returns the stored array; callers share it with this object.
                Return Me.organizationField
            End Get
            Set
                ' Takes the caller's array as given, with no copy and no null check.
                Me.organizationField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tote-service.example/")>  _
    Partial Public Class telven
        
        ''' <summary>
        ''' A flat teller-venue row used in TellerVenuesClass.tellerVen. It has thirteen Strings
        ''' followed by six Doubles and no nested arrays.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' A String here but a Long in transactioninfo. Text "00123" stays "00123" here but becomes
        ''' 123 after CLng, so text and numeric comparisons can disagree.
        ''' </summary>
        Private lidField As String
        
        ''' <summary>
        ''' A String here, unlike the Integer flg in transactioninfo; blank or non-numeric text
        ''' cannot be converted to that type.
        ''' </summary>
        Private flgField As String
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        Private namField As String
        
        ''' <summary>
        ''' A String, consistent with veninfo.tlr but not with transactioninfo.tlr (Integer).
        ''' </summary>
        Private tlrField As String
        
        Private typField As String
        
        Private atmField As String
        
        ''' <summary>
        ''' stm and etm are plain Strings. Any ordering or duration between them requires parsing
        ''' both in calling code.
        ''' </summary>
        Private stmField As String
        
        Private etmField As String
        
        ''' <summary>
        ''' flt and the five Doubles after it are independent values; none is computed from the
        ''' others in this class.
        ''' </summary>
        Private fltField As Double
        
        Private amtField As Double
        
        ''' <summary>
        ''' cdb, cmt, pmt and rmt share names with Doubles in veninfo, but the two classes are
        ''' separate types, so values must be copied member by member.
        ''' </summary>
        Private cdbField As Double
        
        Private cmtField As Double
        
        Private pmtField As Double
        
        Private rmtField As Double
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the String lid unchanged; matching it to transactioninfo.lid needs a numeric
        ''' conversion on one side.
        ''' </summary>
        Public Property lid() As String
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the flag text as received, without interpreting it.
        ''' </summary>
        Public Property flg() As String
            Get
                Return Me.flgField
            End Get
            Set
                Me.flgField = value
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
        
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property
        
        Public Property tlr() As String
            Get
                Return Me.tlrField
            End Get
            Set
                Me.tlrField = value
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
        
        Public Property atm() As String
            Get
                Return Me.atmField
            End Get
            Set
                Me.atmField = value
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
        
        Public Property etm() As String
            Get
                Return Me.etmField
            End Get
            Set
                Me.etmField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored Double; a missing element leaves 0.0.
        ''' </summary>
        Public Property flt() As Double
            Get
                Return Me.fltField
            End Get
            Set
                Me.fltField = value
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
        
        Public Property cdb() As Double
            Get
                Return Me.cdbField
            End Get
            Set
                Me.cdbField = value
            End Set
        End Property
        
        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set
                Me.cmtField = value
            End Set
        End Property
        
        Public Property pmt() As Double
            Get
                Return Me.pmtField
            End Get
            Set
                Me.pmtField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last member of telven; like the others, it is a direct field read and write.
        ''' </summary>
        Public Property rmt() As Double
            Get
                Return Me.rmtField
            End Get
            Set
                Me.rmtField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tote-service.example/")>  _
    Partial Public Class TellerVenuesClass
        
        ''' <summary>
        ''' Wraps a flat list of telven rows. It repeats VenTotals' header members but holds nvn and
        ''' a tellerVen array instead of nor and the organization tree.
        ''' </summary>
        Private exmField As String
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        Private exzField As Single
        
        Private exrField As Single
        
        Private exyField As Single
        
        ''' <summary>
        ''' Stored apart from tellerVen, with no link to tellerVen.Length.
        ''' </summary>
        Private nvnField As Integer
        
        ''' <summary>
        ''' A Boolean with the same handling as VenTotals.curMisMatch: True only if received or set
        ''' as such.
        ''' </summary>
        Private curMisMatchField As Boolean
        
        ''' <summary>
        ''' Nothing when the tellerVen element is missing; otherwise an array built at its final
        ''' size by the serializer.
        ''' </summary>
        Private tellerVenField() As telven
        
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
        
        Public Property exz() As Single
            Get
                Return Me.exzField
            End Get
            Set
                Me.exzField = value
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
        
        Public Property exy() As Single
            Get
                Return Me.exyField
            End Get
            Set
                Me.exyField = value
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
        
        Public Property curMisMatch() As Boolean
            Get
                Return Me.curMisMatchField
            End Get
            Set
                Me.curMisMatchField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a tellerVen element containing one telven element per row, in array order.
        ''' </summary>
        Public Property tellerVen() As telven()
            Get
                ' Shares the live array with the caller.
                Return Me.tellerVenField
            End Get
            Set
                ' Replaces the stored reference with the caller's array.
                Me.tellerVenField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tote-service.example/")>  _
    Partial Public Class EntriesRunnerinfo
        
        ''' <summary>
        ''' The smallest record in the entries tree, holding an Integer pst and a String nam;
        ''' instances live in EntriesRaceInfo.run. A missing pst element reads as 0.
        ''' </summary>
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
        
        ''' <summary>
        ''' The name text is passed through unchanged; Nothing if the element was missing.
        ''' </summary>
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tote-service.example/")>  _
    Partial Public Class EntriesRaceInfo
        
        ''' <summary>
        ''' An Integer here that also appears as a child element inside each entry of Entries.rac,
        ''' so the XML has a rac wrapper whose items each contain their own rac value.
        ''' </summary>
        Private racField As Integer
        
        Private grdField As String
        
        Private dstField As String
        
        ''' <summary>
        ''' Kept beside run without being derived from it; the array may hold more or fewer entries
        ''' than this value.
        ''' </summary>
        Private mxrField As Integer
        
        ''' <summary>
        ''' The runner array for one race; Nothing when the run element is missing.
        ''' </summary>
        Private runField() As EntriesRunnerinfo
        
        Public Property rac() As Integer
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
        
        Public Property mxr() As Integer
            Get
                Return Me.mxrField
            End Get
            Set
                Me.mxrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a run element wrapping EntriesRunnerinfo elements, following the default
        ''' array mapping.
        ''' </summary>
        Public Property run() As EntriesRunnerinfo()
            Get
                Return Me.runField
            End Get
            Set
                Me.runField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tote-service.example/")>  _
    Partial Public Class Entries
        
        ''' <summary>
        ''' The root of the entries tree: identifying strings, nrs, and rac, an array of
        ''' EntriesRaceInfo, each with its own run array of EntriesRunnerinfo.
        ''' </summary>
        Private exmField As String
        
        Private tidField As String
        
        Private tcdField As String
        
        Private trkField As String
        
        Private datField As String
        
        Private sigField As String
        
        ''' <summary>
        ''' An Integer set independently of rac.Length.
        ''' </summary>
        Private nrsField As Integer
        
        ''' <summary>
        ''' Although named like the Integer rac in transactioninfo and EntriesRaceInfo, this field
        ''' is an array of EntriesRaceInfo records.
        ''' </summary>
        Private racField() As EntriesRaceInfo
        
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
        
        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set
                Me.nrsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a rac wrapper element containing EntriesRaceInfo items; renaming it would
        ''' change that wrapper's name on the wire.
        ''' </summary>
        Public Property rac() As EntriesRaceInfo()
            Get
                ' Returns the stored array, so edits through it affect this Entries object.
                Return Me.racField
            End Get
            Set
                ' Assigns the array by reference, with no copy.
                Me.racField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tote-service.example/")>  _
    Partial Public Class SoccerPropInfo
        
        ''' <summary>
        ''' A two-member record held in SoccerMatchInfo.pr: an Integer pst and a String pro.
        ''' </summary>
        Private pstField As Integer
        
        Private proField As String
        
        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the pro text unchanged; Nothing when the element is missing.
        ''' </summary>
        Public Property pro() As String
            Get
                Return Me.proField
            End Get
            Set
                Me.proField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tote-service.example/")>  _
    Partial Public Class SoccerMatchInfo
        
        ''' <summary>
        ''' An Integer; a missing element reads as 0.
        ''' </summary>
        Private mtcField As Integer
        
        ''' <summary>
        ''' mdt and ktm are Strings, with no date or time parsing done by the serializer.
        ''' </summary>
        Private mdtField As String
        
        Private ktmField As String
        
        ''' <summary>
        ''' Independent of pr.Length; nothing here keeps the two in step.
        ''' </summary>
        Private nprField As Integer
        
        Private divField As String
        
        ''' <summary>
        ''' A String, as tps is in transactioninfo; both pass the text through unchanged.
        ''' </summary>
        Private tpsField As String
        
        ''' <summary>
        ''' Holds the SoccerPropInfo entries; Nothing when the pr element is missing.
        ''' </summary>
        Private prField() As SoccerPropInfo
        
        Public Property mtc() As Integer
            Get
                Return Me.mtcField
            End Get
            Set
                Me.mtcField = value
            End Set
        End Property
        
        Public Property mdt() As String
            Get
                Return Me.mdtField
            End Get
            Set
                Me.mdtField = value
            End Set
        End Property
        
        Public Property ktm() As String
            Get
                Return Me.ktmField
            End Get
            Set
                Me.ktmField = value
            End Set
        End Property
        
        Public Property npr() As Integer
            Get
                Return Me.nprField
            End Get
            Set
                Me.nprField = value
            End Set
        End Property
        
        Public Property div() As String
            Get
                Return Me.divField
            End Get
            Set
                Me.divField = value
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
        
        ''' <summary>
        ''' Written as a pr wrapper element holding one SoccerPropInfo element per entry.
        ''' </summary>
        Public Property pr() As SoccerPropInfo()
            Get
                Return Me.prField
            End Get
            Set
                Me.prField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tote-service.example/")>  _
    Partial Public Class Soccer
        
        ''' <summary>
        ''' The root of the soccer tree: identifying strings, nmt, and mt, an array of
        ''' SoccerMatchInfo whose pr arrays hold SoccerPropInfo.
        ''' </summary>
        Private exmField As String
        
        Private natField As String
        
        ''' <summary>
        ''' A String, like spt in transactioninfo; neither is validated.
        ''' </summary>
        Private sptField As String
        
        Private datField As String
        
        Private tcdField As String
        
        Private enmField As String
        
        ''' <summary>
        ''' Stored apart from mt, so mt.Length is the value to loop over.
        ''' </summary>
        Private nmtField As Integer
        
        ''' <summary>
        ''' Nothing until assigned or until an mt element is read.
        ''' </summary>
        Private mtField() As SoccerMatchInfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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
        
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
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
        
        Public Property enm() As String
            Get
                Return Me.enmField
            End Get
            Set
                Me.enmField = value
            End Set
        End Property
        
        Public Property nmt() As Integer
            Get
                Return Me.nmtField
            End Get
            Set
                Me.nmtField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an mt wrapper containing SoccerMatchInfo elements, each carrying its own pr
        ''' wrapper.
        ''' </summary>
        Public Property mt() As SoccerMatchInfo()
            Get
                ' Returns the same array reference the setter stored.
                Return Me.mtField
            End Get
            Set
                ' Replaces the match array in a single assignment.
                Me.mtField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tote-service.example/")>  _
    Partial Public Class VirtualLineinfo
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tote-service.example/")>  _
    Partial Public Class VirtualRunnerinfo
        
        ''' <summary>
        ''' A runner record with 24 members: 21 Strings, the Integers pst and nln, and a lin array
        ''' of VirtualLineinfo.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' The only Integer besides nln; a missing element leaves 0.
        ''' </summary>
        Private pstField As Integer
        
        Private namField As String
        
        Private swtField As String
        
        Private kenField As String
        
        Private ownField As String
        
        Private trnField As String
        
        Private mlnField As String
        
        Private tagField As String
        
        Private colField As String
        
        Private genField As String
        
        Private wlpField As String
        
        Private sirField As String
        
        Private damField As String
        
        ''' <summary>
        ''' Held as a String, so no numeric parsing is applied; arithmetic on it first needs a
        ''' conversion that can fail on non-numeric text.
        ''' </summary>
        Private oddField As String
        
        Private sfgField As String
        
        Private crsField As String
        
        ''' <summary>
        ''' cr1 to cr4 are four separate Strings with no array relation, so code that walks them
        ''' must name each one.
        ''' </summary>
        Private cr1Field As String
        
        Private cr2Field As String
        
        Private cr3Field As String
        
        Private cr4Field As String
        
        Private cprField As String
        
        ''' <summary>
        ''' Set independently of lin.Length.
        ''' </summary>
        Private nlnField As Integer
        
        ''' <summary>
        ''' VirtualLineinfo declares no members, so each lin entry is an empty instance. When
        ''' reading, any content inside those elements is treated as unknown and dropped, and only
        ''' the number of entries carries through.
        ''' </summary>
        Private linField() As VirtualLineinfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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
        
        Public Property swt() As String
            Get
                Return Me.swtField
            End Get
            Set
                Me.swtField = value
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
        
        Public Property own() As String
            Get
                Return Me.ownField
            End Get
            Set
                Me.ownField = value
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
        
        Public Property mln() As String
            Get
                Return Me.mlnField
            End Get
            Set
                Me.mlnField = value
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
        
        Public Property odd() As String
            Get
                Return Me.oddField
            End Get
            Set
                Me.oddField = value
            End Set
        End Property
        
        Public Property sfg() As String
            Get
                Return Me.sfgField
            End Get
            Set
                Me.sfgField = value
            End Set
        End Property
        
        Public Property crs() As String
            Get
                Return Me.crsField
            End Get
            Set
                Me.crsField = value
            End Set
        End Property
        
        Public Property cr1() As String
            Get
                Return Me.cr1Field
            End Get
            Set
                Me.cr1Field = value
            End Set
        End Property
        
        Public Property cr2() As String
            Get
                Return Me.cr2Field
            End Get
            Set
                Me.cr2Field = value
            End Set
        End Property
        
        Public Property cr3() As String
            Get
                Return Me.cr3Field
            End Get
            Set
                Me.cr3Field = value
            End Set
        End Property
        
        Public Property cr4() As String
            Get
                Return Me.cr4Field
            End Get
            Set
                Me.cr4Field = value
            End Set
        End Property
        
        Public Property cpr() As String
            Get
                Return Me.cprField
            End Get
            Set
                Me.cprField = value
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
        ''' Serialized as a lin wrapper holding one empty VirtualLineinfo element per entry.
        ''' </summary>
        Public Property lin() As VirtualLineinfo()
            Get
                ' Returns the live array reference.
                Return Me.linField
            End Get
            Set
                ' Stores the caller's array as given; a Nothing value means the lin element is
                ' omitted on output.
                Me.linField = value
            End Set
        End Property
    End Class
    
End Namespace
