''' <summary>
''' One terminal row of the community database, as OblanixForm.getLidInfo reads it.
''' </summary>
Public Class LidInfo
    Public lid As Long
    Public org As String
    Public grp As String
    Public ven As String
    Public cid As Long
    Public acc As String
    Public pin As String
    Public typ As String
End Class
