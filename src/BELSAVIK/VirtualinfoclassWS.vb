' Holds the XML-serializable shapes for two documents. VirtualInfo carries header strings, the nrs
' count and a rac array of VirtualRaceInfo, and each VirtualRaceInfo carries race values, the nrn
' count and a run array of VirtualRunnerinfo. VirtualTids is only exm plus an array of TidInfo
' pairs. Every property forwards to a private field unchanged, all types share one XML namespace,
' and counts are kept apart from the arrays they describe.
Imports System.Xml.Serialization

Namespace BELSAVIK
    ''' <summary>
    ''' VirtualRaceInfo is an entry of VirtualInfo.rac, declared before VirtualInfo, which Visual
    ''' Basic allows since type order in a file does not matter. Apart from rac and nrn, every value
    ''' is a string passed through as received. rac and nrn become 0 when absent, and
    ''' deserialization fails when their text is not an integer.
    ''' </summary>
    <System.Serializable(),
     XmlType([Namespace]:="http://www.raceservice.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class VirtualRaceInfo
        Private exmField As String
        Private racField As Integer
        Private grdField As String
        Private dstField As String
        Private ptmField As String
        ''' <summary>
        ''' The four zn strings and pll are independent, and nothing requires them to be present
        ''' together.
        ''' </summary>
        Private znhField As String
        Private znaField As String
        Private znbField As String
        Private znfField As String
        Private pllField As String
        Private nrnField As Integer
        ''' <summary>
        ''' Items are VirtualRunnerinfo elements inside a run wrapper. nrn is not derived from this
        ''' array's length.
        ''' </summary>
        Private runField() As VirtualRunnerinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set(ByVal value As Integer)
                Me.racField = value
            End Set
        End Property

        Public Property grd() As String
            Get
                Return Me.grdField
            End Get
            Set(ByVal value As String)
                Me.grdField = value
            End Set
        End Property

        Public Property dst() As String
            Get
                Return Me.dstField
            End Get
            Set(ByVal value As String)
                Me.dstField = value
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

        Public Property znh() As String
            Get
                Return Me.znhField
            End Get
            Set(ByVal value As String)
                Me.znhField = value
            End Set
        End Property

        Public Property zna() As String
            Get
                Return Me.znaField
            End Get
            Set(ByVal value As String)
                Me.znaField = value
            End Set
        End Property

        Public Property znb() As String
            Get
                Return Me.znbField
            End Get
            Set(ByVal value As String)
                Me.znbField = value
            End Set
        End Property

        Public Property znf() As String
            Get
                Return Me.znfField
            End Get
            Set(ByVal value As String)
                Me.znfField = value
            End Set
        End Property

        Public Property pll() As String
            Get
                Return Me.pllField
            End Get
            Set(ByVal value As String)
                Me.pllField = value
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

        Public Property run() As VirtualRunnerinfo()
            Get
                Return Me.runField
            End Get
            Set(ByVal value As VirtualRunnerinfo())
                Me.runField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' VirtualInfo is the root of this document. tim and dat are Strings, so whatever text they
    ''' hold round-trips unchanged but is never parsed or compared here.
    ''' </summary>
    <System.Serializable(),
     XmlType([Namespace]:="http://www.raceservice.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class VirtualInfo
        Private exmField As String
        Private tidField As String
        Private trkField As String
        Private datField As String
        Private sigField As String
        Private evnField As String
        Private timField As String
        Private nrsField As Integer
        Private racField() As VirtualRaceInfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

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

        Public Property evn() As String
            Get
                Return Me.evnField
            End Get
            Set(ByVal value As String)
                Me.evnField = value
            End Set
        End Property

        Public Property tim() As String
            Get
                Return Me.timField
            End Get
            Set(ByVal value As String)
                Me.timField = value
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

        Public Property rac() As VirtualRaceInfo()
            Get
                Return Me.racField
            End Get
            Set(ByVal value As VirtualRaceInfo())
                Me.racField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' TidInfo is a minimal pair of exm and tid strings, used as the item type of VirtualTids.tids.
    ''' Both are Nothing when their elements are missing.
    ''' </summary>
    <System.Serializable(),
     XmlType([Namespace]:="http://www.raceservice.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class TidInfo
        Private exmField As String
        Private tidField As String

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set(ByVal value As String)
                Me.tidField = value
            End Set
        End Property
    End Class

    <System.Serializable(),
     XmlType([Namespace]:="http://www.raceservice.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class VirtualTids
        Private exmField As String
        ''' <summary>
        ''' Serialized as a tids wrapper with one TidInfo element per item. This type has no count
        ''' field, so the array length is the only count.
        ''' </summary>
        Private tidsField() As TidInfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter replaces the whole array reference. Adding one TidInfo means building a new,
        ''' longer array, since .NET arrays have a fixed size.
        ''' </summary>
        Public Property tids() As TidInfo()
            Get
                Return Me.tidsField
            End Get
            Set(ByVal value As TidInfo())
                Me.tidsField = value
            End Set
        End Property
    End Class
End Namespace
