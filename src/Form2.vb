' Dialog that writes one label value into the database: Enter in the text box and the apply button
' run the same steps. Each opens a connection through koneksi, updates the column named by Label1
' in the table chosen by Form1's combo box, reloads Form1's labels and closes. Empty input is
' refused with a message, and Escape closes without saving.
Imports System.Threading
Imports System.Data.OleDb
Public Class Form2
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
    Private Sub Form2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Disposing on close means the next use of Form2 through the default instance gets a fresh
        ' form.
        Me.Dispose()
    End Sub
    Private Sub Form2_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
    Private Sub MetroTextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles MetroTextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            If MetroTextBox1.Text = "" Then
                MetroFramework.MetroMessageBox.Show(Me, "Tidak boleh kosong!", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                koneksi()
                ' For example, combo "Senin" and Label1 "Jam1" give "update [Label Senin] set
                ' Jam1=?". There is no WHERE clause, so every row in that table gets the value.
                cmd = New OleDbCommand("update [Label " & Form1.MetroComboBox1.Text & "] set " & Label1.Text & "=?", conn)
                ' OLE DB binds ? by position, so the parameter name is ignored and only the order
                ' of added parameters counts.
                cmd.Parameters.AddWithValue("@nilai", MetroTextBox1.Text)
                cmd.ExecuteNonQuery()
                Thread.Sleep(600)
                Form1.TampilkanLabel()
                MetroTextBox1.Clear()
                Me.Close()
            End If
        End If
    End Sub


    Private Sub ButtonTerapkan_Click(sender As Object, e As EventArgs) Handles ButtonTerapkan.Click
        If MetroTextBox1.Text = "" Then
            MetroFramework.MetroMessageBox.Show(Me, "Tidak boleh kosong!", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            koneksi()
            cmd = New OleDbCommand("update [Label " & Form1.MetroComboBox1.Text & "] set " & Label1.Text & "=?", conn)
            cmd.Parameters.AddWithValue("@nilai", MetroTextBox1.Text)
            cmd.ExecuteNonQuery()
            Thread.Sleep(600)
            Form1.TampilkanLabel()
            MetroTextBox1.Clear()
            Me.Close()
        End If
    End Sub
End Class
