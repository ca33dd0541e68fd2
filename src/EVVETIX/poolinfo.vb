' Two-field record, an Integer rac and a String txt, that fills the ptd array of tracksinfo. Each
' accessor just forwards to its field, with no checks.
Imports System.ComponentModel, System.Web.Services, System.Web.Services.Protocols, System.Xml.Serialization

Namespace EVVETIX

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class poolinfo

    ''' <summary>
    ''' A missing rac stays 0 and a missing txt stays Nothing, so a 0 here may mean either a sent
    ''' value or an absent element.
    ''' </summary>
    Private racField As Integer

    Private txtField As String

    Public Property rac() As Integer
        Get
            Return Me.racField
        End Get
        Set(value As Integer)
            Me.racField = value
        End Set
    End Property

    Public Property txt() As String
        Get
            Return Me.txtField
        End Get
        Set(value As String)
            Me.txtField = value
        End Set
    End Property
End Class

End Namespace
