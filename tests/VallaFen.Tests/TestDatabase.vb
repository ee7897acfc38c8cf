Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

' The program keeps its database and user in globals, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Points the program at a new database file of the test's own, made from the shipped schema, and
''' calls a form's own handlers the way its controls would, answering the dialogs they open.
''' </summary>
Public Module TestDatabase

    ''' <summary>The texts of the message boxes shown during the last Raise.</summary>
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>Makes a fresh database and points appServer at it.</summary>
    Public Function UseNewDatabase() As String
        Dim file As String = Path.Combine(Path.GetTempPath(), "vallafen-test-" & Guid.NewGuid().ToString("N") & ".accdb")
        Dim connection As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & file
        FenririoSchooTime.appServer = connection
        Return connection
    End Function

    ''' <summary>Runs SQL on the test's database through the program's OLE DB types, which share System.Data's names; returns the first value it reads.</summary>
    Public Function Execute(ByVal sql As String, ParamArray values() As Object) As Object
        Dim program As Assembly = GetType(frmLoading).Assembly
        Dim conn As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbConnection"), FenririoSchooTime.appServer)
        Dim command As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbCommand"), sql, conn)
        For Each value As Object In values
            command.Parameters.AddWithValue("?", value)
        Next
        conn.Open()
        Try
            Return command.ExecuteScalar()
        Finally
            conn.Close()
        End Try
    End Function

    ''' <summary>Signs in through frmLoading as a user would; fappuserid is then the user signed in, "" when refused.</summary>
    Public Function SignIn(ByVal userID As String, ByVal password As String) As frmLoading
        FenririoSchooTime.fappuserid = ""
        FenririoSchooTime.f_users = ""
        Dim form As New frmLoading
        Field(Of TextBox)(form, "txtUserID").Text = userID
        Field(Of TextBox)(form, "txtPassword").Text = password
        Raise(form, "cmdLogin_Click")
        Return form
    End Function

    ''' <summary>
    ''' Runs a form's event handler by name, as a click or a load would. A message box it shows is
    ''' noted in Messages and closed; any other dialog goes to onDialog, or is closed.
    ''' </summary>
    Public Sub Raise(ByVal target As Object, ByVal handler As String, Optional ByVal onDialog As Action(Of Form) = Nothing)
        Messages.Clear()
        Dim handled As New List(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not open.Modal OrElse handled.Contains(open) Then Continue For
                    handled.Add(open)
                    If open.GetType().FullName.Contains("MessageBox") Then
                        ' Mono's message box draws its text itself and keeps it in a field of its own.
                        Messages.Add(String.Join(" ", open.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(open)))) & " " & open.Text)
                        open.Close()
                    ElseIf onDialog IsNot Nothing Then
                        Try
                            onDialog(open)
                        Catch ex As Exception
                            ' A dialog the test could not answer is closed, so the test fails rather than waits.
                            Messages.Add(ex.Message)
                            open.Close()
                        End Try
                    Else
                        open.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            Dim method As MethodInfo = target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            method.Invoke(target, New Object() {target, EventArgs.Empty})
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
    End Sub

    ''' <summary>A control or field of a form, by name.</summary>
    Public Function Field(Of T)(ByVal target As Object, ByVal name As String) As T
        Dim prop As PropertyInfo = target.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        If prop IsNot Nothing Then Return CType(prop.GetValue(target), T)
        Return CType(target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(target), T)
    End Function

End Module
