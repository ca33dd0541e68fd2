''' <summary>
''' Holds a three-level tree of public fields with no behavior: a CommunityTemp owns an array of
''' orginfo, each orginfo an array of grpinfo, each grpinfo an array of veninfo. The Integer fields
''' nog, ngp and nvn are separate from their arrays, so nothing here keeps a count equal to its
''' array's length.
''' </summary>
Public Class CommunityTemp
    Public exm As String
    Public hub As String
    Public cmy As String
    Public pwd As String
    Public sys As String
    Public web As String
    Public nav As String
    Public nog As Integer
    ''' <summary>
    ''' Stays Nothing until assigned, so indexing it before ReDim or New throws.
    ''' </summary>
    Public org() As orginfo
    Public Class orginfo
        Public org As String
        Public pwd As String
        Public aut As String
        Public vgp As String
        Public bnk As Double
        Public exc As String
        Public exr As Single
        Public ext As String
        Public exo As Single
        Public exy As Single
        Public exz As Single
        Public uv1 As Single
        Public uv2 As Single
        Public uv3 As Single
        Public uv4 As Single
        Public uv5 As Single
        Public uv6 As Single
        Public uv7 As Single
        Public uv8 As Single
        Public uv9 As Single
        Public ngp As Integer
        Public grp() As grpinfo
    End Class
    ''' <summary>
    ''' Nested in CommunityTemp, not in orginfo, so outside code names it CommunityTemp.grpinfo.
    ''' </summary>
    Public Class grpinfo
        Public org As String
        Public grp As String
        Public pwd As String
        Public nvn As Integer
        Public ven() As veninfo
        Public exx As Single
    End Class
    Public Class veninfo
        ''' <summary>
        ''' The org and grp strings repeat the parents' names as plain values, so renaming a parent
        ''' leaves these unchanged.
        ''' </summary>
        Public org As String
        Public grp As String
        Public ven As String
        Public lid As Long
        Public typ As String
        Public bal As Double
        Public cid As Long
        Public acc As String
        Public pin As String
        Public job As String
        Public tx1 As String
        Public tx2 As String
        Public flg As Integer
    End Class
End Class
