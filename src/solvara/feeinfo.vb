' Holds a flat record of two text values, four Double amounts and one Single, which XmlSerializer
' reads and writes as child elements in property order, within the namespace set on the type. Each
' property only stores or returns its backing field, with no checks, so any value round-trips as
' given.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace solvara
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class feeinfo
        
        ''' <summary>
        ''' Stays Nothing until set; XmlSerializer then writes no tps element, and a missing element
        ''' leaves it Nothing on reading.
        ''' </summary>
        Private tpsField As String
        
        Private tplField As String
        
        ''' <summary>
        ''' Numeric fields default to 0, so an absent element and an explicit 0 look the same after
        ''' deserialization.
        ''' </summary>
        Private amdField As Double
        
        Private amkField As Double
        
        Private amfField As Double
        
        ''' <summary>
        ''' Unlike the Double fields this is a Single, so 0.1 keeps only about seven significant
        ''' digits when read back.
        ''' </summary>
        Private pctField As Single
        
        ''' <summary>
        ''' Nothing here derives fee from the other fields; it holds only what a caller or the XML
        ''' supplied.
        ''' </summary>
        Private feeField As Double
        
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
        Public Property amd() As Double
            Get
                Return Me.amdField
            End Get
            Set
                Me.amdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amk() As Double
            Get
                Return Me.amkField
            End Get
            Set
                Me.amkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amf() As Double
            Get
                Return Me.amfField
            End Get
            Set
                Me.amfField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pct() As Single
            Get
                Return Me.pctField
            End Get
            Set
                Me.pctField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fee() As Double
            Get
                Return Me.feeField
            End Get
            Set
                Me.feeField = value
            End Set
        End Property
    End Class
    
End Namespace
