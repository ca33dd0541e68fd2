' Wraps a list of raceinfo records together with the scalars exm and nrs. The completions of
' GetRacesByDate, GetRaces and GetScratches all cast their result to this type. Each accessor
' passes its backing field through unchanged.
Imports System.ComponentModel, System.Web.Services, System.Web.Services.Protocols, System.Xml.Serialization

Namespace EVVETIX

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class Races

    Private exmField As String

    ''' <summary>
    ''' Nothing here ties nrs to the length of rac: the two are set independently, so check rac
    ''' itself before indexing.
    ''' </summary>
    Private nrsField As Integer

    Private racField() As raceinfo

    Public Property exm() As String
        Get
            Return Me.exmField
        End Get
        Set(value As String)
            Me.exmField = value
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

    ''' <summary>
    ''' rac here is an array of raceinfo, while raceinfo has its own Integer rac, so the same
    ''' element name carries different types at the two levels.
    ''' </summary>
    Public Property rac() As raceinfo()
        Get
            Return Me.racField
        End Get
        Set(value As raceinfo())
            Me.racField = value
        End Set
    End Property
End Class

End Namespace
