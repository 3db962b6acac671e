Imports System.Collections.Generic
Imports System.Linq
Imports System.Net
Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

''' <summary>Runs a test the way the program runs: on a UI thread of its own, with the forms' default instances.</summary>
Module Ui
    ''' <summary>The program's default instance of Form1 on this thread (My.Forms.Form1).</summary>
    Function Form1() As Bel_Otomatis.Form1
        Return Bel_Otomatis.My.MyProject.Forms.Form1
    End Function

    ''' <summary>The update server's files, served on 127.0.0.1 where the program's UpdateServer setting points.</summary>
    Public ReadOnly Served As New Dictionary(Of String, String)
    Public Const Server As String = "http://127.0.0.1:8766/"
    Private listener As HttpListener

    Private Sub Serve()
        listener = New HttpListener()
        listener.Prefixes.Add(Server)
        listener.Start()
        Dim answering As New Thread(Sub()
                                        While True
                                            Dim context As HttpListenerContext = listener.GetContext()
                                            Dim body As String = Nothing
                                            context.Response.StatusCode = If(Served.TryGetValue(context.Request.Url.AbsolutePath.TrimStart("/"c), body), 200, 404)
                                            Dim bytes As Byte() = Text.Encoding.UTF8.GetBytes(If(body, ""))
                                            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                                            context.Response.Close()
                                        End While
                                    End Sub) With {.IsBackground = True}
        answering.Start()
    End Sub

    ''' <summary>
    ''' Runs body on a new STA thread against a fresh Database.mdb and an update server that holds the
    ''' program's own revision, then rethrows what failed.
    ''' </summary>
    Sub Run(body As Action)
        If listener Is Nothing Then Serve()
        Served("versi.txt") = "Rev. 20.08.17"
        Bel_Otomatis.My.MySettings.Default("UpdateServer") = Server
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        IO.File.Delete(IO.Path.Combine(folder, "Database.mdb"))
        Sql(IO.File.ReadAllText(IO.Path.Combine(folder, "Database.sql")))
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         ' Mono finalizes a disposed NotifyIcon once more, and at exit, with X gone, that
                                         ' crashes the runner: the tray icons go now, while this thread can reach X.
                                         For Each open As Bel_Otomatis.Form1 In Application.OpenForms.OfType(Of Bel_Otomatis.Form1)().Concat({Form1()}).ToList()
                                             open.Dispose()
                                             GC.SuppressFinalize(open.NotifyIcon1)
                                         Next
                                         For Each other As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) TypeOf f Is Bel_Otomatis.UpdateInfo OrElse TypeOf f Is Bel_Otomatis.restartt).ToList()
                                             other.Dispose()
                                         Next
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
    ''' Runs action, which opens a modal dialog (of kind, when given) now or once it returns, and hands
    ''' the dialog to respond.
    ''' </summary>
    Sub WhenModal(action As Action, respond As Action(Of Form), Optional kind As Type = Nothing)
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim poll As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso Not before.Contains(f) AndAlso (kind Is Nothing OrElse kind.IsInstanceOfType(f)))
                                  If dialog IsNot Nothing Then
                                      poll.Stop()
                                      respond(dialog)
                                  End If
                              End Sub
        poll.Start()
        action()
    End Sub

    ''' <summary>Answers the message box that action opens with the button named button; returns its texts.</summary>
    Function Answer(action As Action, button As String) As String
        Dim seen As String = Nothing
        WhenModal(action, Sub(box)
                              seen = box.Text & "|" & String.Join("|", All(box).Select(Function(c) c.Text).Where(Function(t) t <> ""))
                              All(box).OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                          End Sub, GetType(MetroFramework.Forms.MetroForm))
        Return seen
    End Function

    Function All(parent As Control) As IEnumerable(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(All(child))
        Next
        Return found
    End Function
End Module
