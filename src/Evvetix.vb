''' <summary>
''' The program's shared state: the logged-in community, the selection (organization, group,
''' venue, track), the hub client and the dialogs every form uses.
''' </summary>
Public Module DraviNiaMod
    Public org As String
    Public grp As String
    Public exx As Single

    Public cmy, ven, hub, CmyName As String
    Public sid, tid, sig, dat As String
    Public sDt, eDt As String
    Public exc As String
    Public lid As Long
    Public rac, flg As Integer
    ''' <summary>
    ''' odx, gdx and vdx start at -1 to mean nothing is selected, the same value GetOdx and GetGdx
    ''' return when no name matches.
    ''' </summary>
    Public odx As Integer = -1
    Public gdx As Integer = -1
    Public vdx As Integer = -1
    Public exz, exr, exy As Single
    Public ReportMode As Integer
    Public InLocale, VenChanged As Boolean
    Public manager As String
    Public managerLevel As Integer
    Public ans As Object

    Public wsd As New EVVETIX.Service1
    Public cy As EVVETIX.Community
    Public tx As EVVETIX.Transactions
    Public ba As EVVETIX.balance

    Public cal As Calendar
    Public qes As Question
    Public qa As New Qax
    Public epw As passwords
    Public mfm As formTellerLogin
    Public wgm As waitngForm

    ''' <summary>
    ''' The path ends with a directory separator, so a file name can be appended directly without
    ''' Path.Combine.
    ''' </summary>
    Public pdfPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "DraviNiaPDF") & Path.DirectorySeparatorChar

    ''' <summary>
    ''' Linear scan over the first cy.nog entries of cy.org that returns the first index whose org
    ''' equals o, so cy must be assigned before calling.
    ''' </summary>
    Public Function GetOdx(ByVal o As String) As Integer
        For i As Integer = 0 To cy.nog - 1
            If cy.org(i).org = o Then Return i
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Searches only the groups of the organization at index odx, so odx must already hold a valid
    ''' index; at -1 the indexing fails.
    ''' </summary>
    Public Function GetGdx(ByVal g As String) As Integer
        For i As Integer = 0 To cy.org(odx).ngp - 1
            If cy.org(odx).grp(i).grp = g Then Return i
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Upper-cases each word's first letter and lower-cases the rest, so "mary ANN" becomes "Mary
    ''' Ann".
    ''' </summary>
    Public Function Capinit(ByVal s As String) As String
        Return StrConv(s, VbStrConv.ProperCase)
    End Function

    Public Sub PlaySimpleSound()
        Console.Beep()
    End Sub
End Module
