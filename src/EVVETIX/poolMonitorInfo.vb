' Two-field record, an Integer rac and a String txt, that fills the ptd array of
' tracksMonitorinfo. It has the same shape as poolinfo but is a separate class, so its XML type
' name differs and neither class can stand in for the other.
Imports System.ComponentModel, System.Web.Services, System.Web.Services.Protocols, System.Xml.Serialization

Namespace EVVETIX

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class poolMonitorInfo

    ''' <summary>
    ''' rac reads 0 when its element is absent, the same as an explicit 0.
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
