' Holds one record of named values for the wsSOLVARA namespace as plain storage, with no logic of
' its own. Each private field backs one public property with the same stem, and XmlSerializer
' reads that property when writing XML and sets it when reading XML. The Serializable and XmlType
' attributes bind the type to a fixed XML namespace, so element names come from the property names
' under that namespace. No state is shared beyond these fields and no call order is required:
' values may be set in any sequence and are read back unchanged. Deserialization relies on the
' implicit public parameterless constructor, so adding a constructor that takes parameters would
' also require declaring an empty one.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports runExtended = DraviNia.EVVETIX.runExtended

Namespace wsSOLVARA
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Partial Public Class runnerinfo
        
        ''' <summary>
        ''' Backing field for exm. Renaming a private field leaves the XML unchanged, but renaming
        ''' its public property changes the element name that other parties read and write.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' Integer fields such as this one default to 0. An XML document that omits the element
        ''' therefore deserializes to 0, and a reader cannot tell an absent value from a zero.
        ''' </summary>
        Private pstField As Integer
        
        Private stlField As Integer
        
        ''' <summary>
        ''' String fields start as Nothing. With default settings, XmlSerializer leaves out an
        ''' element whose string is Nothing, while an empty string is written as an empty element.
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
        
        ''' <summary>
        ''' pps, pp1, pp2 and pp3 are separate scalar members, not an array, so each becomes its own
        ''' element. Adding another means a new field and property, not a longer list.
        ''' </summary>
        Private ppsField As String
        
        Private pp1Field As String
        
        Private pp2Field As String
        
        Private pp3Field As String
        
        ''' <summary>
        ''' gds with gd1 to gd3 follows the same pattern of fixed, individually named string
        ''' members.
        ''' </summary>
        Private gdsField As String
        
        Private gd1Field As String
        
        Private gd2Field As String
        
        Private gd3Field As String
        
        ''' <summary>
        ''' ctk with cyr through cye is mirrored letter for letter by ptk with pyr through pye. All
        ''' of them are strings, so any numeric content stays as text and is parsed, if at all, by
        ''' the caller.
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
        ''' nex is an Integer like pst and stl. Unlike the strings, it is always written, because a
        ''' value type has no Nothing to omit.
        ''' </summary>
        Private nexField As Integer
        
        ''' <summary>
        ''' Array of runExtended, the type aliased by the Imports at the top. It is Nothing until
        ''' set, and it is the only member holding nested objects rather than strings or integers.
        ''' </summary>
        Private runField() As runExtended
        
        '''<remarks/>
        Public Property exm() As String
            Get
                ' Getters return the stored value with no conversion or default substitution, so a
                ' string property that was never set reads as Nothing.
                Return Me.exmField
            End Get
            Set
                ' Setters accept any value, including Nothing or an empty string. No check or
                ' normalisation is made here.
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stl() As Integer
            Get
                Return Me.stlField
            End Get
            Set
                Me.stlField = value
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
        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set
                Me.jkyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property slk() As String
            Get
                Return Me.slkField
            End Get
            Set
                Me.slkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property img() As String
            Get
                Return Me.imgField
            End Get
            Set
                Me.imgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property mln() As String
            Get
                Return Me.mlnField
            End Get
            Set
                Me.mlnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ken() As String
            Get
                Return Me.kenField
            End Get
            Set
                Me.kenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trn() As String
            Get
                Return Me.trnField
            End Get
            Set
                Me.trnField = value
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
        Public Property btm() As String
            Get
                Return Me.btmField
            End Get
            Set
                Me.btmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property hgd() As String
            Get
                Return Me.hgdField
            End Get
            Set
                Me.hgdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lgd() As String
            Get
                Return Me.lgdField
            End Get
            Set
                Me.lgdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property col() As String
            Get
                Return Me.colField
            End Get
            Set
                Me.colField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gen() As String
            Get
                Return Me.genField
            End Get
            Set
                Me.genField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wlp() As String
            Get
                Return Me.wlpField
            End Get
            Set
                Me.wlpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sir() As String
            Get
                Return Me.sirField
            End Get
            Set
                Me.sirField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dam() As String
            Get
                Return Me.damField
            End Get
            Set
                Me.damField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property own() As String
            Get
                Return Me.ownField
            End Get
            Set
                Me.ownField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pps() As String
            Get
                Return Me.ppsField
            End Get
            Set
                Me.ppsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pp1() As String
            Get
                Return Me.pp1Field
            End Get
            Set
                Me.pp1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pp2() As String
            Get
                Return Me.pp2Field
            End Get
            Set
                Me.pp2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pp3() As String
            Get
                Return Me.pp3Field
            End Get
            Set
                Me.pp3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gds() As String
            Get
                Return Me.gdsField
            End Get
            Set
                Me.gdsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gd1() As String
            Get
                Return Me.gd1Field
            End Get
            Set
                Me.gd1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gd2() As String
            Get
                Return Me.gd2Field
            End Get
            Set
                Me.gd2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gd3() As String
            Get
                Return Me.gd3Field
            End Get
            Set
                Me.gd3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ctk() As String
            Get
                Return Me.ctkField
            End Get
            Set
                Me.ctkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cyr() As String
            Get
                Return Me.cyrField
            End Get
            Set
                Me.cyrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cyw() As String
            Get
                Return Me.cywField
            End Get
            Set
                Me.cywField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cyp() As String
            Get
                Return Me.cypField
            End Get
            Set
                Me.cypField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cys() As String
            Get
                Return Me.cysField
            End Get
            Set
                Me.cysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cye() As String
            Get
                Return Me.cyeField
            End Get
            Set
                Me.cyeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ptk() As String
            Get
                Return Me.ptkField
            End Get
            Set
                Me.ptkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pyr() As String
            Get
                Return Me.pyrField
            End Get
            Set
                Me.pyrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pyw() As String
            Get
                Return Me.pywField
            End Get
            Set
                Me.pywField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pyp() As String
            Get
                Return Me.pypField
            End Get
            Set
                Me.pypField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pys() As String
            Get
                Return Me.pysField
            End Get
            Set
                Me.pysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pye() As String
            Get
                Return Me.pyeField
            End Get
            Set
                Me.pyeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nex() As Integer
            Get
                Return Me.nexField
            End Get
            Set
                ' Any Integer is accepted, including negatives, since nothing here limits the
                ' range.
                Me.nexField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property run() As runExtended()
            Get
                ' Returns the stored array reference itself, so a caller that changes its elements
                ' changes this object's contents too.
                Return Me.runField
            End Get
            Set
                ' Keeps the caller's array by reference rather than copying it. When serialized,
                ' the array becomes a run element wrapping one child per entry, named after
                ' runExtended by default. Nothing leaves run out, and an empty array writes run
                ' with no children.
                Me.runField = value
            End Set
        End Property
    End Class
    
End Namespace
