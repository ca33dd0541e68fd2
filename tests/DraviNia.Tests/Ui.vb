Imports System.Reflection

''' <summary>
''' Drives the program's own forms as a user would: the main window logged in through its login
''' dialog, clicks raised on lists and buttons, and the private steps the handlers run.
''' </summary>
Public Module Ui
    Private Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static

    ''' <summary>The main window, shown and logged in to community c.</summary>
    Public Function Main(c As String, pw As String, Optional user As String = "") As DraviNiaMain
        Dim f = DraviNia.My.MyProject.Forms.DraviNiaMain
        Answer(Login(c, pw, user))
        If Not f.Visible Then
            f.Show()
        Else
            Run(f, "GetCmy")
        End If
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Calls a method of the program by name, private ones too.</summary>
    Public Function Run(o As Object, name As String, ParamArray args() As Object) As Object
        Try
            Return o.GetType().GetMethod(name, Flags).Invoke(o, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>Raises a control's event (Click, SelectedIndexChanged ...) as a user's action does.</summary>
    Public Sub Raise(c As Control, evt As String, Optional e As EventArgs = Nothing)
        Run(c, "On" & evt, If(e, EventArgs.Empty))
    End Sub

    ''' <summary>Selects the row whose text is t in a ListBox or ListView and clicks it.</summary>
    Public Sub Pick(c As Control, t As String)
        If TypeOf c Is ListView Then
            Dim lv = CType(c, ListView)
            lv.SelectedItems.Clear()
            lv.Items.Cast(Of ListViewItem).First(Function(i) i.Text = t).Selected = True
        Else
            Dim lb = CType(c, ListBox)
            lb.SelectedIndex = lb.FindStringExact(t)
        End If
        Raise(c, "Click")
    End Sub
End Module
