' Small record of an Integer pst and a String nam that fills the rn array of FilePath. It has the
' same two members as the pst and nam scalars on FilePath, but no code links the array entries to
' those scalars.
Imports System.ComponentModel, System.Web.Services, System.Web.Services.Protocols, System.Xml.Serialization

Namespace EVVETIX

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class runInfo

    ''' <summary>
    ''' pst is 0 when absent, the same as an explicit 0.
    ''' </summary>
    Private pstField As Integer

    Private namField As String

    Public Property pst() As Integer
        Get
            Return Me.pstField
        End Get
        Set(value As Integer)
            Me.pstField = value
        End Set
    End Property

    Public Property nam() As String
        Get
            Return Me.namField
        End Get
        Set(value As String)
            Me.namField = value
        End Set
    End Property
End Class

End Namespace
