' Defines four XML-serializable data shapes in one XML namespace, nesting into two documents.
' Banner holds header values plus an array of BannerTrk, and each BannerTrk holds an array of
' BannerInfo. dbTracks holds header values plus an array of dbtracksinfo. Every class is a plain
' property bag: each public property reads and writes one private field with no checks, so
' XmlSerializer maps each property to a child element of the same name and fills the fields when
' reading. Count properties and arrays are stored independently, so nothing keeps a count equal to
' its array's length.
Imports System.Xml.Serialization

Namespace BELSAVIK
    ''' <summary>
    ''' BannerInfo is the innermost record of the Banner tree, reached as Banner.trk(i).run(j). All
    ''' five values are strings, so any element text, including non-numeric text, deserializes
    ''' without error. An absent element leaves its property Nothing rather than an empty string.
    ''' Serializable lets field-based formatters copy the private fields, while XmlSerializer works
    ''' only through the public properties. DebuggerStepThrough makes the debugger step over these
    ''' accessors, so set breakpoints in callers instead.
    ''' </summary>
    <System.Serializable(),
     XmlType([Namespace]:="http://www.raceservice.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class BannerInfo
        Private pstField As String
        Private namField As String
        Private jkyField As String
        Private slkField As String
        Private oddField As String

        ''' <summary>
        ''' This pst is stored as text, while runInfo.pst is an Integer. Element content such as
        ''' "1st" loads into this property, but XmlSerializer throws InvalidOperationException when
        ''' reading it into runInfo.
        ''' </summary>
        Public Property pst() As String
            Get
                Return Me.pstField
            End Get
            Set(ByVal value As String)
                Me.pstField = value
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

        Public Property odd() As String
            Get
                Return Me.oddField
            End Get
            Set(ByVal value As String)
                Me.oddField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' BannerTrk is one entry of Banner.trk, carrying its own header strings, two integer counts
    ''' and the run array of BannerInfo. Integer properties read back as 0 when their element is
    ''' absent, so after reading, 0 cannot be told apart from a missing value. Text that is not a
    ''' valid integer, including an empty element, makes deserialization throw.
    ''' </summary>
    <System.Serializable(),
     XmlType([Namespace]:="http://www.raceservice.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class BannerTrk
        Private tidField As String
        Private trkField As String
        Private natField As String
        Private crcField As String
        Private mtpField As String
        Private ptmField As String
        ''' <summary>
        ''' Held apart from runField, and the setter stores whatever count it is given. With three
        ''' BannerInfo items in run, this can still read 0 or 5 if the sender set it that way.
        ''' </summary>
        Private nrsField As Integer
        Private nrnField As Integer
        ''' <summary>
        ''' Without XmlArray attributes, the serializer writes this as a run wrapper element holding
        ''' one BannerInfo element per item. A Nothing array omits the wrapper, and reading a
        ''' document without it leaves the field Nothing, so callers must check before indexing.
        ''' </summary>
        Private runField() As BannerInfo

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set(ByVal value As String)
                Me.tidField = value
            End Set
        End Property

        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set(ByVal value As String)
                Me.trkField = value
            End Set
        End Property

        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set(ByVal value As String)
                Me.natField = value
            End Set
        End Property

        Public Property crc() As String
            Get
                Return Me.crcField
            End Get
            Set(ByVal value As String)
                Me.crcField = value
            End Set
        End Property

        Public Property mtp() As String
            Get
                Return Me.mtpField
            End Get
            Set(ByVal value As String)
                Me.mtpField = value
            End Set
        End Property

        Public Property ptm() As String
            Get
                Return Me.ptmField
            End Get
            Set(ByVal value As String)
                Me.ptmField = value
            End Set
        End Property

        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set(ByVal value As Integer)
                Me.nrsField = value
            End Set
        End Property

        Public Property nrn() As Integer
            Get
                Return Me.nrnField
            End Get
            Set(ByVal value As Integer)
                Me.nrnField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter keeps the caller's array instance rather than a copy, so later changes to
        ''' that array's items show through this property.
        ''' </summary>
        Public Property run() As BannerInfo()
            Get
                Return Me.runField
            End Get
            Set(ByVal value As BannerInfo())
                Me.runField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Banner is the root of the first tree: header strings, the nts count and the trk array of
    ''' BannerTrk. nts is not computed from trk, so loops should use trk.Length after a Nothing
    ''' check rather than trusting nts.
    ''' </summary>
    <System.Serializable(),
     XmlType([Namespace]:="http://www.raceservice.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class Banner
        Private exmField As String
        Private datField As String
        Private ntsField As Integer
        Private trkField() As BannerTrk

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set(ByVal value As String)
                Me.datField = value
            End Set
        End Property

        Public Property nts() As Integer
            Get
                Return Me.ntsField
            End Get
            Set(ByVal value As Integer)
                Me.ntsField = value
            End Set
        End Property

        ''' <summary>
        ''' The element name trk also names a String property on BannerTrk and dbtracksinfo. The
        ''' serializer resolves each name within its containing type, so the three do not clash.
        ''' </summary>
        Public Property trk() As BannerTrk()
            Get
                Return Me.trkField
            End Get
            Set(ByVal value As BannerTrk())
                Me.trkField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' dbtracksinfo is a flat record for one entry of dbTracks.trk. Unlike BannerTrk it has no
    ''' nested array, only six strings and three integers.
    ''' </summary>
    <System.Serializable(),
     XmlType([Namespace]:="http://www.raceservice.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class dbtracksinfo
        Private tcdField As String
        Private datField As String
        Private sigField As String
        Private natField As String
        Private trkField As String
        Private sptField As String
        ''' <summary>
        ''' These three integers fall back to 0 when their elements are missing. The class places no
        ''' limits on them and no relation between them.
        ''' </summary>
        Private nrsField As Integer
        Private rcsField As Integer
        Private rceField As Integer

        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set(ByVal value As String)
                Me.tcdField = value
            End Set
        End Property

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set(ByVal value As String)
                Me.datField = value
            End Set
        End Property

        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set(ByVal value As String)
                Me.sigField = value
            End Set
        End Property

        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set(ByVal value As String)
                Me.natField = value
            End Set
        End Property

        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set(ByVal value As String)
                Me.trkField = value
            End Set
        End Property

        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set(ByVal value As String)
                Me.sptField = value
            End Set
        End Property

        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set(ByVal value As Integer)
                Me.nrsField = value
            End Set
        End Property

        Public Property rcs() As Integer
            Get
                Return Me.rcsField
            End Get
            Set(ByVal value As Integer)
                Me.rcsField = value
            End Set
        End Property

        Public Property rce() As Integer
            Get
                Return Me.rceField
            End Get
            Set(ByVal value As Integer)
                Me.rceField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' dbTracks is the second root in this file, parallel to Banner: exm, the nts count and an
    ''' array of dbtracksinfo. It is bound to the same namespace URI, which incoming elements must
    ''' carry to be read into these properties.
    ''' </summary>
    <System.Serializable(),
     XmlType([Namespace]:="http://www.raceservice.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class dbTracks
        Private exmField As String
        Private ntsField As Integer
        Private trkField() As dbtracksinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property nts() As Integer
            Get
                Return Me.ntsField
            End Get
            Set(ByVal value As Integer)
                Me.ntsField = value
            End Set
        End Property

        Public Property trk() As dbtracksinfo()
            Get
                Return Me.trkField
            End Get
            Set(ByVal value As dbtracksinfo())
                Me.trkField = value
            End Set
        End Property
    End Class
End Namespace
