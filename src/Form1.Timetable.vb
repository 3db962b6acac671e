' Keeps a school bell's timetables in an OleDb database and rings them: seventeen time slots, each
' with a caption, a time box and a .wav tone. When LabelJam's text changes it is compared with all
' seventeen time boxes, and each match turns it red and calls that slot's numbered routine; p1 and
' p2 read the slot's path from the "Nada <timetable>" table and play it. The timetable named in
' MetroComboBox1 decides which tables are read and written. It is saved as TypeBell.Posisi
' whenever it changes, and HariOtomatis can choose it by weekday while TypeBell.AutoDay is on. The
' save button writes all seventeen times at once, each browse button writes one tone path, and the
' database methods share cmd, conn and dr, calling koneksi before building a command and closing
' conn after their command succeeds.
Imports System.Data.OleDb
Imports MetroFramework

Partial Public Class Form1
    Inherits MetroFramework.Forms.MetroForm

    ''' <summary>
    ''' Runs on every change of LabelJam's text and compares it, as an exact string, with each of
    ''' the seventeen time boxes in order 1 to 17. The colour is reset to lime first, so red marks
    ''' only a text that equals at least one box. Every match calls its own routine, so a shared
    ''' time rings more than once: if boxes 3 and 9 both hold "07:00", the label turning "07:00"
    ''' calls p3 and then p9. A box holding "7:00" never matches a label showing "07:00".
    ''' </summary>
    Private Sub LabelJam_TextChanged(sender As Object, e As EventArgs) Handles LabelJam.TextChanged
        LabelJam.ForeColor = Color.Lime
        If MetroTextBox1.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p1()
        End If
        If MetroTextBox2.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p2()
        End If
        If MetroTextBox3.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p3()
        End If
        If MetroTextBox4.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p4()
        End If
        If MetroTextBox5.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p5()
        End If
        If MetroTextBox6.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p6()
        End If
        If MetroTextBox7.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p7()
        End If
        If MetroTextBox8.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p8()
        End If
        If MetroTextBox9.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p9()
        End If
        If MetroTextBox10.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p10()
        End If
        If MetroTextBox11.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p11()
        End If
        If MetroTextBox12.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p12()
        End If
        If MetroTextBox13.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p13()
        End If
        If MetroTextBox14.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p14()
        End If
        If MetroTextBox15.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p15()
        End If
        If MetroTextBox16.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p16()
        End If
        If MetroTextBox17.Text = LabelJam.Text Then
            LabelJam.ForeColor = Color.Red
            p17()
        End If
    End Sub

    ''' <summary>
    ''' Saves the timetable shown in MetroComboBox1 as TypeBell.Posisi. The update has no WHERE
    ''' clause, so every row of TypeBell gets the same value. The combo's text is read at the moment
    ''' of the call, so this belongs after the selection has changed.
    ''' </summary>
    Public Sub ChangeStartIn()
        Call koneksi()
        cmd = New OleDbCommand("update TypeBell set Posisi=?", conn)
        ' OleDb binds ? markers by position, not by parameter name, so the name here is only a
        ' label.
        cmd.Parameters.AddWithValue("@Posisi", MetroComboBox1.Text)
        cmd.ExecuteNonQuery()
        conn.Close()
    End Sub

    ''' <summary>
    ''' A timetable chosen by hand or by StartIn shows its times and captions and is kept for the next
    ''' start.
    ''' </summary>
    Private Sub MetroComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetroComboBox1.SelectedIndexChanged
        ' Also runs for selections made in code, such as the one HariOtomatis makes, so each of
        ' those selections rewrites TypeBell too.
        TampilkanJadwal()
        TampilkanLabel()
        ChangeStartIn()
    End Sub

    ''' <summary>
    ''' Writes the seventeen time boxes into j1 to j17 of the chosen timetable's table.
    ''' </summary>
    Private Sub ButtonSimpan_Click(sender As Object, e As EventArgs) Handles ButtonSimpan.Click
        Call koneksi()
        ' The timetable's name becomes the table name inside brackets, and removing any "]" keeps
        ' the name from ending the bracket early. With no WHERE clause, every row of that table
        ' takes the seventeen times.
        cmd = New OleDbCommand("update [" & MetroComboBox1.Text.Replace("]", "") & "] set j1=?, j2=?, j3=?, j4=?, j5=?, j6=?, j7=?, j8=?, j9=?, j10=?, j11=?, j12=?, j13=?, j14=?, j15=?, j16=?, j17=?", conn)
        ' Parameters are bound by position, so these seventeen calls must stay in j1 to j17 order
        ' to line up with the ? markers, whatever their names. Each value is stored as the box's
        ' raw text, with no format check.
        cmd.Parameters.AddWithValue("@j1", MetroTextBox1.Text)
        cmd.Parameters.AddWithValue("@j2", MetroTextBox2.Text)
        cmd.Parameters.AddWithValue("@j3", MetroTextBox3.Text)
        cmd.Parameters.AddWithValue("@j4", MetroTextBox4.Text)
        cmd.Parameters.AddWithValue("@j5", MetroTextBox5.Text)
        cmd.Parameters.AddWithValue("@j6", MetroTextBox6.Text)
        cmd.Parameters.AddWithValue("@j7", MetroTextBox7.Text)
        cmd.Parameters.AddWithValue("@j8", MetroTextBox8.Text)
        cmd.Parameters.AddWithValue("@j9", MetroTextBox9.Text)
        cmd.Parameters.AddWithValue("@j10", MetroTextBox10.Text)
        cmd.Parameters.AddWithValue("@j11", MetroTextBox11.Text)
        cmd.Parameters.AddWithValue("@j12", MetroTextBox12.Text)
        cmd.Parameters.AddWithValue("@j13", MetroTextBox13.Text)
        cmd.Parameters.AddWithValue("@j14", MetroTextBox14.Text)
        cmd.Parameters.AddWithValue("@j15", MetroTextBox15.Text)
        cmd.Parameters.AddWithValue("@j16", MetroTextBox16.Text)
        cmd.Parameters.AddWithValue("@j17", MetroTextBox17.Text)
        cmd.ExecuteNonQuery()
        conn.Close()
        MetroMessageBox.Show(Me, "Waktu bel " & MetroComboBox1.Text & " disimpan.", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
    End Sub

    ''' <summary>
    ''' Stores the tick in TypeBell.AutoDay; while it is ticked the timetable follows the weekday.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        Call koneksi()
        ' AutoDay is stored as the strings "Yes" and "No", not as a boolean, so anything reading
        ' it must compare against those exact words. As in ChangeStartIn, there is no WHERE
        ' clause, so every TypeBell row is set.
        cmd = New OleDbCommand("update TypeBell set AutoDay=?", conn)
        cmd.Parameters.AddWithValue("@AutoDay", If(CheckBox1.Checked, "Yes", "No"))
        cmd.ExecuteNonQuery()
        conn.Close()
        ' Only ticking acts at once, by selecting today's timetable. Unticking keeps whatever
        ' timetable is shown.
        If CheckBox1.Checked Then HariOtomatis()
    End Sub

    ''' <summary>
    ''' Chooses today's timetable of the normal week, unless it is already chosen.
    ''' </summary>
    Sub HariOtomatis()
        Dim hari As String
        ' Today is the local date. Tuesday, Wednesday and Thursday all fall to Case Else and share
        ' one timetable, and the other four days each get their own. The chosen string becomes the
        ' timetable name used in table names: a Friday yields "Jumat", so p1 then reads "[Nada
        ' Jumat]".
        Select Case Today.DayOfWeek
            Case DayOfWeek.Monday
                hari = "Senin"
            Case DayOfWeek.Friday
                hari = "Jumat"
            Case DayOfWeek.Saturday
                hari = "Sabtu"
            Case DayOfWeek.Sunday
                hari = "Minggu"
            Case Else
                hari = "Selasa s/d Kamis"
        End Select
        ' When the text does change, the new selection runs MetroComboBox1_SelectedIndexChanged,
        ' which redisplays the timetable and stores it as Posisi.
        If MetroComboBox1.Text <> hari Then MetroComboBox1.Text = hari
    End Sub
    ''' <summary>
    ''' Lets the user pick a .wav file and stores its full path as the tone of slot 1, in column j1
    ''' of the table "Nada " plus the timetable name. Every browse button follows this pattern, with
    ''' button 2k−1 writing column jk; for example, MetroButton13 writes j7. The handlers are not in
    ''' slot order in this file, so the column in each SQL string is what counts.
    ''' </summary>
    Private Sub MetroButton1_Click(sender As Object, e As EventArgs) Handles MetroButton1.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        ' The dialog only starts in this folder. A .wav from anywhere can be chosen, and its
        ' absolute path is what gets stored, so moving the file later makes p1 fail for this slot.
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        ' Cancelling the dialog leaves the database untouched.
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            ' There is no WHERE clause, so every row of the tone table gets this path, though p1
            ' only ever reads the first row.
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j1=?", conn)
            ' The parameter name does not matter, because OleDb fills the single ? by position.
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            ' The message rebuilds the name from the file name without its extension plus ".wav",
            ' and names the slot by its caption in Label1.
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label1.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for slot 2: column j2, caption Label2.
    ''' </summary>
    Private Sub MetroButton3_Click(sender As Object, e As EventArgs) Handles MetroButton3.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j2=?", conn)
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label2.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for slot 3: column j3, caption Label3.
    ''' </summary>
    Private Sub MetroButton5_Click(sender As Object, e As EventArgs) Handles MetroButton5.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j3=?", conn)
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label3.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for slot 4: column j4, caption Label4.
    ''' </summary>
    Private Sub MetroButton7_Click(sender As Object, e As EventArgs) Handles MetroButton7.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j4=?", conn)
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label4.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for slot 6: column j6, caption Label6. It sits before the slot 5 handler in this
    ''' file.
    ''' </summary>
    Private Sub MetroButton11_Click(sender As Object, e As EventArgs) Handles MetroButton11.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j6=?", conn)
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label6.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for slot 5: column j5, caption Label5.
    ''' </summary>
    Private Sub MetroButton9_Click(sender As Object, e As EventArgs) Handles MetroButton9.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j5=?", conn)
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label5.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for slot 7: column j7, caption Label7.
    ''' </summary>
    Private Sub MetroButton13_Click(sender As Object, e As EventArgs) Handles MetroButton13.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j7=?", conn)
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label7.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for slot 8: column j8, caption Label8.
    ''' </summary>
    Private Sub MetroButton15_Click(sender As Object, e As EventArgs) Handles MetroButton15.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j8=?", conn)
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label8.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for slot 11: column j11, caption Label11. It is placed ahead of the handlers for
    ''' slots 9 and 10.
    ''' </summary>
    Private Sub MetroButton21_Click(sender As Object, e As EventArgs) Handles MetroButton21.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j11=?", conn)
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label11.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for slot 9: column j9, caption Label9.
    ''' </summary>
    Private Sub MetroButton17_Click(sender As Object, e As EventArgs) Handles MetroButton17.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j9=?", conn)
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label9.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for slot 10: column j10, caption Label10.
    ''' </summary>
    Private Sub MetroButton19_Click(sender As Object, e As EventArgs) Handles MetroButton19.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j10=?", conn)
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label10.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for slot 12: column j12, caption Label12.
    ''' </summary>
    Private Sub MetroButton23_Click(sender As Object, e As EventArgs) Handles MetroButton23.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j12=?", conn)
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label12.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for slot 13: column j13, caption Label13.
    ''' </summary>
    Private Sub MetroButton25_Click(sender As Object, e As EventArgs) Handles MetroButton25.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j13=?", conn)
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label13.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for slot 14: column j14, caption Label14.
    ''' </summary>
    Private Sub MetroButton27_Click(sender As Object, e As EventArgs) Handles MetroButton27.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j14=?", conn)
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label14.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for slot 15: column j15, caption Label15.
    ''' </summary>
    Private Sub MetroButton29_Click(sender As Object, e As EventArgs) Handles MetroButton29.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j15=?", conn)
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label15.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for slot 16: column j16, caption Label16.
    ''' </summary>
    Private Sub MetroButton31_Click(sender As Object, e As EventArgs) Handles MetroButton31.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j16=?", conn)
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label16.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for the last slot, 17: column j17, caption Label17.
    ''' </summary>
    Private Sub MetroButton33_Click(sender As Object, e As EventArgs) Handles MetroButton33.Click
        Call koneksi()
        Dim browse As OpenFileDialog = New OpenFileDialog
        browse.InitialDirectory = "C:\Bell Sekolah\Sound"
        browse.Filter = "Audio|*.wav"
        If browse.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call koneksi()
            cmd = New OleDbCommand("update [Nada " & MetroComboBox1.Text & "] set j17=?", conn)
            cmd.Parameters.AddWithValue("@Nada", browse.FileName)
            cmd.ExecuteNonQuery()
            conn.Close()
            MetroMessageBox.Show(Me, System.IO.Path.GetFileNameWithoutExtension(browse.FileName) & ".wav disetel sebagai nada " & Label17.Text & ".", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Question)
            browse.Reset()
        End If
    End Sub

    ''' <summary>
    ''' Rings slot 1. It reads the first row of the current timetable's tone table, shows a balloon
    ''' with the Label1 caption using a 3000 ms timeout, and plays the path stored in column j1.
    ''' LabelJam_TextChanged calls it when the label equals box 1, and MetroButton2 calls it for a
    ''' manual test.
    ''' </summary>
    Sub p1()
        Call koneksi()
        ' The handler is set after koneksi, so only failures from here on reach label a. A missing
        ' "Nada ..." table, a null j1, or a path that cannot be played as wave audio all end in
        ' the error message, with conn closed.
        On Error GoTo a
        Dim strSql As String
        strSql = " select * from [Nada " & MetroComboBox1.Text & "]"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader
        ' Only the first row is read. HasRows tells whether the query returned any row at all, so
        ' an empty tone table takes the Else branch and exits silently, with no balloon and no
        ' sound.
        dr.Read()
        If dr.HasRows Then
            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label1.Text, ToolTipIcon.Info)
            ' My.Computer.Audio.Play plays in the background by default, so this call returns
            ' before the tone finishes.
            My.Computer.Audio.Play(dr.Item("j1"))
            conn.Close()
        Else
            conn.Close()
            Exit Sub
        End If
        ' Keeps the success path from falling through into the error block below.
        Exit Sub
a:
        conn.Close()
        MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    ''' <summary>
    ''' A manual test of slot 1 that uses the same routine as the timed ring.
    ''' </summary>
    Private Sub MetroButton2_Click(sender As Object, e As EventArgs) Handles MetroButton2.Click
        p1()
    End Sub

    ''' <summary>
    ''' Same as p1 for slot 2, with caption Label2 and column j2. Its error handling and its silent
    ''' exit on an empty tone table are the same as in p1.
    ''' </summary>
    Sub p2()
        Call koneksi()
        On Error GoTo a
        Dim strSql As String
        strSql = " select * from [Nada " & MetroComboBox1.Text & "]"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then
            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label2.Text, ToolTipIcon.Info)
            My.Computer.Audio.Play(dr.Item("j2"))
            conn.Close()
        Else
            conn.Close()
            Exit Sub
        End If
        Exit Sub
a:
        conn.Close()
        MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

End Class
