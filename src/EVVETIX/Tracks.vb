Imports System.ComponentModel, System.Web.Services, System.Web.Services.Protocols, System.Xml.Serialization

Namespace EVVETIX

''' <summary>
''' Reply holding the track list returned by GetTrack, GetTracks and GetTracksStatus. nts is a
''' separate count and is not checked against trk.Length.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class Tracks

    ''' <summary>
    ''' Each backing field holds whatever the serializer or a caller assigns. A string field stays
    ''' Nothing when its element is missing from the reply, so callers should not assume empty text.
    ''' </summary>
    Private exmField As String

    Private balField As String

    Private jobField As String

    Private tx1Field As String

    Private tx2Field As String

    ''' <summary>
    ''' Because nts is an Integer, it reads 0 rather than Nothing when the reply omits it. A zero
    ''' can therefore mean either that no tracks were reported or that no count was sent.
    ''' </summary>
    Private ntsField As Integer

    ''' <summary>
    ''' trk is Nothing when no track elements arrive, so check it before iterating.
    ''' </summary>
    Private trkField() As tracksinfo

    ''' <summary>
    ''' Each property passes straight through to its field, with no validation or trimming.
    ''' XmlSerializer reads and writes the public properties, so renaming one changes the element
    ''' name it expects.
    ''' </summary>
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

    Public Property trk() As tracksinfo()
        Get
            Return Me.trkField
        End Get
        Set(value As tracksinfo())
            ' The array reference is stored as given, not copied, so later changes to the caller's
            ' array show through trk.
            Me.trkField = value
        End Set
    End Property
End Class

End Namespace
