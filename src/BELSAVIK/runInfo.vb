' Defines runInfo, an XML-serializable pair of an Integer pst and a String nam in the shared
' namespace, each property storing straight into its field. A pst element whose text is not a
' whole number makes XmlSerializer throw when reading.
Imports System.Xml.Serialization

Namespace BELSAVIK
    <System.Serializable(),
     XmlType([Namespace]:="http://www.raceservice.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class runInfo
        Private pstField As Integer
        Private namField As String

        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set(ByVal value As Integer)
                Me.pstField = value
            End Set
        End Property

        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set(ByVal value As String)
                Me.namField = value
            End Set
        End Property
    End Class
End Namespace
