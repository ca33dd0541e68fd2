' Defines plain data classes that XmlSerializer maps to and from the XML of a web service. Each
' class is a set of private fields behind read/write properties that store and return values with
' no logic of their own. The classes nest into trees: Community holds orginfo entries,
' Organization holds organizationinfo entries whose groupinfo entries hold vinfo entries,
' OrgsClass, GrpsClass and VensClass each hold one array of entries, and BetReply holds names
' entries that each hold legs. Except in names and BetReply, every array sits beside an Integer
' field, and no code here keeps that number equal to the array's length. Instances share no state,
' and no call order is required.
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
    Public Class veninfo
        
        ''' <summary>
        ''' veninfo has the same fifteen fields, with the same names and types, as vinfo below.
        ''' venClassInfo drops org, grp, pcc and ppn from that set, and Venue drops pcc and ppn but
        ''' adds exm. A String field stays Nothing until it is set, and XmlSerializer writes no
        ''' element for a Nothing string, so an unset org is missing from the XML rather than sent
        ''' as empty text.
        ''' </summary>
        Private orgField As String
        
        ''' <summary>
        ''' Every class in this file has the same attributes. Serializable lets runtime serializers
        ''' that work on fields copy the private fields. DebuggerStepThrough makes the debugger step
        ''' over these one-line property bodies. XmlType binds the class to the service's XML
        ''' namespace, and changing that namespace would stop the serializer from matching the
        ''' service's elements.
        ''' </summary>
        Private grpField As String
        
        Private venField As String
        
        ''' <summary>
        ''' This is a Long, so it is always written, as 0 when it was never set. A receiver
        ''' therefore cannot tell an unset lid from a real zero. Its range is
        ''' −9,223,372,036,854,775,808 to 9,223,372,036,854,775,807.
        ''' </summary>
        Private lidField As Long
        
        Private typField As String
        
        ''' <summary>
        ''' A Double keeps about 15 to 17 significant digits and stores the nearest binary fraction.
        ''' Adding bal values can therefore show tiny rounding errors: 0.1 + 0.2 gives
        ''' 0.30000000000000004, not 0.3.
        ''' </summary>
        Private balField As Double
        
        ''' <summary>
        ''' cid is a Long, while every id-like field here other than lid and idx is a String.
        ''' Numeric text such as "00123" would lose its leading zeros if it were forced into this
        ''' field.
        ''' </summary>
        Private cidField As Long
        
        Private accField As String
        
        Private pinField As String
        
        Private pccField As String
        
        Private ppnField As String
        
        Private jobField As String
        
        Private tx1Field As String
        
        Private tx2Field As String
        
        ''' <summary>
        ''' This Integer ranges from −2,147,483,648 to 2,147,483,647. Like every numeric field in
        ''' these classes, it is written as 0 when never set.
        ''' </summary>
        Private flgField As Integer
        
        '''<remarks/>
        Public Property org() As String
            Get
                ' Returns the stored reference as it is, with no trimming, default value or check
                ' on read, so callers must handle Nothing themselves.
                Return Me.orgField
            End Get
            Set
                ' Stores whatever it is given, Nothing and empty strings included. XmlSerializer
                ' calls this setter while it reads XML, so any check added here would also run
                ' during deserialization and could reject a service reply.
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
                ' Returns the exact Double that was stored, with no rounding to currency
                ' precision. A value set as 12.345 comes back as 12.345 and is written to XML in
                ' full.
                Return Me.balField
            End Get
            Set
                ' Stores any Double without a range check. NaN and the infinities are kept too,
                ' and XmlSerializer writes them as NaN, INF and -INF.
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
                ' Stored and returned as plain text, the same as every other String field. Nothing
                ' here hides or clears the value, so it appears in serialized output and in any
                ' dump of this object.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class orginfo
        
        ''' <summary>
        ''' orginfo and organizationinfo declare the same twenty-four fields with the same types.
        ''' They differ only in the element type of the grp array: grpinfo here, groupinfo there.
        ''' orgClassInfo keeps org, pwd, vgp, bnk, exc, ext and the six ex Single fields, but has no
        ''' aut, uv1 to uv9, ngp or grp.
        ''' </summary>
        Private orgField As String
        
        Private pwdField As String
        
        Private autField As String
        
        Private vgpField As String
        
        ''' <summary>
        ''' bnk is a Double, while the ex and uv values below are Single. Copying bnk into one of
        ''' them keeps only about 7 digits: 1234567.89 would be stored as 1234567.875.
        ''' </summary>
        Private bnkField As Double
        
        Private excField As String
        
        Private extField As String
        
        ''' <summary>
        ''' A Single keeps about 7 significant digits. 1.1 is stored as 1.10000002, and above
        ''' 16,777,216 not every whole number fits, so 16,777,217 becomes 16,777,216. Widening to
        ''' Double keeps that error: CDbl(1.1F) gives about 1.100000023841858.
        ''' </summary>
        Private exoField As Single
        
        Private exrField As Single
        
        Private exuField As Single
        
        Private exvField As Single
        
        Private exyField As Single
        
        Private exzField As Single
        
        ''' <summary>
        ''' uv1 to uv9 are nine separate Single members, not an array. Each one is sent as its own
        ''' element and defaults to 0, so code that treats them as a series must name each one.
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
        ''' ngp is independent of grp. Setting grp does not update ngp, and setting ngp does not
        ''' resize grp, so a caller that fills one must set the other to match if it is meant to
        ''' agree.
        ''' </summary>
        Private ngpField As Integer
        
        ''' <summary>
        ''' This array is Nothing until set. XmlSerializer writes it as a grp wrapper element with
        ''' one grpinfo child per entry, and on reading builds a new array sized to the children it
        ''' finds. A Nothing array writes no wrapper; a zero-length array writes an empty one.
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
                ' Returns the field itself, not a copy. Changing an element of the returned array
                ' changes this object's data, and any other holder of the same array sees the
                ' change.
                Return Me.grpField
            End Get
            Set
                ' Keeps the caller's array reference rather than copying it, so later changes the
                ' caller makes to that array show up here too.
                Me.grpField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class Community
        
        ''' <summary>
        ''' Community sits one level above orginfo. Its org array holds orginfo entries, each with
        ''' its own grp array, so one Community can carry an org-to-group tree. exm is the first
        ''' field of Community, OrgsClass, GrpsClass, VensClass, Organization, Venue and BetReply
        ''' alike.
        ''' </summary>
        Private exmField As String
        
        Private hubField As String
        
        Private cmyField As String
        
        ''' <summary>
        ''' pwd also appears in orginfo, orgClassInfo, grpClassInfo, groupinfo and organizationinfo.
        ''' Each is a separate String at its own level, and setting one does not affect the others.
        ''' </summary>
        Private pwdField As String
        
        Private sysField As String
        
        Private webField As String
        
        Private navField As String
        
        ''' <summary>
        ''' nog is not tied to org. For example, a reply with three orginfo entries could still
        ''' carry nog = 0 if the sender left it unset, so loops over the entries should use
        ''' org.Length after a Nothing check.
        ''' </summary>
        Private nogField As Integer
        
        ''' <summary>
        ''' This array is Nothing when the XML has no org wrapper element. Reading org(0) or
        ''' org.Length without a check then throws a NullReferenceException.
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
                ' Returns the live array, so sorting or replacing its entries reorders this
                ' object's own data.
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class orgClassInfo
        
        ''' <summary>
        ''' orgClassInfo has no nested array, so an OrgsClass tree ends at this level. Its twelve
        ''' fields are a subset of orginfo's, with the same names and types, so an orgClassInfo can
        ''' be filled from an orginfo property by property.
        ''' </summary>
        Private orgField As String
        
        Private pwdField As String
        
        Private vgpField As String
        
        ''' <summary>
        ''' As in orginfo, bnk is the only Double among these fields, and the ex values below it are
        ''' Single with about 7 digits.
        ''' </summary>
        Private bnkField As Double
        
        Private excField As String
        
        Private extField As String
        
        ''' <summary>
        ''' This and the five ex fields after it are Single, matching the types of the fields with
        ''' the same names in orginfo and organizationinfo, so copying between those classes loses
        ''' no precision.
        ''' </summary>
        Private exoField As Single
        
        Private exrField As Single
        
        Private exuField As Single
        
        Private exvField As Single
        
        Private exyField As Single
        
        Private exzField As Single
        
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class OrgsClass
        
        ''' <summary>
        ''' OrgsClass is a smaller form of Community. It keeps exm, hub, sys, nog and the org array
        ''' but has no cmy, pwd, web or nav, and its entries are orgClassInfo rather than orginfo.
        ''' </summary>
        Private exmField As String
        
        Private hubField As String
        
        Private sysField As String
        
        ''' <summary>
        ''' As in Community, nog can differ from org.Length because nothing here links them.
        ''' </summary>
        Private nogField As Integer
        
        ''' <summary>
        ''' An array of orgClassInfo entries. XmlSerializer writes it as an org wrapper with
        ''' orgClassInfo child elements, and it is Nothing when that wrapper is absent.
        ''' </summary>
        Private orgField() As orgClassInfo
        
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
        Public Property sys() As String
            Get
                Return Me.sysField
            End Get
            Set
                Me.sysField = value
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
        Public Property org() As orgClassInfo()
            Get
                ' Returns the stored array reference, not a copy.
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class grpClassInfo
        
        ''' <summary>
        ''' grpClassInfo is the smallest entry type: two strings with no count or array of its own.
        ''' GrpsClass holds a list of them.
        ''' </summary>
        Private grpField As String
        
        Private pwdField As String
        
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class GrpsClass
        
        ''' <summary>
        ''' GrpsClass is a one-level container that pairs exm with a counted array of grpClassInfo
        ''' entries.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' ngp is a separate Integer that defaults to 0 and is never derived from grp, so a
        ''' receiver must not rely on it matching grp.Length unless the sender set both.
        ''' </summary>
        Private ngpField As Integer
        
        ''' <summary>
        ''' The array is written as a grp wrapper with grpClassInfo child elements. A Nothing array
        ''' is omitted from the XML, while a zero-length one is written as an empty wrapper.
        ''' </summary>
        Private grpField() As grpClassInfo
        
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
        Public Property ngp() As Integer
            Get
                Return Me.ngpField
            End Get
            Set
                Me.ngpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property grp() As grpClassInfo()
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class venClassInfo
        
        ''' <summary>
        ''' venClassInfo keeps eleven of veninfo's fields, with the same names and types, leaving
        ''' out org, grp, pcc and ppn. An entry alone therefore does not record which org or grp it
        ''' belongs to, unless the caller tracks that alongside it.
        ''' </summary>
        Private venField As String
        
        Private lidField As Long
        
        Private typField As String
        
        ''' <summary>
        ''' Double, like bal in veninfo, vinfo and Venue, so copying between these classes keeps
        ''' every digit.
        ''' </summary>
        Private balField As Double
        
        Private cidField As Long
        
        Private accField As String
        
        Private pinField As String
        
        Private jobField As String
        
        Private tx1Field As String
        
        Private tx2Field As String
        
        ''' <summary>
        ''' flg is an Integer that defaults to 0. Any meaning given to its values is set outside
        ''' this class; nothing here checks or limits them.
        ''' </summary>
        Private flgField As Integer
        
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class VensClass
        
        ''' <summary>
        ''' VensClass pairs exm with a counted array of venClassInfo entries, in the same pattern as
        ''' GrpsClass.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' nvn is independent of ven and defaults to 0. Setting the array does not change it.
        ''' </summary>
        Private nvnField As Integer
        
        ''' <summary>
        ''' Written as a ven wrapper with venClassInfo child elements. When no such wrapper is
        ''' present in the XML, the field remains Nothing.
        ''' </summary>
        Private venField() As venClassInfo
        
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
        Public Property ven() As venClassInfo()
            Get
                ' Returns the stored array itself, so changes made through the result change this
                ' object.
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class vinfo
        
        ''' <summary>
        ''' vinfo's field set matches veninfo exactly, yet the two are distinct types. An instance
        ''' of one cannot be assigned to a variable of the other, so moving data between them means
        ''' copying each property by hand.
        ''' </summary>
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        ''' <summary>
        ''' A Long that defaults to 0 and is always serialized, even when never set.
        ''' </summary>
        Private lidField As Long
        
        Private typField As String
        
        ''' <summary>
        ''' A Double: a value such as 0.1 is held as the nearest binary fraction, not exactly.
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
        ''' Integer that defaults to 0 and is always written to the XML.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class groupinfo
        
        ''' <summary>
        ''' groupinfo holds vinfo entries in ven, counted by nvn, and is the element type of
        ''' organizationinfo.grp. This gives the chain Organization → organizationinfo → groupinfo →
        ''' vinfo, four levels deep.
        ''' </summary>
        Private orgField As String
        
        Private grpField As String
        
        Private pwdField As String
        
        ''' <summary>
        ''' nvn is set apart from ven. For example, a groupinfo with two vinfo entries can still
        ''' report nvn = 0 if only the array was assigned.
        ''' </summary>
        Private nvnField As Integer
        
        ''' <summary>
        ''' This array is written as a ven wrapper with vinfo child elements. It is Nothing when
        ''' that wrapper is absent, so loops over it need a Nothing check first.
        ''' </summary>
        Private venField() As vinfo
        
        ''' <summary>
        ''' exx and sxx are Single, with about 7 significant digits: 0.1 is held as 0.100000001.
        ''' They default to 0 and are always written.
        ''' </summary>
        Private exxField As Single
        
        Private sxxField As Single
        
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
        Public Property ven() As vinfo()
            Get
                ' Returns the live array, so edits to it change this groupinfo directly.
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class organizationinfo
        
        ''' <summary>
        ''' Same twenty-four fields as orginfo, except that grp holds groupinfo entries instead of
        ''' grpinfo ones. The two classes cannot be assigned to each other even though most members
        ''' match.
        ''' </summary>
        Private orgField As String
        
        Private pwdField As String
        
        Private autField As String
        
        Private vgpField As String
        
        ''' <summary>
        ''' The only Double in this class; every ex and uv field is Single.
        ''' </summary>
        Private bnkField As Double
        
        Private excField As String
        
        Private extField As String
        
        Private exoField As Single
        
        Private exrField As Single
        
        Private exuField As Single
        
        Private exvField As Single
        
        Private exyField As Single
        
        Private exzField As Single
        
        ''' <summary>
        ''' uv1 to uv9 are nine separate Single members. Each one defaults to 0 and is serialized as
        ''' its own element.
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
        ''' ngp is kept separately from grp and defaults to 0. Neither member updates the other.
        ''' </summary>
        Private ngpField As Integer
        
        ''' <summary>
        ''' Written as a grp wrapper with groupinfo child elements, and Nothing when absent. Each
        ''' groupinfo can itself carry a ven array, so one entry here can hold a large subtree.
        ''' </summary>
        Private grpField() As groupinfo
        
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
        Public Property grp() As groupinfo()
            Get
                ' Returns the stored reference, not a copy.
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class Organization
        
        ''' <summary>
        ''' Organization is the root of the deepest tree in this file: its org array holds
        ''' organizationinfo entries, which hold groupinfo entries, which hold vinfo entries.
        ''' Compared with Community, it keeps only exm, cmy, nog and org.
        ''' </summary>
        Private exmField As String
        
        Private cmyField As String
        
        ''' <summary>
        ''' nog is independent of org.Length, and nothing here checks that they agree.
        ''' </summary>
        Private nogField As Integer
        
        ''' <summary>
        ''' An array of organizationinfo entries, written as an org wrapper with organizationinfo
        ''' children. It stays Nothing when the wrapper is absent.
        ''' </summary>
        Private orgField() As organizationinfo
        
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
        Public Property nog() As Integer
            Get
                Return Me.nogField
            End Get
            Set
                Me.nogField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property org() As organizationinfo()
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class Venue
        
        ''' <summary>
        ''' Venue is a single top-level record rather than an array entry. It combines exm with the
        ''' org, grp and ven fields found in veninfo, but has no pcc or ppn.
        ''' </summary>
        Private exmField As String
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        Private lidField As Long
        
        Private typField As String
        
        ''' <summary>
        ''' A Double, as in the other classes that carry bal; assigning between them keeps the exact
        ''' value.
        ''' </summary>
        Private balField As Double
        
        Private cidField As Long
        
        Private accField As String
        
        Private pinField As String
        
        Private jobField As String
        
        Private tx1Field As String
        
        Private tx2Field As String
        
        ''' <summary>
        ''' Integer defaulting to 0, always written to the XML.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class legs
        
        ''' <summary>
        ''' legs has three strings and no nested data. It is used only as the element type of
        ''' names.leg. Its rac is a String, whereas BetReply.rac is an Integer.
        ''' </summary>
        Private racField As String
        
        Private pstField As String
        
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class names
        
        ''' <summary>
        ''' names has a single member, the leg array, and no count beside it. After a Nothing check,
        ''' leg.Length is the only count available.
        ''' </summary>
        Private legField() As legs
        
        '''<remarks/>
        Public Property leg() As legs()
            Get
                ' Returns the stored array, so changing an element changes this names object.
                Return Me.legField
            End Get
            Set
                Me.legField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class BetReply
        
        ''' <summary>
        ''' BetReply is the widest class here, with thirty-two fields. Its only nested data is run,
        ''' an array of names entries that each hold a legs array, forming the three-level tree
        ''' BetReply → names → legs.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' Integer that defaults to 0. Like every numeric field in this class, it is written even
        ''' when never set.
        ''' </summary>
        Private tlrField As Integer
        
        ''' <summary>
        ''' idx is a Long, with a range up to 9,223,372,036,854,775,807, and is always serialized,
        ''' as 0 when unset.
        ''' </summary>
        Private idxField As Long
        
        Private tidField As String
        
        Private ridField As String
        
        Private trkField As String
        
        Private regField As String
        
        Private gwsField As String
        
        ''' <summary>
        ''' Here rac is an Integer, while legs.rac is a String. Moving a value between the two needs
        ''' an explicit conversion, and text that is not a whole number, such as "5A", cannot be
        ''' placed in this field.
        ''' </summary>
        Private racField As Integer
        
        Private fpcField As String
        
        ''' <summary>
        ''' dol, amt, bal, balUS, stx and wtx are all Double. Arithmetic on them carries binary
        ''' rounding: adding 0.1 ten times gives 0.9999999999999999, not 1.
        ''' </summary>
        Private dolField As Double
        
        Private tpsField As String
        
        Private tplField As String
        
        Private prmField As String
        
        Private txtField As String
        
        Private curField As String
        
        ''' <summary>
        ''' cnt, tot and won are separate Integers that default to 0. No code here ties them to each
        ''' other or to the size of run.
        ''' </summary>
        Private cntField As Integer
        
        Private amtField As Double
        
        Private balField As Double
        
        Private balUSField As Double
        
        ''' <summary>
        ''' dat is kept as a String rather than a DateTime. XmlSerializer passes its text through
        ''' unchanged, and any parsing into a date is left to the caller.
        ''' </summary>
        Private datField As String
        
        Private serField As String
        
        Private sigField As String
        
        Private sptField As String
        
        Private btmField As String
        
        ''' <summary>
        ''' In this class exu is a String, while orginfo, orgClassInfo and organizationinfo declare
        ''' exu as Single. Values copied between them need a conversion.
        ''' </summary>
        Private exuField As String
        
        ''' <summary>
        ''' A Long, like cid in veninfo, vinfo, venClassInfo and Venue, so copying between them
        ''' needs no conversion.
        ''' </summary>
        Private cidField As Long
        
        Private totField As Integer
        
        Private wonField As Integer
        
        Private stxField As Double
        
        Private wtxField As Double
        
        ''' <summary>
        ''' Written as a run wrapper with one names child per entry, each holding its own leg
        ''' wrapper. The field is Nothing when the reply has no run wrapper, so run and each entry's
        ''' leg need Nothing checks before indexing.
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
        Public Property tlr() As Integer
            Get
                Return Me.tlrField
            End Get
            Set
                Me.tlrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property idx() As Long
            Get
                Return Me.idxField
            End Get
            Set
                Me.idxField = value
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
        Public Property reg() As String
            Get
                Return Me.regField
            End Get
            Set
                Me.regField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gws() As String
            Get
                Return Me.gwsField
            End Get
            Set
                Me.gwsField = value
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
        Public Property fpc() As String
            Get
                Return Me.fpcField
            End Get
            Set
                Me.fpcField = value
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
        Public Property balUS() As Double
            Get
                Return Me.balUSField
            End Get
            Set
                Me.balUSField = value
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
        Public Property exu() As String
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
                ' Returns the stored array itself, so callers share it with this BetReply.
                Return Me.runField
            End Get
            Set
                ' Keeps the given array reference, so later changes by the caller are seen here,
                ' and a Nothing value leaves the run element out of the serialized XML.
                Me.runField = value
            End Set
        End Property
    End Class
End Namespace
