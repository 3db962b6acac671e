Imports System.Linq

''' <summary>The update notice at start.</summary>
Public Class UpdateTests
    ''' <summary>
    ''' Forms are found by Name, not caption; the result is null when none is open.
    ''' </summary>
    Private Shared Function Opened(name As String) As Form
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = name)
    End Function

    <Fact>
    Public Sub ANewerRevisionOpensUpdateInfoWithTheServedNotes()
        Ui.Run(Sub()
                   ' This revision is newer than the Rev. 20.08.17 that Ui.Run serves as the
                   ' program's own; a trailing line feed does not stop the comparison.
                   Ui.Served("versi.txt") = "Rev. 20.12.15" & vbLf
                   Ui.Served("aboutnew.txt") = "Jadwal dipilih otomatis."
                   Dim form = Ui.Form1()
                   form.Show()
                   Dim notice = DirectCast(Opened("UpdateInfo"), Bel_Otomatis.UpdateInfo)
                   Assert.Equal("Jadwal dipilih otomatis.", notice.TextBox1.Text)
                   ' Owned by the main window, so that the notice stays above it.
                   Assert.Same(form, notice.Owner)
                   ' A reachable server never offers the restart.
                   Assert.Null(Opened("restartt"))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheSameRevisionOpensNothing()
        Ui.Run(Sub()
                   ' This equals the program's revision even with the line feed, so no notice
                   ' opens.
                   Ui.Served("versi.txt") = "Rev. 20.08.17" & vbLf
                   Ui.Form1().Show()
                   Assert.Null(Opened("UpdateInfo"))
                   Assert.Null(Opened("restartt"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AnUnreachableServerOffersTheRestart()
        Ui.Run(Sub()
                   ' Nothing listens on port 1, so the check fails; Ui.Run resets the setting for
                   ' every test.
                   Bel_Otomatis.My.MySettings.Default("UpdateServer") = "http://127.0.0.1:1/"
                   Dim form = Ui.Form1()
                   form.Show()
                   Assert.Same(form, Opened("restartt").Owner)
                   Assert.Null(Opened("UpdateInfo"))
               End Sub)
    End Sub
End Class
