Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

''' <summary>Runs a test the way the program runs: on a UI thread of its own, with the forms' default instances.</summary>
Module Ui
    ''' <summary>The program's default instance of Form1 on this thread (My.Forms.Form1).</summary>
    Function Form1() As Bel_Otomatis.Form1
        Return Bel_Otomatis.My.MyProject.Forms.Form1
    End Function

    ''' <summary>Runs body on a new STA thread against a fresh Database.mdb, then rethrows what failed.</summary>
    Sub Run(body As Action)
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        IO.File.Delete(IO.Path.Combine(folder, "Database.mdb"))
        Sql(IO.File.ReadAllText(IO.Path.Combine(folder, "Database.sql")))
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Runs SQL on Database.mdb and returns the first value it reads.</summary>
    Function Sql(text As String) As Object
        Using connection As New SqliteConnection("Data Source=" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database.mdb"))
            connection.Open()
            Using command As New SqliteCommand(text, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Raises a control's or component's protected event method, as a user's action would.</summary>
    Sub Raise(target As Object, method As String, args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public,
                                   Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ''' <summary>
    ''' Runs action, which opens a modal dialog, and answers the dialog with the button whose text is
    ''' button. Returns the texts the dialog showed.
    ''' </summary>
    Function Answer(action As Action, button As String) As String
        Dim seen As String = Nothing
        Dim poll As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  For Each open As Form In Application.OpenForms
                                      If open.Modal Then
                                          poll.Stop()
                                          seen = open.Text & "|" & String.Join("|", Texts(open))
                                          For Each candidate As Control In All(open)
                                              If candidate.Text = button AndAlso TypeOf candidate Is Button Then DirectCast(candidate, Button).PerformClick() : Return
                                          Next
                                          open.Close()
                                          Return
                                      End If
                                  Next
                              End Sub
        poll.Start()
        action()
        poll.Dispose()
        Return seen
    End Function

    Private Function All(parent As Control) As IEnumerable(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(All(child))
        Next
        Return found
    End Function

    Private Function Texts(parent As Control) As IEnumerable(Of String)
        Return All(parent).Select(Function(c) c.Text)
    End Function
End Module
