Imports System.Net
Imports System.IO

Public Class UpdateInfo

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Process.Start("http://download.example/app-update")
        Me.Close()
    End Sub

    Private Sub TextBox1_Click(sender As Object, e As EventArgs) Handles TextBox1.Click

    End Sub

    Private Sub UpdateInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim client As New WebClient
        Dim source As String

        ' Downloads synchronously during Load, so the dialog appears only after the notes arrive;
        ' a failed request throws here.
        ' The release notes address is read from the main window.
        Dim reader As StreamReader = New StreamReader(client.OpenRead(Form1.aboutnew))
        source = reader.ReadToEnd()
        reader.Close()
        client.Dispose()

        TextBox1.Text = source

    End Sub

End Class
