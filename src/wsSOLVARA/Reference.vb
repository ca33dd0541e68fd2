' Defines XML-serializable data classes that nest into one tree: Community holds an orginfo array,
' each orginfo holds a grpinfo array, and each grpinfo holds usrinfo and veninfo arrays, all
' mapped to one XML namespace by XmlTypeAttribute. The rest of the file is a set of
' AsyncCompletedEventArgs subclasses, one per service operation, each built from an object array
' of results plus the error, cancel flag and user state of a finished call. Their Result property
' first lets the base class throw on error or cancellation, and only then converts element 0 of
' that array to the operation's return type. The data classes hold no logic: every property reads
' or writes its private backing field directly, so any count or consistency between levels is up
' to the code that fills them.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports DraviNia.EVVETIX

Namespace wsSOLVARA
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.wagering.example/")>  _
    Public Class usrinfo
        
        ''' <summary>
        ''' Holds four values, three strings and the Integer lev, behind plain get/set properties.
        ''' XmlSerializer writes each public property as a child element named after it. The
        ''' Serializable attribute lets formatter-based serialization work from the private fields
        ''' instead.
        ''' </summary>
        Private usrField As String
        
        Private pwdField As String
        
        ''' <summary>
        ''' Like the other string fields here, eml stays Nothing until set or deserialized, so
        ''' readers of the property must allow for Nothing as well as an empty string.
        ''' </summary>
        Private emlField As String
        
        ''' <summary>
        ''' An Integer reads as 0 both when it was never set and when an incoming element sets it to
        ''' 0, so the two cases cannot be told apart afterwards.
        ''' </summary>
        Private levField As Integer
        
        '''<remarks/>
        Public Property usr() As String
            Get
                Return Me.usrField
            End Get
            Set
                ' The setter stores the string exactly as given, including Nothing or an empty
                ' string; no trimming, length check or format check happens here.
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.wagering.example/")>  _
    Public Class grpinfo
        
        ''' <summary>
        ''' Sits between orginfo and the leaves of the tree. Besides its own strings and numbers it
        ''' owns an array of usrinfo and an array of veninfo, so deserializing one grpinfo builds
        ''' every usrinfo and veninfo object beneath it.
        ''' </summary>
        Private orgField As String
        
        Private grpField As String
        
        Private pwdField As String
        
        ''' <summary>
        ''' nvn and nur are plain Integers kept apart from the ven and usr arrays, and nothing in
        ''' this class updates them when an array is replaced. A grpinfo with nvn = 3 may therefore
        ''' carry a ven array of any length, or Nothing.
        ''' </summary>
        Private nvnField As Integer
        
        Private nurField As Integer
        
        ''' <summary>
        ''' Under XmlSerializer defaults this array is written as a wrapper element named usr with
        ''' one usrinfo element per item. On reading, a missing wrapper leaves the field Nothing
        ''' while an empty one yields a zero-length array, so code walking the tree must allow for
        ''' both.
        ''' </summary>
        Private usrField() As usrinfo
        
        ''' <summary>
        ''' Array handling is the same as for usr. Replacing ven through the setter swaps the whole
        ''' reference, while writing into an element of the returned array changes the object held
        ''' here.
        ''' </summary>
        Private venField() As veninfo
        
        ''' <summary>
        ''' exx and sxx are Single, so they keep about seven significant digits. A value such as 0.1
        ''' is held as the nearest single-precision number and may print with extra digits once
        ''' widened to Double.
        ''' </summary>
        Private exxField As Single
        
        Private sxxField As Single
        
        ''' <summary>
        ''' idl is a 64-bit Long, so values past Integer.MaxValue (2,147,483,647) survive here but
        ''' overflow if copied into an Integer variable.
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
                ' Returns the stored array reference rather than a copy. A caller that sets usr(0)
                ' to another usrinfo therefore alters this grpinfo's contents without going
                ' through the setter.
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
                ' Assigning ven replaces the reference only; the old array's items are not copied,
                ' and nvn keeps whatever value it had.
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.wagering.example/")>  _
    Public Class veninfo
        
        ''' <summary>
        ''' A flat record of fifteen values with no nested arrays. It carries its own org and grp
        ''' strings, and nothing here checks that they match the org and grp of the grpinfo whose
        ''' ven array holds it.
        ''' </summary>
        Private orgField As String
        
        Private grpField As String
        
        ''' <summary>
        ''' This ven is a String, unlike grpinfo.ven, which is an array of veninfo; the two share a
        ''' name but not a type, so a search for ven finds both.
        ''' </summary>
        Private venField As String
        
        ''' <summary>
        ''' lid and cid are Longs; like every numeric field in these classes, they default to 0 when
        ''' their element is absent during deserialization.
        ''' </summary>
        Private lidField As Long
        
        Private typField As String
        
        ''' <summary>
        ''' bal is a Double, a binary floating-point value, so decimal quantities such as 10.10 are
        ''' stored approximately and sums of many values can drift by small fractions.
        ''' </summary>
        Private balField As Double
        
        Private cidField As Long
        
        Private accField As String
        
        Private pinField As String
        
        Private pccField As String
        
        Private ppnField As String
        
        Private jobField As String
        
        Private tx1Field As String
        
        Private tx2Field As String
        
        ''' <summary>
        ''' flg is an Integer that is stored and returned unchanged; any meaning of particular
        ''' values or bits is decided by the code that reads it, not here.
        ''' </summary>
        Private flgField As Integer
        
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
        Public Property pcc() As String
            Get
                Return Me.pccField
            End Get
            Set
                Me.pccField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ppn() As String
            Get
                Return Me.ppnField
            End Get
            Set
                Me.ppnField = value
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
                Return Me.flgField
            End Get
            Set
                Me.flgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.wagering.example/")>  _
    Public Class orginfo
        
        ''' <summary>
        ''' The widest node of the tree, with twenty-four members: six strings, one Double, fifteen
        ''' Singles, an Integer and the grpinfo array that links it to the level below. Community
        ''' holds these in its org array.
        ''' </summary>
        Private orgField As String
        
        Private pwdField As String
        
        Private autField As String
        
        Private vgpField As String
        
        ''' <summary>
        ''' bnk is the only Double in orginfo; the other numeric fractional fields are Single, so a
        ''' value copied from bnk into one of them loses precision beyond about seven digits.
        ''' </summary>
        Private bnkField As Double
        
        Private excField As String
        
        Private extField As String
        
        ''' <summary>
        ''' The six ex* Single properties are independent of one another. Setting one never changes
        ''' another, and each serializes as its own element named after the property.
        ''' </summary>
        Private exoField As Single
        
        Private exrField As Single
        
        Private exuField As Single
        
        Private exvField As Single
        
        Private exyField As Single
        
        Private exzField As Single
        
        ''' <summary>
        ''' uv1 to uv9 are nine separate Single fields rather than an array. Code that wants to loop
        ''' over them must name each property, and adding a tenth means a new field and property
        ''' pair.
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
        ''' ngp is kept separately from grp, so after grp is replaced it still reports its old value
        ''' unless the caller also sets it.
        ''' </summary>
        Private ngpField As Integer
        
        ''' <summary>
        ''' Each grpinfo in this array owns its own usr and ven arrays, so one orginfo object
        ''' reaches every level below it.
        ''' </summary>
        Private grpField() As grpinfo
        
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
        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set
                Me.pwdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property aut() As String
            Get
                Return Me.autField
            End Get
            Set
                Me.autField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vgp() As String
            Get
                Return Me.vgpField
            End Get
            Set
                Me.vgpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bnk() As Double
            Get
                Return Me.bnkField
            End Get
            Set
                Me.bnkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exc() As String
            Get
                Return Me.excField
            End Get
            Set
                Me.excField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ext() As String
            Get
                Return Me.extField
            End Get
            Set
                Me.extField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exo() As Single
            Get
                Return Me.exoField
            End Get
            Set
                Me.exoField = value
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
        Public Property exu() As Single
            Get
                Return Me.exuField
            End Get
            Set
                Me.exuField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exv() As Single
            Get
                Return Me.exvField
            End Get
            Set
                Me.exvField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exy() As Single
            Get
                Return Me.exyField
            End Get
            Set
                Me.exyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exz() As Single
            Get
                Return Me.exzField
            End Get
            Set
                Me.exzField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv1() As Single
            Get
                Return Me.uv1Field
            End Get
            Set
                Me.uv1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv2() As Single
            Get
                Return Me.uv2Field
            End Get
            Set
                Me.uv2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv3() As Single
            Get
                Return Me.uv3Field
            End Get
            Set
                Me.uv3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv4() As Single
            Get
                Return Me.uv4Field
            End Get
            Set
                Me.uv4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv5() As Single
            Get
                Return Me.uv5Field
            End Get
            Set
                Me.uv5Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv6() As Single
            Get
                Return Me.uv6Field
            End Get
            Set
                Me.uv6Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv7() As Single
            Get
                Return Me.uv7Field
            End Get
            Set
                Me.uv7Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv8() As Single
            Get
                Return Me.uv8Field
            End Get
            Set
                Me.uv8Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uv9() As Single
            Get
                Return Me.uv9Field
            End Get
            Set
                Me.uv9Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ngp() As Integer
            Get
                Return Me.ngpField
            End Get
            Set
                Me.ngpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property grp() As grpinfo()
            Get
                Return Me.grpField
            End Get
            Set
                ' Assigning grp swaps the whole array reference; it neither copies the items nor
                ' updates ngp.
                Me.grpField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.wagering.example/")>  _
    Public Class Community
        
        ''' <summary>
        ''' Root of the tree, with nine members: seven strings, the Integer nog and the orginfo
        ''' array. It is the Result type of the GetPTPCommunity, GetOrganization and GetCommunity
        ''' event-args classes below.
        ''' </summary>
        Private exmField As String
        
        Private hubField As String
        
        Private cmyField As String
        
        Private pwdField As String
        
        Private sysField As String
        
        Private webField As String
        
        Private navField As String
        
        ''' <summary>
        ''' nog is independent of org's length, just as ngp is independent of orginfo.grp; the
        ''' setter never checks the two against each other.
        ''' </summary>
        Private nogField As Integer
        
        ''' <summary>
        ''' The top array of the tree. Walking org, then each item's grp, then each grpinfo's usr
        ''' and ven reaches every object in a deserialized response, and any array along the way may
        ''' be Nothing.
        ''' </summary>
        Private orgField() As orginfo
        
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
        Public Property hub() As String
            Get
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
                Return Me.nogField
            End Get
            Set
                Me.nogField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property org() As orginfo()
            Get
                Return Me.orgField
            End Get
            Set
                ' Replacing org swaps the root array in one step; objects reachable only through
                ' the old array are no longer part of this Community.
                Me.orgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteVenueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries the outcome of one finished DeleteVenue call. results is the object array handed
        ''' to the constructor, and its element 0 is read back as the operation's String result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code in this assembly can build one. The exception and
        ''' cancelled arguments decide whether Result returns a value or throws.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing the error, cancel flag and user state to the base first makes Error,
            ' Cancelled and UserState available to handlers before Result is ever touched.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array reference without checking it, so a Nothing or empty array
            ' only fails later, when Result indexes element 0.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws before the array is read: a TargetInvocationException wrapping Error when
                ' the call failed, or otherwise an InvalidOperationException when it was
                ' cancelled. Result therefore never hands back a value from a failed call.
                Me.RaiseExceptionIfNecessary
                ' With results = {"OK"}, no error and cancelled False, this returns "OK". A
                ' Nothing element returns Nothing, and a boxed number is turned into its text by
                ' Visual Basic's runtime conversion rather than rejected.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as DeleteVenueCompletedEventArgs, for DeleteGroup: a String read from element
        ''' 0 after the base class has checked for error and cancellation.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cashTransferLogCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result for cashTransferLog, also a String. Handlers should read Error or Cancelled
        ''' first, because touching Result on a failed call throws rather than returning Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateVenueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds an UpdateVenue outcome. The stored array may hold more than one element, but only
        ''' element 0 is ever exposed.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdatePinMapCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' UpdatePinMap result. Like the other String-returning classes, it gives no typed status,
        ''' so any success or failure code inside the string must be parsed by the caller.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DelPinMapCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' DelPinMap result. Cancellation surfaces as an InvalidOperationException from Result, not
        ''' as an empty string.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdatePinMapUSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' UpdatePinMapUS result, kept as a separate class from UpdatePinMap even though both
        ''' expose the same String Result, so handlers for the two operations are not
        ''' interchangeable by type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddPinMapCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' AddPinMap result; element 0 is converted to String on every read of Result, so repeated
        ''' reads repeat the error check and the conversion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddPinMapPTPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' AddPinMapPTP result, with the same layout as AddPinMapCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The error check must stay before the cast. Swapped, a failed or cancelled call
                ' could throw IndexOutOfRangeException or NullReferenceException on element 0
                ' instead of the intended error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddVenueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' AddVenue result, a String taken from element 0 after the base-class check.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPTPCommunityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' First of three classes whose Result is a Community, so a successful call hands the
        ''' caller the whole org, grp, usr and ven tree in one object.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Community
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to a class type is a reference conversion. A Community element is returned
                ' as is, Nothing stays Nothing, and any other type throws InvalidCastException.
                Return CType(Me.results(0),Community)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOrganizationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' GetOrganization also yields a Community rather than an orginfo, so the caller reaches
        ''' the organization data through the org array of the returned object.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Community
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Community)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCommunityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' GetCommunity result, typed the same as the two classes above; a handler written for one
        ''' can read Result from any of them the same way.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Community
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Community)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NewTerminalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' NewTerminal's Result is a Venue, a different class from the veninfo records nested in
        ''' grpinfo.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Venue
            Get
                Me.RaiseExceptionIfNecessary
                ' A null element yields Nothing here, so handlers must test the returned Venue
                ' before using its members.
                Return CType(Me.results(0),Venue)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AutoTerminalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' AutoTerminal result, a String from element 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TerminalUpdateVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' TerminalUpdateVersion result, a String from element 0 after the error and cancellation
        ''' check.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class setSoccerResultsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' setSoccerResults result, also a String; as with every class here, only element 0 of
        ''' results is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
#If False Then ' Left out of the build: Result type BelsavikCtl exists nowhere in the tree (see README)
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBelsavikControlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BelsavikCtl
            Get
                Me.RaiseExceptionIfNecessary
                ' CType throws InvalidCastException if element 0 is not an BelsavikCtl.
                Return CType(Me.results(0),BelsavikCtl)
            End Get
        End Property
    End Class
#End If
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFilePathCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' GetFilePath result, typed as FilePath.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FilePath
            Get
                Me.RaiseExceptionIfNecessary
                ' An element of another class throws InvalidCastException here, after the error
                ' check has already passed, so the exception type tells a failed call apart from a
                ' mistyped result.
                Return CType(Me.results(0),FilePath)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMonitorTracksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' GetMonitorTracks result, typed as TracksMonitor rather than Tracks.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TracksMonitor
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),TracksMonitor)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTrackCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' GetTrack returns the same Tracks type as GetTracksStatus and GetTracks further down.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Tracks
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Tracks)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ResetTermialKeepAliveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' ResetTermialKeepAlive exposes its result as a plain Object.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' There is no cast here: whatever element 0 holds, including Nothing, is returned
                ' as Object, so the caller must test its type before use.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class setTracksStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' setTracksStatus is the only class here whose Result is a value type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' CType from Object to Integer unboxes or converts. A boxed 7 gives 7, Nothing
                ' gives 0, the string "12" gives 12, a boxed Double 2.5 rounds to 2 under banker's
                ' rounding, and non-numeric text throws InvalidCastException. A 0 result therefore
                ' cannot show whether the element was empty.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTracksStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' GetTracksStatus result, a Tracks object.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Tracks
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Tracks)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTracksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' GetTracks result, the third class whose Result is Tracks.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Tracks
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing in element 0 comes back as Nothing, so callers should test the Tracks
                ' result before reading it.
                Return CType(Me.results(0),Tracks)
            End Get
        End Property
    End Class
    
#If False Then ' Left out of the build: Result type RacesPools exists nowhere in the tree (see README)
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRacesPoolsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RacesPools
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RacesPools)
            End Get
        End Property
    End Class
#End If
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRacesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' GetRaces result, typed as Races.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Races
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Races)
            End Get
        End Property
    End Class
    
#If False Then ' Left out of the build: Result type Runners exists nowhere in the tree (see README)
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRunnersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Runners
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Runners)
            End Get
        End Property
    End Class
#End If
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetScratchesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' GetScratches also returns Races, so the same handling code can read either result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Races
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Races)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRunnerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' GetRunner returns a String, unlike the Races-typed lookups above.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Same order as every other class: the base-class check runs first, then element 0
                ' is converted to String.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
