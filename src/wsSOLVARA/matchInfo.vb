' Holds one record of named values that an XML web service exchange reads and writes, with no
' logic of its own. Each public property reads and writes exactly one private field, so an
' instance is simply a bag of values that XmlSerializer fills from, or writes to, XML elements
' named after the properties. No field depends on another, and no call order is needed. The class
' has no explicit constructor, so it gets the implicit parameterless one that XmlSerializer needs
' to create instances.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    ''' <summary>
    ''' XmlTypeAttribute puts the serialized type in the XML namespace given here, so incoming XML
    ''' must use that namespace to bind to this class. SerializableAttribute lets runtime
    ''' serialization copy the private fields directly. DebuggerStepThrough makes the debugger step
    ''' over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class matchInfo
        
        ''' <summary>
        ''' Until they are set, string fields are Nothing, Integer fields are 0 and Double fields
        ''' are 0.0. XmlSerializer leaves out elements for Nothing strings, but it always writes the
        ''' numeric fields, so a 0 it writes looks the same as a value that was never set.
        ''' </summary>
        Private exmField As String
        
        Private tcdField As String
        
        Private datField As String
        
        Private tidField As String
        
        Private lteField As String
        
        ''' <summary>
        ''' This and the other Integer fields are whole numbers in XML; a fractional value in the
        ''' XML text makes deserialization fail rather than round.
        ''' </summary>
        Private racField As Integer
        
        Private tpsField As String
        
        Private mtcField As Integer
        
        Private tamField As String
        
        Private tasField As Integer
        
        Private tbmField As String
        
        Private tbsField As Integer
        
        ''' <summary>
        ''' Double fields are written by XmlSerializer using invariant culture, for example 12.5
        ''' rather than 12,5, whatever the server locale.
        ''' </summary>
        Private dvnField As Double
        
        Private tksField As Integer
        
        Private comField As String
        
        Private grsField As Double
        
        Private netField As Double
        
        Private dv2Field As Double
        
        Private tk2Field As Integer
        
        Private gr2Field As Double
        
        Private ne2Field As Double
        
        Private stsField As String
        
        ''' <summary>
        ''' Each property, this one included, stores and returns its value without checking it, so
        ''' null, empty or out-of-range input passes through as is.
        ''' </summary>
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
        
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property
        
        Public Property lte() As String
            Get
                Return Me.lteField
            End Get
            Set
                Me.lteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because Option Strict is Off, callers may assign wider types here and VB converts them
        ''' implicitly. Assigning 2.5 stores 2 and 3.5 stores 4, since VB rounds halves to even.
        ''' Assigning the string "7" stores 7, while "x" throws InvalidCastException.
        ''' </summary>
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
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
        
        Public Property mtc() As Integer
            Get
                Return Me.mtcField
            End Get
            Set
                Me.mtcField = value
            End Set
        End Property
        
        Public Property tam() As String
            Get
                Return Me.tamField
            End Get
            Set
                Me.tamField = value
            End Set
        End Property
        
        Public Property tas() As Integer
            Get
                Return Me.tasField
            End Get
            Set
                Me.tasField = value
            End Set
        End Property
        
        Public Property tbm() As String
            Get
                Return Me.tbmField
            End Get
            Set
                Me.tbmField = value
            End Set
        End Property
        
        Public Property tbs() As Integer
            Get
                Return Me.tbsField
            End Get
            Set
                Me.tbsField = value
            End Set
        End Property
        
        Public Property dvn() As Double
            Get
                Return Me.dvnField
            End Get
            Set
                Me.dvnField = value
            End Set
        End Property
        
        Public Property tks() As Integer
            Get
                Return Me.tksField
            End Get
            Set
                Me.tksField = value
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
        
        ''' <summary>
        ''' Like net, dv2, gr2 and ne2, this is a Double, so sums built from these values can carry
        ''' binary rounding error, for example 0.1 + 0.2 gives 0.30000000000000004.
        ''' </summary>
        Public Property grs() As Double
            Get
                Return Me.grsField
            End Get
            Set
                Me.grsField = value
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
        
        Public Property dv2() As Double
            Get
                Return Me.dv2Field
            End Get
            Set
                Me.dv2Field = value
            End Set
        End Property
        
        Public Property tk2() As Integer
            Get
                Return Me.tk2Field
            End Get
            Set
                Me.tk2Field = value
            End Set
        End Property
        
        Public Property gr2() As Double
            Get
                Return Me.gr2Field
            End Get
            Set
                Me.gr2Field = value
            End Set
        End Property
        
        Public Property ne2() As Double
            Get
                Return Me.ne2Field
            End Get
            Set
                Me.ne2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last serialized member; XmlSerializer writes elements in the order the
        ''' properties are declared.
        ''' </summary>
        Public Property sts() As String
            Get
                Return Me.stsField
            End Get
            Set
                Me.stsField = value
            End Set
        End Property
    End Class
    
End Namespace
