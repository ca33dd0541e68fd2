' Declares data-only classes that XmlSerializer maps to and from XML elements in one shared
' namespace, each public property becoming an element named after it. The classes nest by
' reference: Community carries an orginfo array, FeeReport arrays of itInfo and vtInfo,
' TerminalShop one shop, BetReply an array of names that each hold an array of legs, BetList an
' array of betinfo, BetDates an array of dateinfo, and flop an array of h, while Venue, balance
' and Lineinfo stand alone. Every accessor only reads or writes its own backing field, so there is
' no shared state, validation or required call order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports DraviNia.EVVETIX

Namespace post
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class Community
        
        ''' <summary>
        ''' Backing fields are private, so XmlSerializer ignores them and works through the public
        ''' properties; renaming a field changes no XML, but renaming a property changes its element
        ''' name. Because the class is also Serializable, runtime formatters store these private
        ''' fields by name, so renaming a field breaks data stored that way.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' A String member that is Nothing is left out of the written XML, and a missing element
        ''' leaves the field Nothing on read, so code reading hub must handle Nothing as well as an
        ''' empty string.
        ''' </summary>
        Private hubField As String
        
        ''' <summary>
        ''' The XmlType attribute puts every class here in one namespace, so elements that arrive in
        ''' any other namespace are not matched and leave their members at Nothing or zero rather
        ''' than raising an error.
        ''' </summary>
        Private cmyField As String
        
        Private pwdField As String
        
        ''' <summary>
        ''' The class is Partial, so another declaration can add members to it; any public members
        ''' added that way are serialized along with these.
        ''' </summary>
        Private sysField As String
        
        Private webField As String
        
        Private navField As String
        
        ''' <summary>
        ''' nog is a value type, so it starts at 0 and is always written, since no matching
        ''' Specified member exists; a missing element reads back as 0, so a receiver cannot tell an
        ''' explicit 0 from an absent one. Text that is not an integer or lies outside the Int32
        ''' range makes deserialization fail with InvalidOperationException.
        ''' </summary>
        Private nogField As Integer
        
        ''' <summary>
        ''' An array member is written as a wrapper element named after the property holding one
        ''' element per item named after the item type, so two items give an org element containing
        ''' two orginfo elements. A Nothing array is omitted, and a missing wrapper leaves the field
        ''' Nothing, so check it before reading Length.
        ''' </summary>
        Private orgField() As orginfo
        
        '''<remarks/>
        Public Property exm() As String
            Get
                ' Returns the stored reference as is; no default is substituted, so this is
                ' Nothing until a value is assigned or read from XML.
                Return Me.exmField
            End Get
            Set
                ' Accepts any string, Nothing or empty included, with no trimming or length check;
                ' the serializer calls this setter when it reads the exm element.
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property hub() As String
            Get
                ' The class carries DebuggerStepThrough, so stepping in the debugger passes over
                ' accessors like this one instead of entering them.
                Return Me.hubField
            End Get
            Set
                Me.hubField = value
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
        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set
                Me.pwdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sys() As String
            Get
                Return Me.sysField
            End Get
            Set
                Me.sysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property web() As String
            Get
                Return Me.webField
            End Get
            Set
                Me.webField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nav() As String
            Get
                Return Me.navField
            End Get
            Set
                Me.navField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nog() As Integer
            Get
                ' Returns the raw Integer; a 0 here may mean either an explicit 0 or a missing
                ' element.
                Return Me.nogField
            End Get
            Set
                ' Any Int32 is stored; negative values are not rejected.
                Me.nogField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property org() As orginfo()
            Get
                ' Hands out the same array instance the object holds, so assigning to an element
                ' of the returned array changes this Community; copy the array first if the caller
                ' must not affect it.
                Return Me.orgField
            End Get
            Set
                ' Stores the caller's array reference without copying, so later changes the caller
                ' makes to that array show up here and in anything serialized afterwards.
                Me.orgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class Venue
        
        ''' <summary>
        ''' Venue repeats every member of shop (lid, org, grp, ven, acc, pin, flg) with the same
        ''' types and adds exm, typ, bal, cid, job, tx1 and tx2; the two classes are unrelated
        ''' types, so moving data between them means copying each property by hand.
        ''' </summary>
        Private exmField As String
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        ''' <summary>
        ''' Long holds 64-bit integers, so values above the Int32 limit of 2,147,483,647 fit here,
        ''' unlike in the Integer members; non-numeric text fails the whole deserialization.
        ''' </summary>
        Private lidField As Long
        
        Private typField As String
        
        ''' <summary>
        ''' bal is a binary Double, so decimal amounts are approximate: 0.1 + 0.2 gives
        ''' 0.30000000000000004, and comparing sums for exact equality can fail. XmlSerializer
        ''' writes it culture-independently, always with a dot as the decimal separator.
        ''' </summary>
        Private balField As Double
        
        ''' <summary>
        ''' Like lid, cid defaults to 0 and is always written, even on an object where it was never
        ''' set.
        ''' </summary>
        Private cidField As Long
        
        Private accField As String
        
        Private pinField As String
        
        Private jobField As String
        
        ''' <summary>
        ''' tx1 and tx2 are two fixed slots rather than an array, so each is written as its own
        ''' element and either may be Nothing independently.
        ''' </summary>
        Private tx1Field As String
        
        Private tx2Field As String
        
        ''' <summary>
        ''' Nothing in this class gives the individual values or bits of flg any meaning, so any
        ''' Int32 round-trips unchanged.
        ''' </summary>
        Private flgField As Integer
        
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
        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lid() As Long
            Get
                ' Returns 0 when lid was never set or its element was absent.
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set
                Me.typField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bal() As Double
            Get
                Return Me.balField
            End Get
            Set
                ' Stores the Double as given; NaN and infinities are accepted and are written as
                ' NaN, INF or -INF.
                Me.balField = value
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
        Public Property job() As String
            Get
                Return Me.jobField
            End Get
            Set
                Me.jobField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tx1() As String
            Get
                Return Me.tx1Field
            End Get
            Set
                Me.tx1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tx2() As String
            Get
                Return Me.tx2Field
            End Get
            Set
                Me.tx2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property flg() As Integer
            Get
                ' Returns whatever Integer was last assigned; no bits are masked or checked.
                Return Me.flgField
            End Get
            Set
                Me.flgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class vtInfo
        
        ''' <summary>
        ''' vtInfo and itInfo have the same shape, three strings and two Doubles, but different
        ''' property names (vtDol and vtSek against itDol and itSek), so their XML elements differ
        ''' and one cannot be read as the other.
        ''' </summary>
        Private tpsField As String
        
        Private tplField As String
        
        ''' <summary>
        ''' cur is kept as free text; nothing restricts or normalises it, so case and spacing are
        ''' kept exactly as received.
        ''' </summary>
        Private curField As String
        
        ''' <summary>
        ''' Both Double amounts default to 0.0 and are always written, so an entry built without
        ''' them still sends zeros.
        ''' </summary>
        Private vtDolField As Double
        
        Private vtSekField As Double
        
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
        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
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
        Public Property vtDol() As Double
            Get
                ' Returns the stored Double without rounding; format it for display, since 12.5
                ' and 12.50 are the same value here.
                Return Me.vtDolField
            End Get
            Set
                Me.vtDolField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vtSek() As Double
            Get
                Return Me.vtSekField
            End Get
            Set
                Me.vtSekField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class itInfo
        
        ''' <summary>
        ''' In this file instances appear only inside the FeeReport.itp array, each item written as
        ''' an itInfo element inside the itp wrapper.
        ''' </summary>
        Private tpsField As String
        
        Private tplField As String
        
        Private curField As String
        
        ''' <summary>
        ''' itDol and itSek are independent fields; no conversion between them happens here, so
        ''' setting one leaves the other unchanged.
        ''' </summary>
        Private itDolField As Double
        
        Private itSekField As Double
        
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
        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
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
        Public Property itDol() As Double
            Get
                Return Me.itDolField
            End Get
            Set
                Me.itDolField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itSek() As Double
            Get
                ' Reads back exactly what was stored; a missing itSek element yields 0.0.
                Return Me.itSekField
            End Get
            Set
                Me.itSekField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class FeeReport
        
        ''' <summary>
        ''' FeeReport stores totals, rates and fees beside the itp and vtp detail arrays, but no
        ''' property computes anything: itDolTotal is not derived from the itp entries, so the two
        ''' agree only if whoever fills the object keeps them consistent.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' sdt and edt are strings, so no date parsing or range check happens; an end before a
        ''' start, or any format at all, is kept as received.
        ''' </summary>
        Private sdtField As String
        
        Private edtField As String
        
        Private ntsField As Integer
        
        ''' <summary>
        ''' A Boolean is written as true or false; on reading, XmlSerializer also accepts 1 and 0,
        ''' and any other text fails deserialization.
        ''' </summary>
        Private curMisMatchField As Boolean
        
        ''' <summary>
        ''' exchange, itExchange and vtExchange are separate Doubles with nothing linking them, so
        ''' updating one leaves the others unchanged.
        ''' </summary>
        Private exchangeField As Double
        
        Private itExchangeField As Double
        
        Private vtExchangeField As Double
        
        ''' <summary>
        ''' Rates are raw Doubles with no range check, so this class does not fix whether a rate is
        ''' held as a percentage or a fraction; both sides must agree on the scale.
        ''' </summary>
        Private itComRateField As Double
        
        Private vtComRateField As Double
        
        ''' <summary>
        ''' The eight totals and fees that follow are all Double and all default to 0.0, so a report
        ''' with no entries still writes a zero for each.
        ''' </summary>
        Private itDolTotalField As Double
        
        Private itSekTotalField As Double
        
        Private vtDolTotalField As Double
        
        Private vtSekTotalField As Double
        
        Private itFeeDolField As Double
        
        Private itFeeSekField As Double
        
        Private vtFeeDolField As Double
        
        Private vtFeeSekField As Double
        
        ''' <summary>
        ''' feeRate is stored apart from itComRate and vtComRate; nothing here combines them.
        ''' </summary>
        Private feeRateField As Double
        
        ''' <summary>
        ''' itp and vtp are separate arrays of different item types, so the serializer writes an itp
        ''' wrapper with itInfo items and a vtp wrapper with vtInfo items; either may be Nothing and
        ''' is then omitted.
        ''' </summary>
        Private itpField() As itInfo
        
        Private vtpField() As vtInfo
        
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
        Public Property sdt() As String
            Get
                Return Me.sdtField
            End Get
            Set
                Me.sdtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property edt() As String
            Get
                Return Me.edtField
            End Get
            Set
                Me.edtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nts() As Integer
            Get
                ' No code here ties nts to the length of itp or vtp.
                Return Me.ntsField
            End Get
            Set
                Me.ntsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property curMisMatch() As Boolean
            Get
                ' Returns False when curMisMatch was never set or its element was absent.
                Return Me.curMisMatchField
            End Get
            Set
                Me.curMisMatchField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exchange() As Double
            Get
                Return Me.exchangeField
            End Get
            Set
                Me.exchangeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itExchange() As Double
            Get
                Return Me.itExchangeField
            End Get
            Set
                Me.itExchangeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vtExchange() As Double
            Get
                Return Me.vtExchangeField
            End Get
            Set
                Me.vtExchangeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itComRate() As Double
            Get
                Return Me.itComRateField
            End Get
            Set
                Me.itComRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vtComRate() As Double
            Get
                Return Me.vtComRateField
            End Get
            Set
                Me.vtComRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itDolTotal() As Double
            Get
                Return Me.itDolTotalField
            End Get
            Set
                Me.itDolTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itSekTotal() As Double
            Get
                Return Me.itSekTotalField
            End Get
            Set
                Me.itSekTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vtDolTotal() As Double
            Get
                Return Me.vtDolTotalField
            End Get
            Set
                Me.vtDolTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vtSekTotal() As Double
            Get
                Return Me.vtSekTotalField
            End Get
            Set
                Me.vtSekTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itFeeDol() As Double
            Get
                Return Me.itFeeDolField
            End Get
            Set
                Me.itFeeDolField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itFeeSek() As Double
            Get
                Return Me.itFeeSekField
            End Get
            Set
                Me.itFeeSekField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vtFeeDol() As Double
            Get
                Return Me.vtFeeDolField
            End Get
            Set
                Me.vtFeeDolField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vtFeeSek() As Double
            Get
                Return Me.vtFeeSekField
            End Get
            Set
                Me.vtFeeSekField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property feeRate() As Double
            Get
                Return Me.feeRateField
            End Get
            Set
                Me.feeRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itp() As itInfo()
            Get
                ' Returns the held array itself, so edits made through it change the report.
                Return Me.itpField
            End Get
            Set
                Me.itpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vtp() As vtInfo()
            Get
                Return Me.vtpField
            End Get
            Set
                ' Keeps the caller's array reference; the report and the caller then share one
                ' array.
                Me.vtpField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class shop
        
        ''' <summary>
        ''' shop is the type of TerminalShop.trm and holds the seven members Venue also declares,
        ''' with the same types: lid Long, flg Integer, the rest strings.
        ''' </summary>
        Private lidField As Long
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        Private accField As String
        
        Private pinField As String
        
        ''' <summary>
        ''' flg defaults to 0 and is written even when it was never set.
        ''' </summary>
        Private flgField As Integer
        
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
        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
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
        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set
                Me.flgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class TerminalShop
        
        ''' <summary>
        ''' TerminalShop pairs an exm string with a single shop object rather than an array, so it
        ''' carries at most one shop.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' trm is Nothing until assigned; when Nothing the trm element is left out, and a message
        ''' without it deserializes with trm still Nothing, so check it before reading trm.lid.
        ''' </summary>
        Private trmField As shop
        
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
        Public Property trm() As shop
            Get
                ' Returns the shop instance itself; changing its properties changes this
                ' TerminalShop.
                Return Me.trmField
            End Get
            Set
                ' Stores the reference, so one shop assigned to two TerminalShop objects is shared
                ' by both.
                Me.trmField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class legs
        
        ''' <summary>
        ''' legs holds three strings and sits two levels down in BetReply: run is an array of names,
        ''' and each names has a leg array of legs. With default naming the XML nests as run, names,
        ''' leg, legs, then rac, pst and nam.
        ''' </summary>
        Private racField As String
        
        Private pstField As String
        
        ''' <summary>
        ''' nam is text with no length or character limit here; XML escaping of characters such as
        ''' an ampersand is done by the serializer, not by this class.
        ''' </summary>
        Private namField As String
        
        '''<remarks/>
        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pst() As String
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class names
        
        ''' <summary>
        ''' names wraps nothing but the leg array, so a names item whose array is Nothing serializes
        ''' as an empty names element with no leg element inside.
        ''' </summary>
        Private legField() As legs
        
        '''<remarks/>
        Public Property leg() As legs()
            Get
                ' Returns the inner array as held; a names read from XML without a leg element
                ' gives Nothing here.
                Return Me.legField
            End Get
            Set
                ' Replaces the whole array reference; there is no add method, so growing the list
                ' means building a new array, for example with ReDim Preserve, and assigning it.
                Me.legField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class BetReply
        
        ''' <summary>
        ''' BetReply mixes typed members (rac, cnt, tot and won Integer; dol, amt, bal, exu, stx and
        ''' wtx Double; cid Long) with strings, unlike betinfo, which keeps every member as a
        ''' string; non-numeric text in a typed element makes the whole deserialization fail.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' tid and rid are strings, so leading zeros and non-digit characters survive unchanged.
        ''' </summary>
        Private tidField As String
        
        Private ridField As String
        
        Private trkField As String
        
        ''' <summary>
        ''' rac is an Integer here but a String in betinfo, legs and Lineinfo. Option Strict Off
        ''' lets a String be assigned to it implicitly, and a non-numeric string then throws
        ''' InvalidCastException at run time rather than failing to compile.
        ''' </summary>
        Private racField As Integer
        
        ''' <summary>
        ''' dol is a Double, which XmlSerializer writes in invariant form such as 2.5, never 2,5,
        ''' whatever the machine culture.
        ''' </summary>
        Private dolField As Double
        
        Private tpsField As String
        
        Private tplField As String
        
        Private prmField As String
        
        Private txtField As String
        
        Private curField As String
        
        ''' <summary>
        ''' cnt, tot and won are independent Integers; nothing here relates them to one another or
        ''' to the length of run.
        ''' </summary>
        Private cntField As Integer
        
        Private amtField As Double
        
        ''' <summary>
        ''' bal is a Double here but a String in balance, so a value taken from balance must be
        ''' parsed before it can be stored here.
        ''' </summary>
        Private balField As Double
        
        ''' <summary>
        ''' dat is a string; no date type or format is imposed on it.
        ''' </summary>
        Private datField As String
        
        Private serField As String
        
        Private sigField As String
        
        Private sptField As String
        
        Private btmField As String
        
        ''' <summary>
        ''' exu, stx and wtx are stored as received, with no rounding applied here.
        ''' </summary>
        Private exuField As Double
        
        Private cidField As Long
        
        Private totField As Integer
        
        Private wonField As Integer
        
        Private stxField As Double
        
        Private wtxField As Double
        
        ''' <summary>
        ''' runField holds names items, which in turn hold legs arrays, so the reply nests two
        ''' levels of arrays.
        ''' </summary>
        Private runField() As names
        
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
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rid() As String
            Get
                Return Me.ridField
            End Get
            Set
                Me.ridField = value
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
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dol() As Double
            Get
                ' Returns the raw Double; 0 can mean either unset or absent.
                Return Me.dolField
            End Get
            Set
                Me.dolField = value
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
        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property prm() As String
            Get
                Return Me.prmField
            End Get
            Set
                Me.prmField = value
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
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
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
        Public Property bal() As Double
            Get
                Return Me.balField
            End Get
            Set
                Me.balField = value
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
        Public Property ser() As String
            Get
                Return Me.serField
            End Get
            Set
                Me.serField = value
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
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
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
        Public Property exu() As Double
            Get
                Return Me.exuField
            End Get
            Set
                Me.exuField = value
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
        Public Property tot() As Integer
            Get
                Return Me.totField
            End Get
            Set
                Me.totField = value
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
        
        '''<remarks/>
        Public Property run() As names()
            Get
                ' Returns the outer array; both it and any names inside it may be Nothing, so code
                ' walking run(i).leg(j) must check each level.
                Return Me.runField
            End Get
            Set
                ' Stores the reference; the nested names and legs objects stay shared with the
                ' caller.
                Me.runField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class betinfo
        
        ''' <summary>
        ''' All fourteen members are Strings, including rac, dol, amt, pay and rfd, so the
        ''' serializer never rejects a bad number here and parsing is left to the caller. Parse with
        ''' CultureInfo.InvariantCulture: under a culture that uses a comma as decimal separator,
        ''' Double.Parse of "12.50" reads the dot as a group separator and returns 1250.
        ''' </summary>
        Private datField As String
        
        Private serField As String
        
        Private tidField As String
        
        Private trkField As String
        
        Private racField As String
        
        ''' <summary>
        ''' Because dol is a string, an empty element arrives as an empty string instead of failing
        ''' as it would for a Double member.
        ''' </summary>
        Private dolField As String
        
        Private tpsField As String
        
        Private tplField As String
        
        Private prmField As String
        
        Private txtField As String
        
        Private amtField As String
        
        ''' <summary>
        ''' pay, rfd and sts are plain strings with no fixed set of allowed values enforced here.
        ''' </summary>
        Private payField As String
        
        Private rfdField As String
        
        Private stsField As String
        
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
        Public Property ser() As String
            Get
                Return Me.serField
            End Get
            Set
                Me.serField = value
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
        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dol() As String
            Get
                Return Me.dolField
            End Get
            Set
                Me.dolField = value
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
        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property prm() As String
            Get
                Return Me.prmField
            End Get
            Set
                Me.prmField = value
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
        Public Property amt() As String
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As String
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rfd() As String
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class BetList
        
        ''' <summary>
        ''' BetList holds an exm string, a Long lid, two date strings, an Integer bct and the bet
        ''' array of betinfo items; nothing here keeps bct equal to bet.Length, so iterate by the
        ''' array's own length.
        ''' </summary>
        Private exmField As String
        
        Private lidField As Long
        
        Private sdtField As String
        
        Private edtField As String
        
        Private bctField As Integer
        
        ''' <summary>
        ''' A Nothing bet is omitted on write and stays Nothing when the element is missing on read,
        ''' while a zero-length array writes an empty bet element.
        ''' </summary>
        Private betField() As betinfo
        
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
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sdt() As String
            Get
                Return Me.sdtField
            End Get
            Set
                Me.sdtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property edt() As String
            Get
                Return Me.edtField
            End Get
            Set
                Me.edtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bct() As Integer
            Get
                Return Me.bctField
            End Get
            Set
                Me.bctField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bet() As betinfo()
            Get
                ' Returns the array itself, so sorting it in place reorders the list held by this
                ' object.
                Return Me.betField
            End Get
            Set
                ' Stores the reference; bct is not updated when a new array is assigned.
                Me.betField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class dateinfo
        
        ''' <summary>
        ''' dateinfo wraps one string so that each date in BetDates.dt is its own element, a dat
        ''' inside a dateinfo inside the dt wrapper. The text is not parsed, so any format
        ''' round-trips unchanged.
        ''' </summary>
        Private datField As String
        
        '''<remarks/>
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class BetDates
        
        ''' <summary>
        ''' BetDates pairs an Integer dct with the dt array; as with bct in BetList, nothing here
        ''' keeps dct equal to dt.Length.
        ''' </summary>
        Private exmField As String
        
        Private sidField As String
        
        Private dctField As Integer
        
        ''' <summary>
        ''' dt is an array of dateinfo rather than of String, so reading a date means dt(i).dat, and
        ''' either level may be Nothing.
        ''' </summary>
        Private dtField() As dateinfo
        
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
        Public Property sid() As String
            Get
                Return Me.sidField
            End Get
            Set
                Me.sidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dct() As Integer
            Get
                Return Me.dctField
            End Get
            Set
                Me.dctField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dt() As dateinfo()
            Get
                ' Returns the held array; with no dt element in the XML this is Nothing rather
                ' than an empty array.
                Return Me.dtField
            End Get
            Set
                ' Takes the caller's array without copying; dct is left as it was.
                Me.dtField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class balance
        
        ''' <summary>
        ''' balance has just two strings, exm and bal, so the amount travels as text; for
        ''' arithmetic, parse bal with the invariant culture, where "1234.5" becomes 1234.5, and
        ''' expect Nothing when the element is absent.
        ''' </summary>
        Private exmField As String
        
        Private balField As String
        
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
        Public Property bal() As String
            Get
                ' Returns the text as received; an empty string is possible and makes Double.Parse
                ' throw.
                Return Me.balField
            End Get
            Set
                Me.balField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class h
        
        ''' <summary>
        ''' h holds three strings and is the item type of flop.hands, so each item is written as an
        ''' h element inside the hands wrapper.
        ''' </summary>
        Private handField As String
        
        ''' <summary>
        ''' card1 and card2 are two fixed members rather than an array, so one h carries at most two
        ''' such values.
        ''' </summary>
        Private card1Field As String
        
        Private card2Field As String
        
        '''<remarks/>
        Public Property hand() As String
            Get
                Return Me.handField
            End Get
            Set
                Me.handField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property card1() As String
            Get
                Return Me.card1Field
            End Get
            Set
                Me.card1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property card2() As String
            Get
                Return Me.card2Field
            End Get
            Set
                Me.card2Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class flop
        
        ''' <summary>
        ''' flop keeps flop1 to flop5 as five separate strings rather than an array; each one that
        ''' is Nothing is left out of the XML, so a reader cannot rely on all five elements being
        ''' present.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' ncs is an Integer that defaults to 0; nothing here relates it to hands.Length or to how
        ''' many flop strings are set.
        ''' </summary>
        Private ncsField As Integer
        
        Private flop1Field As String
        
        Private flop2Field As String
        
        Private flop3Field As String
        
        Private flop4Field As String
        
        Private flop5Field As String
        
        ''' <summary>
        ''' gameID is a string, so values with letters or leading zeros survive unchanged.
        ''' </summary>
        Private gameIDField As String
        
        ''' <summary>
        ''' handsField is an array of h, written as a hands wrapper holding one h element per item.
        ''' </summary>
        Private handsField() As h
        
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
        Public Property ncs() As Integer
            Get
                Return Me.ncsField
            End Get
            Set
                Me.ncsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property flop1() As String
            Get
                Return Me.flop1Field
            End Get
            Set
                Me.flop1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property flop2() As String
            Get
                Return Me.flop2Field
            End Get
            Set
                Me.flop2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property flop3() As String
            Get
                Return Me.flop3Field
            End Get
            Set
                Me.flop3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property flop4() As String
            Get
                Return Me.flop4Field
            End Get
            Set
                Me.flop4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property flop5() As String
            Get
                Return Me.flop5Field
            End Get
            Set
                Me.flop5Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gameID() As String
            Get
                Return Me.gameIDField
            End Get
            Set
                Me.gameIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property hands() As h()
            Get
                ' Returns the array itself, or Nothing when hands was absent from the XML.
                Return Me.handsField
            End Get
            Set
                ' Stores the reference without copying, so the caller and this flop share the
                ' array.
                Me.handsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class Lineinfo
        
        ''' <summary>
        ''' Lineinfo is a flat record of thirty-eight string members with no arrays or nested
        ''' objects; since every member is a String, a read never fails on number or date format,
        ''' and all parsing is left to callers.
        ''' </summary>
        Private dbcField As String
        
        Private namField As String
        
        Private tidField As String
        
        ''' <summary>
        ''' dat, like the other date members in this file, is text with no format imposed.
        ''' </summary>
        Private datField As String
        
        Private sigField As String
        
        Private racField As String
        
        Private grdField As String
        
        Private dstField As String
        
        Private prsField As String
        
        Private clmField As String
        
        Private wtmField As String
        
        Private gngField As String
        
        Private srfField As String
        
        Private wgtField As String
        
        Private pstField As String
        
        Private stlField As String
        
        Private brkField As String
        
        ''' <summary>
        ''' ca1 with by1 and ca2 with by2 are fixed pairs, and fin with fby follows the same
        ''' pattern; adding another pair means new properties and a change to the XML shape both
        ''' sides exchange.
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
        ''' ar1 to ar4 and aw1 to aw4 are four fixed slots each rather than arrays, so a fifth value
        ''' has nowhere to go; unused slots stay Nothing and are left out of the output.
        ''' </summary>
        Private ar1Field As String
        
        Private aw1Field As String
        
        Private ar2Field As String
        
        Private aw2Field As String
        
        Private ar3Field As String
        
        Private aw3Field As String
        
        Private ar4Field As String
        
        Private aw4Field As String
        
        ''' <summary>
        ''' arn is the last member; since each property becomes its own element, adding members
        ''' changes the XML shape both sides must agree on.
        ''' </summary>
        Private arnField As String
        
        '''<remarks/>
        Public Property dbc() As String
            Get
                ' Returns the stored text, or Nothing when dbc was absent.
                Return Me.dbcField
            End Get
            Set
                Me.dbcField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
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
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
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
        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property grd() As String
            Get
                Return Me.grdField
            End Get
            Set
                Me.grdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dst() As String
            Get
                Return Me.dstField
            End Get
            Set
                Me.dstField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property prs() As String
            Get
                Return Me.prsField
            End Get
            Set
                Me.prsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property clm() As String
            Get
                Return Me.clmField
            End Get
            Set
                Me.clmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wtm() As String
            Get
                Return Me.wtmField
            End Get
            Set
                Me.wtmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gng() As String
            Get
                Return Me.gngField
            End Get
            Set
                Me.gngField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property srf() As String
            Get
                Return Me.srfField
            End Get
            Set
                Me.srfField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wgt() As String
            Get
                Return Me.wgtField
            End Get
            Set
                Me.wgtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pst() As String
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stl() As String
            Get
                Return Me.stlField
            End Get
            Set
                Me.stlField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property brk() As String
            Get
                Return Me.brkField
            End Get
            Set
                Me.brkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ca1() As String
            Get
                Return Me.ca1Field
            End Get
            Set
                Me.ca1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property by1() As String
            Get
                Return Me.by1Field
            End Get
            Set
                Me.by1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ca2() As String
            Get
                Return Me.ca2Field
            End Get
            Set
                Me.ca2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property by2() As String
            Get
                Return Me.by2Field
            End Get
            Set
                Me.by2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fin() As String
            Get
                Return Me.finField
            End Get
            Set
                Me.finField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fby() As String
            Get
                Return Me.fbyField
            End Get
            Set
                Me.fbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property atm() As String
            Get
                Return Me.atmField
            End Get
            Set
                Me.atmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property scr() As String
            Get
                Return Me.scrField
            End Get
            Set
                Me.scrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fav() As String
            Get
                Return Me.favField
            End Get
            Set
                Me.favField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property odd() As String
            Get
                ' odd is kept as text, so whatever notation arrives is stored exactly and any
                ' arithmetic on it needs explicit parsing.
                Return Me.oddField
            End Get
            Set
                Me.oddField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property com() As String
            Get
                Return Me.comField
            End Get
            Set
                Me.comField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set
                Me.jkyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ar1() As String
            Get
                Return Me.ar1Field
            End Get
            Set
                Me.ar1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property aw1() As String
            Get
                Return Me.aw1Field
            End Get
            Set
                Me.aw1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ar2() As String
            Get
                Return Me.ar2Field
            End Get
            Set
                Me.ar2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property aw2() As String
            Get
                Return Me.aw2Field
            End Get
            Set
                Me.aw2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ar3() As String
            Get
                Return Me.ar3Field
            End Get
            Set
                Me.ar3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property aw3() As String
            Get
                Return Me.aw3Field
            End Get
            Set
                Me.aw3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ar4() As String
            Get
                Return Me.ar4Field
            End Get
            Set
                Me.ar4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property aw4() As String
            Get
                Return Me.aw4Field
            End Get
            Set
                Me.aw4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property arn() As String
            Get
                ' Like every accessor in this class, the getter returns the raw string with no
                ' trimming.
                Return Me.arnField
            End Get
            Set
                ' Stores the value as given; the serializer calls this setter once for each arn
                ' element it reads.
                Me.arnField = value
            End Set
        End Property
    End Class
    
End Namespace
