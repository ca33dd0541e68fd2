' Per-race monitor record with an Integer rac and the strings pls and pll, held in the rac array
' of tracksMonitorinfo. All three members have the same names and types as members of raceinfo. It
' is a separate class, though, so values must be copied field by field to move between the two.
Imports System.ComponentModel, System.Web.Services, System.Web.Services.Protocols, System.Xml.Serialization

Namespace EVVETIX

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class raceMonitorInfo

    Private racField As Integer

    ''' <summary>
    ''' pls and pll are kept as raw strings; nothing in this class parses or validates them.
    ''' </summary>
    Private plsField As String

    Private pllField As String

    Public Property rac() As Integer
        Get
            Return Me.racField
        End Get
        Set(value As Integer)
            Me.racField = value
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
End Class

End Namespace
