' Stands in for Softgroup.NetResize (NetResize component, License, Resizer), which is not served.
' It does not scale controls: the form keeps its own anchors and docking; MinimumSize is applied to the parent form.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Public Class NetResize
    Inherits Component
    Implements ISupportInitialize

    Private parentX As Control
    Private minimumSizeX As Size

    Public Sub New()
    End Sub

    Public Sub New(ByVal container As IContainer)
        If container IsNot Nothing Then container.Add(Me)
    End Sub

    Public Property AutoSaveLayout As Boolean

    Public Property ParentControl As Control
        Get
            Return parentX
        End Get
        Set(ByVal value As Control)
            parentX = value
            ApplyMinimumSize()
        End Set
    End Property

    Public Property MinimumSize As Size
        Get
            Return minimumSizeX
        End Get
        Set(ByVal value As Size)
            minimumSizeX = value
            ApplyMinimumSize()
        End Set
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        ApplyMinimumSize()
    End Sub

    Private Sub ApplyMinimumSize()
        If parentX IsNot Nothing AndAlso Not minimumSizeX.IsEmpty Then parentX.MinimumSize = minimumSizeX
    End Sub

End Class

Public NotInheritable Class License
    Private Sub New()
    End Sub
    Public Shared Property LicenseName As String
    Public Shared Property LicenseUser As String
    Public Shared Property LicenseKey As String
End Class

Public NotInheritable Class Resizer
    Private Sub New()
    End Sub
End Class
