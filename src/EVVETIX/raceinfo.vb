' Full record for one race: twenty-three string fields, five Integer fields and an array of
' runnerinfo in ent, each behind a property that only reads or writes its field. Races holds these
' in its rac array. That is how the Races results of GetRacesByDate, GetRaces and GetScratches
' reach callers. Because the class applies no checks, every value, including empty or
' contradictory ones, arrives exactly as XmlSerializer read it.
Imports System.ComponentModel, System.Web.Services, System.Web.Services.Protocols, System.Xml.Serialization

Namespace EVVETIX

''' <summary>
''' Every record class in these files carries the same XmlTypeAttribute namespace. A class given a
''' different one would have its XML expected in that other namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class raceinfo

    Private exmField As String

    Private tidField As String

    Private trkField As String

    Private ridField As String

    ''' <summary>
    ''' dat is held as a String, like dat on tracksinfo and FilePath, so any parsing or comparison
    ''' is left to callers and works on the raw text.
    ''' </summary>
    Private datField As String

    Private sigField As String

    ''' <summary>
    ''' rac is an Integer here but an array on Races and on tracksMonitorinfo, so the same element
    ''' name means different things at each level.
    ''' </summary>
    Private racField As Integer

    Private grdField As String

    Private dstField As String

    Private ptmField As String

    ''' <summary>
    ''' mxr, rof, res and nrn default to 0 like rac, so an absent element and a sent 0 look the
    ''' same.
    ''' </summary>
    Private mxrField As Integer

    ''' <summary>
    ''' run and scr are strings kept apart from the ent array; nothing here keeps them consistent
    ''' with ent.
    ''' </summary>
    Private runField As String

    Private scrField As String

    Private znhField As String

    Private znaField As String

    Private znbField As String

    Private znfField As String

    Private se1Field As String

    Private plsField As String

    Private pllField As String

    Private pmuField As String

    Private pmbField As String

    Private lgsField As String

    ''' <summary>
    ''' ptd is a String here, unlike the pool arrays of the same name on tracksinfo and
    ''' tracksMonitorinfo.
    ''' </summary>
    Private ptdField As String

    Private rofField As Integer

    Private resField As Integer

    Private oddField As String

    ''' <summary>
    ''' nrn is not derived from ent and the class never compares the two, so use ent's Length for
    ''' the number of entries actually present.
    ''' </summary>
    Private nrnField As Integer

    Private entField() As runnerinfo

    Public Property exm() As String
        Get
            Return Me.exmField
        End Get
        Set(value As String)
            Me.exmField = value
        End Set
    End Property

    Public Property tid() As String
        Get
            Return Me.tidField
        End Get
        Set(value As String)
            Me.tidField = value
        End Set
    End Property

    Public Property trk() As String
        Get
            Return Me.trkField
        End Get
        Set(value As String)
            Me.trkField = value
        End Set
    End Property

    Public Property rid() As String
        Get
            Return Me.ridField
        End Get
        Set(value As String)
            Me.ridField = value
        End Set
    End Property

    Public Property dat() As String
        Get
            Return Me.datField
        End Get
        Set(value As String)
            Me.datField = value
        End Set
    End Property

    Public Property sig() As String
        Get
            Return Me.sigField
        End Get
        Set(value As String)
            Me.sigField = value
        End Set
    End Property

    Public Property rac() As Integer
        Get
            Return Me.racField
        End Get
        Set(value As Integer)
            Me.racField = value
        End Set
    End Property

    Public Property grd() As String
        Get
            Return Me.grdField
        End Get
        Set(value As String)
            Me.grdField = value
        End Set
    End Property

    Public Property dst() As String
        Get
            Return Me.dstField
        End Get
        Set(value As String)
            Me.dstField = value
        End Set
    End Property

    Public Property ptm() As String
        Get
            Return Me.ptmField
        End Get
        Set(value As String)
            Me.ptmField = value
        End Set
    End Property

    Public Property mxr() As Integer
        Get
            Return Me.mxrField
        End Get
        Set(value As Integer)
            Me.mxrField = value
        End Set
    End Property

    Public Property run() As String
        Get
            Return Me.runField
        End Get
        Set(value As String)
            Me.runField = value
        End Set
    End Property

    Public Property scr() As String
        Get
            Return Me.scrField
        End Get
        Set(value As String)
            Me.scrField = value
        End Set
    End Property

    Public Property znh() As String
        Get
            Return Me.znhField
        End Get
        Set(value As String)
            Me.znhField = value
        End Set
    End Property

    Public Property zna() As String
        Get
            Return Me.znaField
        End Get
        Set(value As String)
            Me.znaField = value
        End Set
    End Property

    Public Property znb() As String
        Get
            Return Me.znbField
        End Get
        Set(value As String)
            Me.znbField = value
        End Set
    End Property

    Public Property znf() As String
        Get
            Return Me.znfField
        End Get
        Set(value As String)
            Me.znfField = value
        End Set
    End Property

    Public Property se1() As String
        Get
            Return Me.se1Field
        End Get
        Set(value As String)
            Me.se1Field = value
        End Set
    End Property

    Public Property pls() As String
        Get
            Return Me.plsField
        End Get
        Set(value As String)
            Me.plsField = value
        End Set
    End Property

    Public Property pll() As String
        Get
            Return Me.pllField
        End Get
        Set(value As String)
            Me.pllField = value
        End Set
    End Property

    Public Property pmu() As String
        Get
            Return Me.pmuField
        End Get
        Set(value As String)
            Me.pmuField = value
        End Set
    End Property

    Public Property pmb() As String
        Get
            Return Me.pmbField
        End Get
        Set(value As String)
            Me.pmbField = value
        End Set
    End Property

    Public Property lgs() As String
        Get
            Return Me.lgsField
        End Get
        Set(value As String)
            Me.lgsField = value
        End Set
    End Property

    Public Property ptd() As String
        Get
            Return Me.ptdField
        End Get
        Set(value As String)
            Me.ptdField = value
        End Set
    End Property

    Public Property rof() As Integer
        Get
            Return Me.rofField
        End Get
        Set(value As Integer)
            Me.rofField = value
        End Set
    End Property

    Public Property res() As Integer
        Get
            Return Me.resField
        End Get
        Set(value As Integer)
            Me.resField = value
        End Set
    End Property

    Public Property odd() As String
        Get
            Return Me.oddField
        End Get
        Set(value As String)
            Me.oddField = value
        End Set
    End Property

    Public Property nrn() As Integer
        Get
            Return Me.nrnField
        End Get
        Set(value As Integer)
            Me.nrnField = value
        End Set
    End Property

    ''' <summary>
    ''' ent keeps the assigned array reference and is Nothing until it is set or read from XML, so
    ''' check for Nothing before iterating.
    ''' </summary>
    Public Property ent() As runnerinfo()
        Get
            Return Me.entField
        End Get
        Set(value As runnerinfo())
            Me.entField = value
        End Set
    End Property
End Class

End Namespace
