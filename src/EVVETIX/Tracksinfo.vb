' Per-entry record with nine string fields, eight Integer fields and a poolinfo array, exposed
' through pass-through properties for XmlSerializer. It closely matches tracksMonitorinfo. That
' type lacks tcd and sts, adds res and a raceMonitorInfo array, and types its ptd as
' poolMonitorInfo instead of poolinfo. Code that copies between the two must map those differences
' by hand, since nothing converts one into the other.
Imports System.ComponentModel, System.Web.Services, System.Web.Services.Protocols, System.Xml.Serialization

Namespace EVVETIX

''' <summary>
''' With no TypeName argument, the XML type name is the class name exactly as written, lowercase
''' start included, so renaming the class changes what the serializer expects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class tracksinfo

    Private tdxField As Integer

    Private tidField As String

    Private tcdField As String

    Private datField As String

    Private sigField As String

    Private trkField As String

    Private natField As String

    Private sptField As String

    ''' <summary>
    ''' nrs, rcs, rce, crc, mtp, stp and dun are plain Integers that default to 0; no property
    ''' relates them to each other or to the length of ptd.
    ''' </summary>
    Private nrsField As Integer

    Private rcsField As Integer

    Private rceField As Integer

    Private crcField As Integer

    Private mtpField As Integer

    Private stpField As Integer

    Private dunField As Integer

    ''' <summary>
    ''' odd and sts stay as raw strings; this class never parses or checks them.
    ''' </summary>
    Private oddField As String

    Private stsField As String

    Private ptdField() As poolinfo

    ''' <summary>
    ''' tdx is stored as given, with no range or uniqueness check, so duplicates or 0 pass straight
    ''' through.
    ''' </summary>
    Public Property tdx() As Integer
        Get
            Return Me.tdxField
        End Get
        Set(value As Integer)
            Me.tdxField = value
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

    Public Property tcd() As String
        Get
            Return Me.tcdField
        End Get
        Set(value As String)
            Me.tcdField = value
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

    Public Property trk() As String
        Get
            Return Me.trkField
        End Get
        Set(value As String)
            Me.trkField = value
        End Set
    End Property

    Public Property nat() As String
        Get
            Return Me.natField
        End Get
        Set(value As String)
            Me.natField = value
        End Set
    End Property

    Public Property spt() As String
        Get
            Return Me.sptField
        End Get
        Set(value As String)
            Me.sptField = value
        End Set
    End Property

    Public Property nrs() As Integer
        Get
            Return Me.nrsField
        End Get
        Set(value As Integer)
            Me.nrsField = value
        End Set
    End Property

    Public Property rcs() As Integer
        Get
            Return Me.rcsField
        End Get
        Set(value As Integer)
            Me.rcsField = value
        End Set
    End Property

    Public Property rce() As Integer
        Get
            Return Me.rceField
        End Get
        Set(value As Integer)
            Me.rceField = value
        End Set
    End Property

    Public Property crc() As Integer
        Get
            Return Me.crcField
        End Get
        Set(value As Integer)
            Me.crcField = value
        End Set
    End Property

    Public Property mtp() As Integer
        Get
            Return Me.mtpField
        End Get
        Set(value As Integer)
            Me.mtpField = value
        End Set
    End Property

    Public Property stp() As Integer
        Get
            Return Me.stpField
        End Get
        Set(value As Integer)
            Me.stpField = value
        End Set
    End Property

    Public Property dun() As Integer
        Get
            Return Me.dunField
        End Get
        Set(value As Integer)
            Me.dunField = value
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

    Public Property sts() As String
        Get
            Return Me.stsField
        End Get
        Set(value As String)
            Me.stsField = value
        End Set
    End Property

    ''' <summary>
    ''' ptd is a poolinfo array here, a poolMonitorInfo array in tracksMonitorinfo and a plain
    ''' String in raceinfo, so code that reads ptd must know which class it holds. The setter keeps
    ''' the caller's array reference.
    ''' </summary>
    Public Property ptd() As poolinfo()
        Get
            Return Me.ptdField
        End Get
        Set(value As poolinfo())
            Me.ptdField = value
        End Set
    End Property
End Class

End Namespace
