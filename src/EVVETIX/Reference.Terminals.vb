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
    Partial Public Class Terminal
        
        ''' <summary>
        ''' exmField stays Nothing until something sets exm, and XmlSerializer then omits the exm
        ''' element entirely rather than writing an empty one, so a reader of the XML sees no exm at
        ''' all.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' Held as a 64-bit Long, so it accepts values beyond Integer's 2,147,483,647 limit;
        ''' transactioninfo.lid has the same type, so values can pass between the two without
        ''' narrowing.
        ''' </summary>
        Private lidField As Long
        
        Private venField As String
        
        ''' <summary>
        ''' Defaults to 0; XML that has no flg element deserializes to 0 as well, so an absent flag
        ''' and an explicit 0 read back identically.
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
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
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
    Partial Public Class Terminals
        
        Private exmField As String
        
        ''' <summary>
        ''' Nothing here ties ntm to the length of trm; the two are set independently, so a loop
        ''' bounded by ntm can run past the end of trm, or meet Nothing, when they disagree.
        ''' </summary>
        Private ntmField As Integer
        
        ''' <summary>
        ''' Serialized as a trm wrapper element holding one child per item, named after the Terminal
        ''' type; Nothing omits the wrapper, while an empty array still writes an empty trm element.
        ''' </summary>
        Private trmField() As Terminal
        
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
        Public Property ntm() As Integer
            Get
                Return Me.ntmField
            End Get
            Set
                Me.ntmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trm() As Terminal()
            Get
                ' Returns the stored array itself, not a copy, so changing an element through this
                ' getter changes this object's contents.
                Return Me.trmField
            End Get
            Set
                Me.trmField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class Tellers
        
        Private exmField As String
        
        ''' <summary>
        ''' ntl is a stand-alone count in the same way ntm is, and it is not checked against tel's
        ''' length.
        ''' </summary>
        Private ntlField As Integer
        
        ''' <summary>
        ''' Serialized like trm: a tel wrapper with one TellerTotals child per item, or no element
        ''' at all when the array is Nothing.
        ''' </summary>
        Private telField() As TellerTotals
        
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
        Public Property ntl() As Integer
            Get
                Return Me.ntlField
            End Get
            Set
                Me.ntlField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tel() As TellerTotals()
            Get
                Return Me.telField
            End Get
            Set
                Me.telField = value
            End Set
        End Property
    End Class
End Namespace
