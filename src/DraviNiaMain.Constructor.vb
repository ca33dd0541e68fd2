' Builds the form, then gathers the designer-made text boxes b1 to b13 into the array b so code
' can reach them by index; Dispose frees the designer components before the base form is disposed.
Imports Microsoft.VisualBasic
Imports System
Imports System.IO.Ports

Imports System.Data.SqlClient
Imports Neodynamic.SDK.Barcode
Imports System.Threading
Imports System.Deployment.Application


Partial Public Class DraviNiaMain
    Inherits System.Windows.Forms.Form
    Private idleSec As Integer = 0
    Private acT As New accountTransfers
    Private tk As New DraviNia.EVVETIX.Tracks
    Private trk As String = String.Empty
    Private tdx As Integer = 0
    Private exchRates As New exchangeRatesForm
    Private taxRates As New taxRatesForm
    Private stx As Integer = 0
    ''' <summary>
    ''' Bound 13 gives elements 0 to 13, but the constructor fills only 1 to 13, so b(0) stays
    ''' Nothing.
    ''' </summary>
    Public b(13) As TextBox
    Public bUS(13) As TextBox
    Public ShowVens As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' Must come after InitializeComponent, which creates b1 to b13; before that call they are
        ' Nothing.
        b(1) = b1
        b(2) = b2
        b(3) = b3
        b(4) = b4
        b(5) = b5
        b(6) = b6
        b(7) = b7
        b(8) = b8
        b(9) = b9
        b(10) = b10
        b(11) = b11
        b(12) = b12
        b(13) = b13
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub
End Class
