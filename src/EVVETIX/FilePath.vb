' Holds the reply of the GetFilePath call, which GetFilePathCompletedEventArgs casts its result
' to, as a plain property bag for XmlSerializer. Every property only reads or writes its private
' backing field, with no checks, defaults or derived values. The serializer fills the object
' through the setters and writes it back through the getters. The rn array nests runInfo records,
' whose pst and nam have the same names and types as the scalar pst and nam here.
Imports System.ComponentModel, System.Web.Services, System.Web.Services.Protocols, System.Xml.Serialization

Namespace EVVETIX

''' <summary>
''' SerializableAttribute lets binary formatters copy the private fields, so renaming a field
''' changes that format even when the XML, which follows the public property names, stays the same.
''' DebuggerStepThroughAttribute makes stepping pass over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class FilePath

    ''' <summary>
    ''' String fields start as Nothing. A string element missing from the XML leaves its field
    ''' Nothing, and XmlSerializer leaves out a Nothing string when writing.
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
    ''' Integer fields default to 0, so a reply that leaves out rac or pst reads the same as one
    ''' that sends 0.
    ''' </summary>
    Private racField As Integer

    Private pstField As Integer

    Private namField As String

    Private pthField As String

    Private srcField As String

    Private rnField() As runInfo

    Public Property exm() As String
        Get
            Return Me.exmField
        End Get
        Set(value As String)
            Me.exmField = value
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

    Public Property yer() As String
        Get
            Return Me.yerField
        End Get
        Set(value As String)
            Me.yerField = value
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

    Public Property spt() As String
        Get
            Return Me.sptField
        End Get
        Set(value As String)
            Me.sptField = value
        End Set
    End Property

    ''' <summary>
    ''' rac is an Integer here but an array of raceinfo on Races, so the element name alone does not
    ''' tell the type.
    ''' </summary>
    Public Property rac() As Integer
        Get
            Return Me.racField
        End Get
        Set(value As Integer)
            Me.racField = value
        End Set
    End Property

    Public Property pst() As Integer
        Get
            Return Me.pstField
        End Get
        Set(value As Integer)
            Me.pstField = value
        End Set
    End Property

    ''' <summary>
    ''' nam, pth and src are stored exactly as given; nothing trims, checks or combines them.
    ''' </summary>
    Public Property nam() As String
        Get
            Return Me.namField
        End Get
        Set(value As String)
            Me.namField = value
        End Set
    End Property

    Public Property pth() As String
        Get
            Return Me.pthField
        End Get
        Set(value As String)
            Me.pthField = value
        End Set
    End Property

    Public Property src() As String
        Get
            Return Me.srcField
        End Get
        Set(value As String)
            Me.srcField = value
        End Set
    End Property

    ''' <summary>
    ''' The setter keeps the caller's array itself rather than a copy, so later changes to its
    ''' elements show through this property. rn stays Nothing until it is set or read from XML, so
    ''' test for Nothing before looping.
    ''' </summary>
    Public Property rn() As runInfo()
        Get
            Return Me.rnField
        End Get
        Set(value As runInfo())
            Me.rnField = value
        End Set
    End Property
End Class

End Namespace
