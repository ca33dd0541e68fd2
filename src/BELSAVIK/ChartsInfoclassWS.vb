' Describes a three-level XML-serializable tree. Charts holds header strings, the nrs count and a
' rac array of ChartsRaceInfo, and each ChartsRaceInfo holds numeric and text values plus an ent
' array of ChartsRunnerinfo. Data enters only through XmlSerializer or direct property assignment,
' and no method computes, validates or links values, so every derived figure is left to callers.
' XmlSerializer reads and writes the Integer, Single and Double properties with invariant-culture
' formatting, so the decimal separator in the XML is a period regardless of the machine's locale.
Imports System.Xml.Serialization

Namespace BELSAVIK
    ''' <summary>
    ''' ChartsRunnerinfo is the leaf record, reached as Charts.rac(i).ent(j), mixing strings,
    ''' integers and one Single. Each property passes straight through to its field. An element the
    ''' sender leaves out therefore reads back as Nothing for strings and 0 for numbers. String
    ''' values such as twt are never parsed here, so any conversion falls to callers.
    ''' </summary>
    <System.Serializable(),
     XmlType([Namespace]:="http://www.raceservice.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class ChartsRunnerinfo
        Private exmField As String
        Private dogField As String
        Private kenField As String
        Private colField As String
        Private genField As String
        Private wlpField As String
        Private sirField As String
        Private damField As String
        Private twtField As String
        ''' <summary>
        ''' Integer fields hold 0 until set. After deserialization, a 0 may mean the element said 0
        ''' or was absent, because the class keeps no presence flag.
        ''' </summary>
        Private pstField As Integer
        Private brkField As Integer
        ''' <summary>
        ''' Integer and String fields alternate here. Each is independent, and setting one never
        ''' touches another.
        ''' </summary>
        Private ca1Field As Integer
        Private by1Field As String
        Private ca2Field As Integer
        Private by2Field As String
        Private finField As Integer
        Private fbyField As String
        ''' <summary>
        ''' A Single keeps only about seven significant digits. For example, 123456.789 is stored as
        ''' 123456.7890625, the nearest Single value, so such values do not round-trip exactly.
        ''' </summary>
        Private atmField As Single
        Private scrField As String
        Private favField As String
        Private oddField As String
        ''' <summary>
        ''' grd also exists as a String on ChartsRaceInfo. The two are separate values, and setting
        ''' one never updates the other.
        ''' </summary>
        Private grdField As String
        Private comField As String

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property dog() As String
            Get
                Return Me.dogField
            End Get
            Set(ByVal value As String)
                Me.dogField = value
            End Set
        End Property

        Public Property ken() As String
            Get
                Return Me.kenField
            End Get
            Set(ByVal value As String)
                Me.kenField = value
            End Set
        End Property

        Public Property col() As String
            Get
                Return Me.colField
            End Get
            Set(ByVal value As String)
                Me.colField = value
            End Set
        End Property

        Public Property gen() As String
            Get
                Return Me.genField
            End Get
            Set(ByVal value As String)
                Me.genField = value
            End Set
        End Property

        Public Property wlp() As String
            Get
                Return Me.wlpField
            End Get
            Set(ByVal value As String)
                Me.wlpField = value
            End Set
        End Property

        Public Property sir() As String
            Get
                Return Me.sirField
            End Get
            Set(ByVal value As String)
                Me.sirField = value
            End Set
        End Property

        Public Property dam() As String
            Get
                Return Me.damField
            End Get
            Set(ByVal value As String)
                Me.damField = value
            End Set
        End Property

        Public Property twt() As String
            Get
                Return Me.twtField
            End Get
            Set(ByVal value As String)
                Me.twtField = value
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

        Public Property brk() As Integer
            Get
                Return Me.brkField
            End Get
            Set(ByVal value As Integer)
                Me.brkField = value
            End Set
        End Property

        Public Property ca1() As Integer
            Get
                Return Me.ca1Field
            End Get
            Set(ByVal value As Integer)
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

        Public Property ca2() As Integer
            Get
                Return Me.ca2Field
            End Get
            Set(ByVal value As Integer)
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

        Public Property fin() As Integer
            Get
                Return Me.finField
            End Get
            Set(ByVal value As Integer)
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

        Public Property atm() As Single
            Get
                Return Me.atmField
            End Get
            Set(ByVal value As Single)
                Me.atmField = value
            End Set
        End Property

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

        Public Property grd() As String
            Get
                Return Me.grdField
            End Get
            Set(ByVal value As String)
                Me.grdField = value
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
    End Class

    ''' <summary>
    ''' ChartsRaceInfo is the middle level of the Charts tree: one entry of Charts.rac, holding its
    ''' own values and the ent array of runners. It has twelve Double properties in four groups of
    ''' three (mw, mp, ms, mf) and nine String properties, mx1 to mx9. These are separate fields
    ''' rather than arrays, so each serializes as its own element, and adding a tenth means a new
    ''' field, property and element name.
    ''' </summary>
    <System.Serializable(),
     XmlType([Namespace]:="http://www.raceservice.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class ChartsRaceInfo
        ''' <summary>
        ''' exm appears at every level of this tree: Charts, ChartsRaceInfo and ChartsRunnerinfo.
        ''' Each level has its own field, so the values may differ and none is copied down.
        ''' </summary>
        Private exmField As String
        ''' <summary>
        ''' Here rac is an Integer, whereas Charts.rac is the array of these entries. The same
        ''' element name therefore maps to different types depending on the enclosing element.
        ''' </summary>
        Private racField As Integer
        Private grdField As String
        Private dstField As String
        Private mxrField As Integer
        ''' <summary>
        ''' Doubles default to 0.0 when absent. XmlSerializer writes them in round-trip form, so a
        ''' value read back equals the one written. It also accepts INF, -INF and NaN as element
        ''' text.
        ''' </summary>
        Private mw1Field As Double
        Private mw2Field As Double
        Private mw3Field As Double
        Private mp1Field As Double
        Private mp2Field As Double
        Private mp3Field As Double
        Private ms1Field As Double
        Private ms2Field As Double
        Private ms3Field As Double
        Private mf1Field As Double
        Private mf2Field As Double
        Private mf3Field As Double
        ''' <summary>
        ''' These are plain strings with no length or format limits. An empty element reads as an
        ''' empty string while a missing one leaves Nothing, so callers testing for blank values
        ''' must handle both.
        ''' </summary>
        Private mx1Field As String
        Private mx2Field As String
        Private mx3Field As String
        Private mx4Field As String
        Private mx5Field As String
        Private mx6Field As String
        Private mx7Field As String
        Private mx8Field As String
        Private mx9Field As String
        ''' <summary>
        ''' The runner array for this race, serialized as an ent wrapper with one ChartsRunnerinfo
        ''' element per item. It stays Nothing when the wrapper is absent from the input.
        ''' </summary>
        Private entField() As ChartsRunnerinfo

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

        Public Property mxr() As Integer
            Get
                Return Me.mxrField
            End Get
            Set(ByVal value As Integer)
                Me.mxrField = value
            End Set
        End Property

        Public Property mw1() As Double
            Get
                Return Me.mw1Field
            End Get
            Set(ByVal value As Double)
                Me.mw1Field = value
            End Set
        End Property

        Public Property mw2() As Double
            Get
                Return Me.mw2Field
            End Get
            Set(ByVal value As Double)
                Me.mw2Field = value
            End Set
        End Property

        Public Property mw3() As Double
            Get
                Return Me.mw3Field
            End Get
            Set(ByVal value As Double)
                Me.mw3Field = value
            End Set
        End Property

        Public Property mp1() As Double
            Get
                Return Me.mp1Field
            End Get
            Set(ByVal value As Double)
                Me.mp1Field = value
            End Set
        End Property

        Public Property mp2() As Double
            Get
                Return Me.mp2Field
            End Get
            Set(ByVal value As Double)
                Me.mp2Field = value
            End Set
        End Property

        Public Property mp3() As Double
            Get
                Return Me.mp3Field
            End Get
            Set(ByVal value As Double)
                Me.mp3Field = value
            End Set
        End Property

        Public Property ms1() As Double
            Get
                Return Me.ms1Field
            End Get
            Set(ByVal value As Double)
                Me.ms1Field = value
            End Set
        End Property

        Public Property ms2() As Double
            Get
                Return Me.ms2Field
            End Get
            Set(ByVal value As Double)
                Me.ms2Field = value
            End Set
        End Property

        Public Property ms3() As Double
            Get
                Return Me.ms3Field
            End Get
            Set(ByVal value As Double)
                Me.ms3Field = value
            End Set
        End Property

        Public Property mf1() As Double
            Get
                Return Me.mf1Field
            End Get
            Set(ByVal value As Double)
                Me.mf1Field = value
            End Set
        End Property

        Public Property mf2() As Double
            Get
                Return Me.mf2Field
            End Get
            Set(ByVal value As Double)
                Me.mf2Field = value
            End Set
        End Property

        Public Property mf3() As Double
            Get
                Return Me.mf3Field
            End Get
            Set(ByVal value As Double)
                Me.mf3Field = value
            End Set
        End Property

        Public Property mx1() As String
            Get
                Return Me.mx1Field
            End Get
            Set(ByVal value As String)
                Me.mx1Field = value
            End Set
        End Property

        Public Property mx2() As String
            Get
                Return Me.mx2Field
            End Get
            Set(ByVal value As String)
                Me.mx2Field = value
            End Set
        End Property

        Public Property mx3() As String
            Get
                Return Me.mx3Field
            End Get
            Set(ByVal value As String)
                Me.mx3Field = value
            End Set
        End Property

        Public Property mx4() As String
            Get
                Return Me.mx4Field
            End Get
            Set(ByVal value As String)
                Me.mx4Field = value
            End Set
        End Property

        Public Property mx5() As String
            Get
                Return Me.mx5Field
            End Get
            Set(ByVal value As String)
                Me.mx5Field = value
            End Set
        End Property

        Public Property mx6() As String
            Get
                Return Me.mx6Field
            End Get
            Set(ByVal value As String)
                Me.mx6Field = value
            End Set
        End Property

        Public Property mx7() As String
            Get
                Return Me.mx7Field
            End Get
            Set(ByVal value As String)
                Me.mx7Field = value
            End Set
        End Property

        Public Property mx8() As String
            Get
                Return Me.mx8Field
            End Get
            Set(ByVal value As String)
                Me.mx8Field = value
            End Set
        End Property

        Public Property mx9() As String
            Get
                Return Me.mx9Field
            End Get
            Set(ByVal value As String)
                Me.mx9Field = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored array itself. Code that sorts or edits it in place changes the data
        ''' seen by every other holder of this object.
        ''' </summary>
        Public Property ent() As ChartsRunnerinfo()
            Get
                Return Me.entField
            End Get
            Set(ByVal value As ChartsRunnerinfo())
                Me.entField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Charts is the root of this tree. nrs is a separate Integer that is never recomputed from
    ''' rac, so with two entries in rac it may still hold any value the sender wrote. Iterate rac
    ''' after checking it for Nothing.
    ''' </summary>
    <System.Serializable(),
     XmlType([Namespace]:="http://www.raceservice.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class Charts
        Private exmField As String
        Private trkField As String
        Private tidField As String
        Private datField As String
        ''' <summary>
        ''' sig is kept as an opaque string that this class neither produces nor checks.
        ''' </summary>
        Private sigField As String
        Private nrsField As Integer
        Private racField() As ChartsRaceInfo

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

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set(ByVal value As String)
                Me.tidField = value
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

        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set(ByVal value As Integer)
                Me.nrsField = value
            End Set
        End Property

        ''' <summary>
        ''' When serializing, a Nothing rac omits the element entirely, whereas an empty array
        ''' writes an empty rac element. Readers may therefore see either form when there are no
        ''' entries.
        ''' </summary>
        Public Property rac() As ChartsRaceInfo()
            Get
                Return Me.racField
            End Get
            Set(ByVal value As ChartsRaceInfo())
                Me.racField = value
            End Set
        End Property
    End Class
End Namespace
