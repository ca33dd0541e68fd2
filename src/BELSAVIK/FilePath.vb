Imports System.Xml.Serialization

Namespace BELSAVIK
    ''' <summary>
    ''' FilePath is mostly Strings, which are omitted when Nothing. rac and pst are Integers, so
    ''' they are always written and read as 0 when missing. The rn entries are written as runInfo
    ''' elements, each with its own pst, which is separate from this pst.
    ''' </summary>
    <System.Serializable(),
     XmlType([Namespace]:="http://www.raceservice.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class FilePath
        ''' <summary>
        ''' Each String field starts as Nothing and stores the setter's value unchanged. An element
        ''' absent from the input therefore leaves its property Nothing after reading.
        ''' </summary>
        Private exmField As String
        Private trkField As String
        Private natField As String
        Private tidField As String
        Private tcdField As String
        Private datField As String
        Private yerField As String
        Private sigField As String
        Private sptField As String
        ''' <summary>
        ''' An empty or non-numeric rac or pst element makes deserialization throw rather than
        ''' yielding 0.
        ''' </summary>
        Private racField As Integer
        ''' <summary>
        ''' This pst belongs to the FilePath element itself. A value of 5 here tells nothing about
        ''' the pst inside any runInfo in rn, and this class compares neither against the other.
        ''' </summary>
        Private pstField As Integer
        Private namField As String
        Private pthField As String
        Private srcField As String
        ''' <summary>
        ''' The array is kept by reference. Nothing omits the rn wrapper and an empty array writes
        ''' an empty one.
        ''' </summary>
        Private rnField() As runInfo

        ''' <summary>
        ''' XmlSerializer maps each public read/write property to a child element of the same name
        ''' in the namespace set on the class. Renaming a property changes the element name that
        ''' documents must use.
        ''' </summary>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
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

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set(ByVal value As String)
                Me.tidField = value
            End Set
        End Property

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

        Public Property yer() As String
            Get
                Return Me.yerField
            End Get
            Set(ByVal value As String)
                Me.yerField = value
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

        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set(ByVal value As String)
                Me.sptField = value
            End Set
        End Property

        ''' <summary>
        ''' Any Integer is accepted, including 0 and negatives: setting rac to -1 writes -1 as the
        ''' element text. Input text that does not fit an Integer makes reading fail.
        ''' </summary>
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set(ByVal value As Integer)
                Me.racField = value
            End Set
        End Property

        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set(ByVal value As Integer)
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

        ''' <summary>
        ''' pth is stored as given. This class neither checks that it forms a valid path nor
        ''' combines it with nam or src.
        ''' </summary>
        Public Property pth() As String
            Get
                Return Me.pthField
            End Get
            Set(ByVal value As String)
                Me.pthField = value
            End Set
        End Property

        Public Property src() As String
            Get
                Return Me.srcField
            End Get
            Set(ByVal value As String)
                Me.srcField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the same array the setter stored. Changing an element through either
        ''' reference changes what this object later writes, and several FilePath objects can end up
        ''' sharing one array.
        ''' </summary>
        Public Property rn() As runInfo()
            Get
                Return Me.rnField
            End Get
            Set(ByVal value As runInfo())
                Me.rnField = value
            End Set
        End Property
    End Class
End Namespace
