Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EVVETIX
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class usrinfo
        
        ''' <summary>
        ''' XmlSerializer names each element after its public property, so usr, pwd, eml and lev
        ''' appear on the wire exactly as spelled here; renaming a property, even only its case,
        ''' stops it matching the element the other side sends, and the value is silently left at
        ''' its default.
        ''' </summary>
        Private usrField As String
        
        Private pwdField As String
        
        Private emlField As String
        
        ''' <summary>
        ''' Integer defaults to 0; XML missing the lev element deserializes to 0 too, so an absent
        ''' value and an explicit 0 cannot be told apart after reading.
        ''' </summary>
        Private levField As Integer
        
        '''<remarks/>
        Public Property usr() As String
            Get
                Return Me.usrField
            End Get
            Set
                Me.usrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set
                Me.pwdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eml() As String
            Get
                Return Me.emlField
            End Get
            Set
                Me.emlField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lev() As Integer
            Get
                Return Me.levField
            End Get
            Set
                Me.levField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class grpinfo
        
        Private orgField As String
        
        Private grpField As String
        
        Private pwdField As String
        
        ''' <summary>
        ''' nvn and nur are plain counts set by whoever fills the object; nothing here recomputes
        ''' them from ven or usr, so a grpinfo can carry nur = 3 with a usr array of two items or
        ''' with usr left as Nothing.
        ''' </summary>
        Private nvnField As Integer
        
        Private nurField As Integer
        
        ''' <summary>
        ''' Serialized as a usr wrapper element holding one usrinfo child per item, each with its
        ''' own usr, pwd, eml and lev elements; the wrapper and the inner usr element share a name
        ''' but sit at different depths, so hand-written XML parsing must tell them apart by level.
        ''' </summary>
        Private usrField() As usrinfo
        
        ''' <summary>
        ''' Same shape as usr: a ven wrapper with one veninfo child per item, or no element at all
        ''' when the array is Nothing.
        ''' </summary>
        Private venField() As veninfo
        
        ''' <summary>
        ''' Single keeps about seven significant digits: assigning 16777217 stores 16777216, and a
        ''' Double such as 1.23456789 comes back as about 1.234568 after passing through this field.
        ''' </summary>
        Private exxField As Single
        
        ''' <summary>
        ''' Also Single; arithmetic mixing sxx with a Double promotes the result to Double, but
        ''' digits already dropped when the value was stored here are not recovered.
        ''' </summary>
        Private sxxField As Single
        
        ''' <summary>
        ''' Long, unlike the Integer counts above, so values past 2,147,483,647 fit; copying it into
        ''' an Integer with CInt throws OverflowException for such values.
        ''' </summary>
        Private idlField As Long
        
        '''<remarks/>
        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set
                Me.pwdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nvn() As Integer
            Get
                Return Me.nvnField
            End Get
            Set
                Me.nvnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nur() As Integer
            Get
                Return Me.nurField
            End Get
            Set
                Me.nurField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property usr() As usrinfo()
            Get
                ' Returns the stored array itself, so code that edits usr(0) through this getter
                ' changes this grpinfo, and two grpinfo objects handed the same array share those
                ' edits.
                Return Me.usrField
            End Get
            Set
                Me.usrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ven() As veninfo()
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exx() As Single
            Get
                Return Me.exxField
            End Get
            Set
                Me.exxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sxx() As Single
            Get
                Return Me.sxxField
            End Get
            Set
                Me.sxxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property idl() As Long
            Get
                Return Me.idlField
            End Get
            Set
                Me.idlField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class transactioninfo
        
        ''' <summary>
        ''' The class is also marked Serializable, and runtime serialization captures these private
        ''' fields by name, whereas XmlSerializer reads only the public properties; renaming a field
        ''' affects the first form and not the XML.
        ''' </summary>
        Private exmField As String
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        ''' <summary>
        ''' Long, the same type as Terminal.lid, so a value can pass between the two without
        ''' conversion or overflow.
        ''' </summary>
        Private lidField As Long
        
        ''' <summary>
        ''' Integer, narrower than lid; moving a Long into tlr with CInt throws OverflowException
        ''' above 2,147,483,647, and an out-of-range tlr value in incoming XML makes the whole
        ''' deserialization fail.
        ''' </summary>
        Private tlrField As Integer
        
        Private venField As String
        
        Private tidField As String
        
        Private trkField As String
        
        Private ticField As String
        
        Private serField As String
        
        ''' <summary>
        ''' Kept as text with no parsing here, so comparisons follow string rules: "9" compares
        ''' greater than "10", and two spellings of the same value compare unequal unless the caller
        ''' parses them first.
        ''' </summary>
        Private datField As String
        
        Private btmField As String
        
        Private sigField As String
        
        Private racField As Integer
        
        ''' <summary>
        ''' exr is Single while dol beside it is Double; multiplying them yields a Double, yet exr
        ''' itself holds only about seven significant digits, so 1.23456789 is already about
        ''' 1.234568 before the multiplication.
        ''' </summary>
        Private exrField As Single
        
        ''' <summary>
        ''' Double is binary floating point: 0.1 + 0.2 evaluates to 0.30000000000000004, so sums
        ''' built from these fields should not be compared with = against an expected total.
        ''' </summary>
        Private dolField As Double
        
        Private wonField As Integer
        
        Private tpsField As String
        
        Private boxField As String
        
        Private txtField As String
        
        Private curField As String
        
        ''' <summary>
        ''' amt, pay, rfd and cmt are independent Doubles; no member of this class derives one from
        ''' another or checks them against each other, so any total or difference is computed, and
        ''' checked, by the code that uses them.
        ''' </summary>
        Private amtField As Double
        
        Private payField As Double
        
        Private rfdField As Double
        
        Private cmtField As Double
        
        ''' <summary>
        ''' rtm, cdt and ctm are plain strings; nothing here enforces a format for them or any
        ''' relation between them and dat.
        ''' </summary>
        Private rtmField As String
        
        Private cdtField As String
        
        Private ctmField As String
        
        ''' <summary>
        ''' sts and rsn are free strings; an absent element leaves them Nothing, and XmlSerializer
        ''' then omits them again on output rather than writing an empty element.
        ''' </summary>
        Private stsField As String
        
        Private rsnField As String
        
        ''' <summary>
        ''' flg, clr, won and rac are Integers that default to 0; XML lacking any of them reads back
        ''' as 0, the same as an explicit 0.
        ''' </summary>
        Private flgField As Integer
        
        Private sptField As String
        
        Private clrField As Integer
        
        ''' <summary>
        ''' ldx and cid are Long like lid, while cnt is Integer; arithmetic that mixes them widens
        ''' to Long, but storing such a result back in cnt narrows it and can overflow.
        ''' </summary>
        Private ldxField As Long
        
        Private vnsField As String
        
        Private cidField As Long
        
        Private cntField As Integer
        
        ''' <summary>
        ''' bal is a stored Double, not a running figure: nothing here updates it when amt, pay or
        ''' rfd change.
        ''' </summary>
        Private balField As Double
        
        ''' <summary>
        ''' The property name w2g, digit included, is the XML element name and must keep this exact
        ''' spelling for incoming values to bind to it.
        ''' </summary>
        Private w2gField As Integer
        
        Private stxField As Double
        
        ''' <summary>
        ''' stx and wtx are Doubles like the other amounts and share their binary rounding; 0.1 is
        ''' stored as the nearest binary fraction, not exactly.
        ''' </summary>
        Private wtxField As Double
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set
                Me.cmyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tlr() As Integer
            Get
                Return Me.tlrField
            End Get
            Set
                Me.tlrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tic() As String
            Get
                Return Me.ticField
            End Get
            Set
                Me.ticField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ser() As String
            Get
                Return Me.serField
            End Get
            Set
                Me.serField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property btm() As String
            Get
                Return Me.btmField
            End Get
            Set
                Me.btmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exr() As Single
            Get
                Return Me.exrField
            End Get
            Set
                Me.exrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dol() As Double
            Get
                Return Me.dolField
            End Get
            Set
                Me.dolField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property won() As Integer
            Get
                Return Me.wonField
            End Get
            Set
                Me.wonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property box() As String
            Get
                Return Me.boxField
            End Get
            Set
                Me.boxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property txt() As String
            Get
                Return Me.txtField
            End Get
            Set
                Me.txtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cur() As String
            Get
                Return Me.curField
            End Get
            Set
                Me.curField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set
                Me.cmtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rtm() As String
            Get
                Return Me.rtmField
            End Get
            Set
                Me.rtmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cdt() As String
            Get
                Return Me.cdtField
            End Get
            Set
                Me.cdtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ctm() As String
            Get
                Return Me.ctmField
            End Get
            Set
                Me.ctmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sts() As String
            Get
                Return Me.stsField
            End Get
            Set
                Me.stsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rsn() As String
            Get
                Return Me.rsnField
            End Get
            Set
                Me.rsnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set
                Me.flgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property clr() As Integer
            Get
                Return Me.clrField
            End Get
            Set
                Me.clrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ldx() As Long
            Get
                Return Me.ldxField
            End Get
            Set
                Me.ldxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vns() As String
            Get
                Return Me.vnsField
            End Get
            Set
                Me.vnsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bal() As Double
            Get
                Return Me.balField
            End Get
            Set
                Me.balField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property w2g() As Integer
            Get
                Return Me.w2gField
            End Get
            Set
                Me.w2gField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stx() As Double
            Get
                Return Me.stxField
            End Get
            Set
                Me.stxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wtx() As Double
            Get
                Return Me.wtxField
            End Get
            Set
                Me.wtxField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class Transactions
        
        Private exmField As String
        
        ''' <summary>
        ''' ntx is set independently of trx; a loop bounded by ntx can index past the end of trx, or
        ''' hit Nothing, when the two disagree.
        ''' </summary>
        Private ntxField As Integer
        
        ''' <summary>
        ''' Serialized as a trx wrapper holding one transactioninfo child per item; an empty array
        ''' writes an empty trx element, while Nothing writes none.
        ''' </summary>
        Private trxField() As transactioninfo
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ntx() As Integer
            Get
                Return Me.ntxField
            End Get
            Set
                Me.ntxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trx() As transactioninfo()
            Get
                ' Returns the array by reference, so replacing an element through it alters this
                ' Transactions object.
                Return Me.trxField
            End Get
            Set
                Me.trxField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class AccPin
        
        Private exmField As String
        
        Private accField As String
        
        Private pinField As String
        
        ''' <summary>
        ''' XML element names are case-sensitive, so accUS and pinUS bind only to elements spelled
        ''' with that exact capitalization; an incoming accus element is ignored and accUS stays
        ''' Nothing.
        ''' </summary>
        Private accUSField As String
        
        Private pinUSField As String
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property acc() As String
            Get
                Return Me.accField
            End Get
            Set
                Me.accField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pin() As String
            Get
                Return Me.pinField
            End Get
            Set
                Me.pinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property accUS() As String
            Get
                Return Me.accUSField
            End Get
            Set
                Me.accUSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pinUS() As String
            Get
                Return Me.pinUSField
            End Get
            Set
                Me.pinUSField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class dateSummaryInfo
        
        Private datField As String
        
        Private amtField As Double
        
        Private payField As Double
        
        Private cntField As Integer
        
        ''' <summary>
        ''' avg is stored, not computed: with amt 100 and cnt 4 it is 25 only if whoever filled the
        ''' object set it so, and cnt 0 causes no division error here because this class never
        ''' divides.
        ''' </summary>
        Private avgField As Double
        
        Private rfdField As Double
        
        '''<remarks/>
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property avg() As Double
            Get
                Return Me.avgField
            End Get
            Set
                Me.avgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class DateSummary
        
        Private exmField As String
        
        ''' <summary>
        ''' nvn and cnt are counts set from outside; neither is checked against the length of trx.
        ''' </summary>
        Private nvnField As Integer
        
        Private amtField As Double
        
        Private payField As Double
        
        Private rfdField As Double
        
        Private avgField As Double
        
        Private cntField As Integer
        
        ''' <summary>
        ''' Shares the trx name with Transactions.trx but holds dateSummaryInfo items, so its
        ''' children are dateSummaryInfo elements, and XML written for one class's trx does not read
        ''' into the other's array.
        ''' </summary>
        Private trxField() As dateSummaryInfo
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nvn() As Integer
            Get
                Return Me.nvnField
            End Get
            Set
                Me.nvnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property avg() As Double
            Get
                Return Me.avgField
            End Get
            Set
                Me.avgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trx() As dateSummaryInfo()
            Get
                Return Me.trxField
            End Get
            Set
                Me.trxField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class Vouchers
        
        Private exmField As String
        
        ''' <summary>
        ''' nov is stored separately and is not kept equal to vcr.Length, so check vcr for Nothing
        ''' and use its own length before indexing.
        ''' </summary>
        Private novField As Integer
        
        ''' <summary>
        ''' Serialized as a vcr wrapper with one Voucher child per item, or no element at all when
        ''' the array is Nothing.
        ''' </summary>
        Private vcrField() As Voucher
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nov() As Integer
            Get
                Return Me.novField
            End Get
            Set
                Me.novField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vcr() As Voucher()
            Get
                Return Me.vcrField
            End Get
            Set
                ' Stores the caller's array reference, so later edits the caller makes to that
                ' array show up here.
                Me.vcrField = value
            End Set
        End Property
    End Class
End Namespace
