' Stands in for Softgroup.NetResize (NetResize component, License, Resizer), which is not served.
' When the parent control's client size changes from the size it was designed at (read at EndInit), it moves and
' sizes every control inside it in the same proportion (fonts stay as they are); MinimumSize is applied to the parent.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Public Class NetResize
    Inherits Component
    Implements ISupportInitialize

    Private parentX As Control
    Private minimumSizeX As Size
    Private designSize As Size
    Private ReadOnly designBounds As New List(Of KeyValuePair(Of Control, Rectangle))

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
        If parentX Is Nothing Then Return
        designSize = parentX.ClientSize
        Record(parentX)
        AddHandler parentX.ClientSizeChanged, AddressOf ScaleControls
    End Sub

    ''' <summary>Keeps the design bounds of every control inside c, parents before their children.</summary>
    Private Sub Record(ByVal c As Control)
        For Each ch As Control In c.Controls
            designBounds.Add(New KeyValuePair(Of Control, Rectangle)(ch, ch.Bounds))
            Record(ch)
        Next
    End Sub

    Private Sub ScaleControls(ByVal sender As Object, ByVal e As EventArgs)
        Dim cs As Size = parentX.ClientSize
        If cs.Width = 0 Or cs.Height = 0 Or designSize.Width = 0 Or designSize.Height = 0 Then Return
        Dim fx As Double = cs.Width / designSize.Width
        Dim fy As Double = cs.Height / designSize.Height
        For Each p In designBounds
            Dim r As Rectangle = p.Value
            p.Key.Bounds = New Rectangle(CInt(r.X * fx), CInt(r.Y * fy), CInt(r.Width * fx), CInt(r.Height * fy))
        Next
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
