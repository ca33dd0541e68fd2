Imports System.Xml.Serialization

Namespace BELSAVIK
    ''' <summary>
    ''' Every EventLineinfo member is a String, including rac, pst, brk, ca1, ca2, fin and atm,
    ''' which are typed as numbers in other classes here. Reading therefore accepts any text, and
    ''' converting to numbers is left to the consumer. Because unset Strings are omitted rather than
    ''' written as 0, an absent value stays distinguishable from a zero here, unlike in
    ''' ChartsRunnerinfo.
    ''' </summary>
    <System.Serializable(),
     XmlType([Namespace]:="http://www.raceservice.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class EventLineinfo
        ''' <summary>
        ''' Each backing field starts as Nothing and holds exactly the value its setter was given,
        ''' with no trimming, validation or conversion. Whatever text arrives in the matching
        ''' element is therefore what a consumer reads back.
        ''' </summary>
        Private dbcField As String
        Private namField As String
        Private tidField As String
        Private datField As String
        ''' <summary>
        ''' sigField is plain text like its neighbours. Nothing in this class checks it against the
        ''' other fields or derives it from them, so it can disagree with them without any error.
        ''' </summary>
        Private sigField As String
        ''' <summary>
        ''' rac is Integer in VirtualRaceInfo, ChartsRaceInfo and FilePath. Text that passes through
        ''' here unchanged would make those classes throw on read if it is not a whole number.
        ''' </summary>
        Private racField As String
        Private grdField As String
        Private dstField As String
        Private prsField As String
        Private clmField As String
        Private wtmField As String
        Private gngField As String
        Private srfField As String
        Private wgtField As String
        ''' <summary>
        ''' pstField keeps the text as received, so a value such as "03" comes back as "03" after a
        ''' round trip. An Integer field would read it as 3 and write it back as "3".
        ''' </summary>
        Private pstField As String
        Private stlField As String
        Private brkField As String
        Private ca1Field As String
        Private by1Field As String
        Private ca2Field As String
        Private by2Field As String
        ''' <summary>
        ''' finField and fbyField are set and serialized separately. A consumer that finds one of
        ''' them set cannot assume the other is set too.
        ''' </summary>
        Private finField As String
        Private fbyField As String
        ''' <summary>
        ''' ChartsRunnerinfo.atm is written with a point as the decimal separator regardless of
        ''' culture. This String carries whatever text the sender supplied, so parsing it with the
        ''' current culture can read it differently.
        ''' </summary>
        Private atmField As String
        Private scrField As String
        Private favField As String
        ''' <summary>
        ''' oddField keeps its text verbatim, so any separators, spacing or leading zeros in the
        ''' incoming value reach consumers unchanged.
        ''' </summary>
        Private oddField As String
        Private comField As String
        Private jkyField As String
        ''' <summary>
        ''' ar1 to ar4, aw1 to aw4 and arn are independent. Nothing requires any of them to be set
        ''' together, and each is omitted on its own when Nothing.
        ''' </summary>
        Private ar1Field As String
        Private aw1Field As String
        Private ar2Field As String
        Private aw2Field As String
        Private ar3Field As String
        Private aw3Field As String
        Private ar4Field As String
        Private aw4Field As String
        Private arnField As String

        ''' <summary>
        ''' XmlSerializer maps each public read/write property here to a child element named after
        ''' the property, in the namespace declared on the class. Renaming a property, even only in
        ''' case, changes the element name and stops existing documents from filling it.
        ''' </summary>
        Public Property dbc() As String
            Get
                Return Me.dbcField
            End Get
            Set(ByVal value As String)
                Me.dbcField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter and setter only move the reference in and out of the field. Setting Nothing
        ''' leaves nam out of the next document written, while setting an empty string writes an
        ''' empty nam element.
        ''' </summary>
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set(ByVal value As String)
                Me.namField = value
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

        ''' <summary>
        ''' dat is text here, so no format is imposed or checked. Two documents can carry
        ''' differently formatted values and both load without error.
        ''' </summary>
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

        ''' <summary>
        ''' Because rac is a String here, both "7" and "07" load and keep their exact text. The
        ''' difference only appears once some other code parses the value.
        ''' </summary>
        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set(ByVal value As String)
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

        ''' <summary>
        ''' The setter raises no change notification, and the class implements no notification
        ''' interface, so data bindings do not see updates made to prs after they first read it.
        ''' </summary>
        Public Property prs() As String
            Get
                Return Me.prsField
            End Get
            Set(ByVal value As String)
                Me.prsField = value
            End Set
        End Property

        Public Property clm() As String
            Get
                Return Me.clmField
            End Get
            Set(ByVal value As String)
                Me.clmField = value
            End Set
        End Property

        Public Property wtm() As String
            Get
                Return Me.wtmField
            End Get
            Set(ByVal value As String)
                Me.wtmField = value
            End Set
        End Property

        Public Property gng() As String
            Get
                Return Me.gngField
            End Get
            Set(ByVal value As String)
                Me.gngField = value
            End Set
        End Property

        Public Property srf() As String
            Get
                Return Me.srfField
            End Get
            Set(ByVal value As String)
                Me.srfField = value
            End Set
        End Property

        Public Property wgt() As String
            Get
                Return Me.wgtField
            End Get
            Set(ByVal value As String)
                Me.wgtField = value
            End Set
        End Property

        Public Property pst() As String
            Get
                Return Me.pstField
            End Get
            Set(ByVal value As String)
                Me.pstField = value
            End Set
        End Property

        Public Property stl() As String
            Get
                Return Me.stlField
            End Get
            Set(ByVal value As String)
                Me.stlField = value
            End Set
        End Property

        ''' <summary>
        ''' An empty element such as an empty brk deserializes to an empty string, not to Nothing.
        ''' Code that tests only for Nothing will treat it as a value that is present.
        ''' </summary>
        Public Property brk() As String
            Get
                Return Me.brkField
            End Get
            Set(ByVal value As String)
                Me.brkField = value
            End Set
        End Property

        Public Property ca1() As String
            Get
                Return Me.ca1Field
            End Get
            Set(ByVal value As String)
                Me.ca1Field = value
            End Set
        End Property

        Public Property by1() As String
            Get
                Return Me.by1Field
            End Get
            Set(ByVal value As String)
                Me.by1Field = value
            End Set
        End Property

        Public Property ca2() As String
            Get
                Return Me.ca2Field
            End Get
            Set(ByVal value As String)
                Me.ca2Field = value
            End Set
        End Property

        Public Property by2() As String
            Get
                Return Me.by2Field
            End Get
            Set(ByVal value As String)
                Me.by2Field = value
            End Set
        End Property

        Public Property fin() As String
            Get
                Return Me.finField
            End Get
            Set(ByVal value As String)
                Me.finField = value
            End Set
        End Property

        Public Property fby() As String
            Get
                Return Me.fbyField
            End Get
            Set(ByVal value As String)
                Me.fbyField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored text without normalising separators, so "1.50" and "1,50"
        ''' are each returned exactly as they were set.
        ''' </summary>
        Public Property atm() As String
            Get
                Return Me.atmField
            End Get
            Set(ByVal value As String)
                Me.atmField = value
            End Set
        End Property

        ''' <summary>
        ''' scr accepts any text, including whitespace. XmlSerializer escapes characters such as
        ''' &lt; and &amp; when it writes the element content, so the output stays well formed.
        ''' </summary>
        Public Property scr() As String
            Get
                Return Me.scrField
            End Get
            Set(ByVal value As String)
                Me.scrField = value
            End Set
        End Property

        Public Property fav() As String
            Get
                Return Me.favField
            End Get
            Set(ByVal value As String)
                Me.favField = value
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

        Public Property com() As String
            Get
                Return Me.comField
            End Get
            Set(ByVal value As String)
                Me.comField = value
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

        ''' <summary>
        ''' When a document leaves out ar1, deserialization never calls this setter and the field
        ''' stays Nothing. A consumer reading ar1 after loading must handle Nothing as well as text.
        ''' </summary>
        Public Property ar1() As String
            Get
                Return Me.ar1Field
            End Get
            Set(ByVal value As String)
                Me.ar1Field = value
            End Set
        End Property

        Public Property aw1() As String
            Get
                Return Me.aw1Field
            End Get
            Set(ByVal value As String)
                Me.aw1Field = value
            End Set
        End Property

        Public Property ar2() As String
            Get
                Return Me.ar2Field
            End Get
            Set(ByVal value As String)
                Me.ar2Field = value
            End Set
        End Property

        Public Property aw2() As String
            Get
                Return Me.aw2Field
            End Get
            Set(ByVal value As String)
                Me.aw2Field = value
            End Set
        End Property

        Public Property ar3() As String
            Get
                Return Me.ar3Field
            End Get
            Set(ByVal value As String)
                Me.ar3Field = value
            End Set
        End Property

        Public Property aw3() As String
            Get
                Return Me.aw3Field
            End Get
            Set(ByVal value As String)
                Me.aw3Field = value
            End Set
        End Property

        Public Property ar4() As String
            Get
                Return Me.ar4Field
            End Get
            Set(ByVal value As String)
                Me.ar4Field = value
            End Set
        End Property

        Public Property aw4() As String
            Get
                Return Me.aw4Field
            End Get
            Set(ByVal value As String)
                Me.aw4Field = value
            End Set
        End Property

        ''' <summary>
        ''' The setter keeps the reference it receives. Strings are immutable, so nothing the caller
        ''' does afterwards can change the value this object holds or later writes.
        ''' </summary>
        Public Property arn() As String
            Get
                Return Me.arnField
            End Get
            Set(ByVal value As String)
                Me.arnField = value
            End Set
        End Property
    End Class
End Namespace
