''' <summary>
''' Dialog that CekPembaruan opens when the update server cannot be reached. Its button asks the
''' user to restart: Yes relaunches the program through Application.Restart, No ends the process at
''' once with End, and any other result leaves everything as it is.
''' </summary>
Public Class restartt
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim result As DialogResult = MetroFramework.MetroMessageBox.Show(Me, "Masalah koneksi internet!" & vbNewLine & _
                                        "cobalah untuk restart jaringan terlebih dulu" & vbNewLine & vbNewLine & _
                                        "Lalu klik tombol 'Yes' dibawah untuk menjalankan ulang aplikasi" & vbNewLine & _
                                        "atau 'No' untuk menutup aplikasi.", "Koneksi internet buruk", MessageBoxButtons.YesNo, MessageBoxIcon.Error)
        If result = DialogResult.Yes Then
            Application.Restart()
        ElseIf result = DialogResult.No Then
            End
        End If
    End Sub
End Class
