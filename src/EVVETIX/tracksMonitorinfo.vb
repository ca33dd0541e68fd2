' Per-entry monitor record with seven string fields, nine Integer fields and two nested arrays,
' poolMonitorInfo in ptd and raceMonitorInfo in rac; these records make up the trk array of
' TracksMonitor. Its properties only store and return fields, so callers get exactly what
' XmlSerializer read. Compared with tracksinfo it adds res and the rac array, drops tcd and sts,
' and types ptd with poolMonitorInfo.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EVVETIX

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
Public Class tracksMonitorinfo
    
    ''' <summary>
    ''' tdx is stored with no range or uniqueness check, so duplicates or 0 are kept as given.
    ''' </summary>
    Private tdxField As Integer
    
    Private tidField As String
    
    Private datField As String
    
    Private sigField As String
    
    Private trkField As String
    
    Private natField As String
    
    Private sptField As String
    
    Private nrsField As Integer
    
    Private rcsField As Integer
    
    Private rceField As Integer
    
    Private crcField As Integer
    
    ''' <summary>
    ''' res is the one Integer that tracksinfo lacks; it defaults to 0 when absent.
    ''' </summary>
    Private resField As Integer
    
    Private mtpField As Integer
    
    Private stpField As Integer
    
    Private dunField As Integer
    
    Private oddField As String
    
    Private ptdField() As poolMonitorInfo
    
    Private racField() As raceMonitorInfo
    
    ''' <summary>
    ''' Each Set block here has no parameter list, so VB supplies an implicit Value parameter of the
    ''' property's type. A declared parameter would have to keep that same type to compile.
    ''' </summary>
    Public Property tdx() As Integer
        Get
            Return Me.tdxField
        End Get
        Set
            Me.tdxField = value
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
    
    Public Property dat() As String
        Get
            Return Me.datField
        End Get
        Set
            Me.datField = value
        End Set
    End Property
    
    Public Property sig() As String
        Get
            Return Me.sigField
        End Get
        Set
            Me.sigField = value
        End Set
    End Property
    
    Public Property trk() As String
        Get
            Return Me.trkField
        End Get
        Set
            Me.trkField = value
        End Set
    End Property
    
    Public Property nat() As String
        Get
            Return Me.natField
        End Get
        Set
            Me.natField = value
        End Set
    End Property
    
    Public Property spt() As String
        Get
            Return Me.sptField
        End Get
        Set
            Me.sptField = value
        End Set
    End Property
    
    Public Property nrs() As Integer
        Get
            Return Me.nrsField
        End Get
        Set
            Me.nrsField = value
        End Set
    End Property
    
    Public Property rcs() As Integer
        Get
            Return Me.rcsField
        End Get
        Set
            Me.rcsField = value
        End Set
    End Property
    
    Public Property rce() As Integer
        Get
            Return Me.rceField
        End Get
        Set
            Me.rceField = value
        End Set
    End Property
    
    ''' <summary>
    ''' nrs, rcs, rce, crc, mtp, stp and dun match tracksinfo by name and type, so copying them
    ''' between the two classes is a direct assignment.
    ''' </summary>
    Public Property crc() As Integer
        Get
            Return Me.crcField
        End Get
        Set
            Me.crcField = value
        End Set
    End Property
    
    Public Property res() As Integer
        Get
            Return Me.resField
        End Get
        Set
            Me.resField = value
        End Set
    End Property
    
    Public Property mtp() As Integer
        Get
            Return Me.mtpField
        End Get
        Set
            Me.mtpField = value
        End Set
    End Property
    
    Public Property stp() As Integer
        Get
            Return Me.stpField
        End Get
        Set
            Me.stpField = value
        End Set
    End Property
    
    Public Property dun() As Integer
        Get
            Return Me.dunField
        End Get
        Set
            Me.dunField = value
        End Set
    End Property
    
    Public Property odd() As String
        Get
            Return Me.oddField
        End Get
        Set
            Me.oddField = value
        End Set
    End Property
    
    ''' <summary>
    ''' ptd holds poolMonitorInfo rather than poolinfo, so an array cannot be assigned between this
    ''' class and tracksinfo without converting each element.
    ''' </summary>
    Public Property ptd() As poolMonitorInfo()
        Get
            Return Me.ptdField
        End Get
        Set
            Me.ptdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' rac is an array of raceMonitorInfo, each with its own Integer rac. The setter keeps the
    ''' caller's array, so later changes to its elements show through.
    ''' </summary>
    Public Property rac() As raceMonitorInfo()
        Get
            Return Me.racField
        End Get
        Set
            Me.racField = value
        End Set
    End Property
End Class
End Namespace
