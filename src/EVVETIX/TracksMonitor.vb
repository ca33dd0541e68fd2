' Top-level reply for GetMonitorTracks, whose completion casts its result to this class. It holds
' string and Integer scalars beside an array of tracksMonitorinfo records, and each record nests
' its own pool and race arrays. Every accessor only stores or returns its field, so the object
' holds exactly what XmlSerializer read, with no validation.
Imports System.ComponentModel, System.Web.Services, System.Web.Services.Protocols, System.Xml.Serialization

Namespace EVVETIX
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
         System.SerializableAttribute(), _
         System.Diagnostics.DebuggerStepThroughAttribute(), _
         System.ComponentModel.DesignerCategoryAttribute("code"), _
         System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class TracksMonitor

    Private exmField As String

    Private balField As String

    Private jobField As String

    Private tx1Field As String

    Private tx2Field As String

    ''' <summary>
    ''' nts is an independent Integer: no code here keeps it equal to trk's length, and it reads 0
    ''' when absent.
    ''' </summary>
    Private ntsField As Integer

    Private trkField() As tracksMonitorinfo

    Public Property exm() As String
        Get
            Return Me.exmField
        End Get
        Set(value As String)
            Me.exmField = value
        End Set
    End Property

    Public Property bal() As String
        Get
            Return Me.balField
        End Get
        Set(value As String)
            Me.balField = value
        End Set
    End Property

    Public Property job() As String
        Get
            Return Me.jobField
        End Get
        Set(value As String)
            Me.jobField = value
        End Set
    End Property

    Public Property tx1() As String
        Get
            Return Me.tx1Field
        End Get
        Set(value As String)
            Me.tx1Field = value
        End Set
    End Property

    Public Property tx2() As String
        Get
            Return Me.tx2Field
        End Get
        Set(value As String)
            Me.tx2Field = value
        End Set
    End Property

    Public Property nts() As Integer
        Get
            Return Me.ntsField
        End Get
        Set(value As Integer)
            Me.ntsField = value
        End Set
    End Property

    ''' <summary>
    ''' The elements are tracksMonitorinfo, not tracksinfo. The two classes share many fields but
    ''' have no common base, so arrays of one cannot be assigned to the other.
    ''' </summary>
    Public Property trk() As tracksMonitorinfo()
        Get
            Return Me.trkField
        End Get
        Set(value As tracksMonitorinfo())
            Me.trkField = value
        End Set
    End Property
End Class
End Namespace
