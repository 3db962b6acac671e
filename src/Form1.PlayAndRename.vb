' Plays a bell tune on demand and lets the user edit the texts shown for each bell. Each period
' button's Click handler calls one pN routine. That routine opens the shared connection through
' koneksi and selects from the table named "Nada " plus the combo box text. It then reads the
' first row, shows a tray balloon with LabelN's text and plays the sound location stored in column
' jN. A runtime error after its On Error line closes the connection and shows a warning, while
' clicking a label loads Form2 with that label's text and a key from "L1" to "L17" and shows it
' modally.
Imports System.Data.OleDb

Imports System.Media
Partial Public Class Form1
    Inherits MetroFramework.Forms.MetroForm

    ''' <summary>
    ''' Label1 to Label17 hold the texts that the pN routines put in the balloon (LabelN for pN) and
    ''' that the LabelN_Click handlers hand to Form2 for editing.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Tray icon whose ShowBalloonTip announces each bell just before its sound starts.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its Text selects the tune table for every pN call and also appears in Form2's title; text
    ''' "X1" makes the routines query [Nada X1].
    ''' </summary>
    Friend WithEvents MetroComboBox1 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroTextBox1 As MetroFramework.Controls.MetroTextBox


    'Jam 1
    Private Sub MetroButton4_Click(sender As Object, e As EventArgs) Handles MetroButton4.Click
        p2()
    End Sub


    'Jam2
    Private Sub MetroButton6_Click(sender As Object, e As EventArgs) Handles MetroButton6.Click
        p3()
    End Sub
    ''' <summary>
    ''' Plays column j3 and announces it with Label3. Every later pN repeats these exact steps with
    ''' its own N, so a change to the query or the error path must be made in each copy.
    ''' </summary>
    Sub p3()
        ' koneksi runs before On Error is set, so an error raised inside it is not routed to tmpl2
        ' and goes back to the caller instead.
        Call koneksi()
        On Error GoTo tmpl2
        Dim strSql As String
        ' Closing brackets are removed so the combo text cannot end the bracketed table name
        ' early; text "A]B" gives " select * from [Nada AB]". The leading space does not affect
        ' the query.
        strSql = " select * from [Nada " + MetroComboBox1.Text.Replace("]", "") + "]"
        cmd = New OleDbCommand(strSql, conn)
        ' If no table with that name exists, ExecuteReader raises an error and control jumps to
        ' tmpl2, which is how a missing tune table produces the warning box.
        dr = cmd.ExecuteReader
        ' Only the first row is used. Read's return value is ignored and HasRows is tested
        ' instead, so an empty table ends quietly with no balloon, no sound and no message.
        dr.Read()
        If dr.HasRows Then
            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label3.Text, ToolTipIcon.Info)
            ' dr("j3") is an Object converted to the location string that Audio.Play takes; a
            ' DBNull value or a failing play raises an error that lands in tmpl2. With one
            ' argument, Play runs in the background, so the routine goes on to close the
            ' connection while the tune plays.
            My.Computer.Audio.Play(dr("j3"))
        End If
        ' The close comes after dr("j3") is read, because the reader needs its connection open
        ' to return the value. Closing the connection also closes the reader, on every way out.
        conn.Close()
        ' Keeps the success path from falling through into the error block.
        Exit Sub
tmpl2:
        ' The error path closes the connection as well, so both ways out of the routine leave it
        ' closed.
        conn.Close()
        MetroFramework.MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub


    'Jam 3
    Private Sub MetroButton8_Click(sender As Object, e As EventArgs) Handles MetroButton8.Click
        p4()
    End Sub
    ''' <summary>
    ''' Same steps as p3, paired with Label4 and column j4.
    ''' </summary>
    Sub p4()
        Call koneksi()
        On Error GoTo tmpl2
        Dim strSql As String
        strSql = " select * from [Nada " + MetroComboBox1.Text.Replace("]", "") + "]"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then

            ' The balloon stays 3000 ms and shows whatever text Label4 holds at this moment, so a
            ' label edited earlier is announced with its new text.
            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label4.Text, ToolTipIcon.Info)
            My.Computer.Audio.Play(dr("j4"))
        End If
        conn.Close()
        Exit Sub
tmpl2:
        conn.Close()
        MetroFramework.MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    'Jam 4
    Private Sub MetroButton10_Click(sender As Object, e As EventArgs) Handles MetroButton10.Click
        p5()
    End Sub
    ''' <summary>
    ''' Same steps as p3 for Label5 and column j5; the balloon and the sound both depend on the
    ''' table having at least one row.
    ''' </summary>
    Sub p5()
        Call koneksi()
        On Error GoTo tmpl2
        Dim strSql As String
        strSql = " select * from [Nada " + MetroComboBox1.Text.Replace("]", "") + "]"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then

            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label5.Text, ToolTipIcon.Info)
            My.Computer.Audio.Play(dr("j5"))
        End If
        conn.Close()
        Exit Sub
tmpl2:
        conn.Close()
        MetroFramework.MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    'Jam 5
    Private Sub MetroButton12_Click(sender As Object, e As EventArgs) Handles MetroButton12.Click
        p6()
    End Sub
    ''' <summary>
    ''' Same steps as p3 for Label6 and column j6. The table is resolved again from the combo text
    ''' on each call, so switching the combo between clicks changes which table's j6 is played.
    ''' </summary>
    Sub p6()
        Call koneksi()
        On Error GoTo tmpl2
        Dim strSql As String
        strSql = " select * from [Nada " + MetroComboBox1.Text.Replace("]", "") + "]"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then

            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label6.Text, ToolTipIcon.Info)
            My.Computer.Audio.Play(dr("j6"))
        End If
        conn.Close()
        Exit Sub
tmpl2:
        conn.Close()
        MetroFramework.MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    'Jam 6
    Private Sub MetroButton14_Click(sender As Object, e As EventArgs) Handles MetroButton14.Click
        p7()
    End Sub
    ''' <summary>
    ''' Same steps as p3 for Label7 and column j7. The label tmpl2 is local to each procedure, so
    ''' reusing the name in every pN causes no clash.
    ''' </summary>
    Sub p7()
        Call koneksi()
        On Error GoTo tmpl2
        Dim strSql As String
        strSql = " select * from [Nada " + MetroComboBox1.Text.Replace("]", "") + "]"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then

            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label7.Text, ToolTipIcon.Info)
            My.Computer.Audio.Play(dr("j7"))
        End If
        conn.Close()
        Exit Sub
tmpl2:
        conn.Close()
        MetroFramework.MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    'Jam 7
    Private Sub MetroButton16_Click(sender As Object, e As EventArgs) Handles MetroButton16.Click
        p8()
    End Sub
    ''' <summary>
    ''' Same steps as p3 for Label8 and column j8. cmd and dr are shared fields, so each call
    ''' replaces the command and reader left by the previous one.
    ''' </summary>
    Sub p8()
        Call koneksi()
        On Error GoTo tmpl2
        Dim strSql As String
        strSql = " select * from [Nada " + MetroComboBox1.Text.Replace("]", "") + "]"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then

            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label8.Text, ToolTipIcon.Info)
            My.Computer.Audio.Play(dr("j8"))
        End If
        conn.Close()
        Exit Sub
tmpl2:
        conn.Close()
        MetroFramework.MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    'Jam 8
    Private Sub MetroButton18_Click(sender As Object, e As EventArgs) Handles MetroButton18.Click
        p9()
    End Sub
    ''' <summary>
    ''' Same steps as p3 for Label9 and column j9. If the table lacks a j9 column, reading dr("j9")
    ''' raises an error and the user sees the warning box.
    ''' </summary>
    Sub p9()
        Call koneksi()
        On Error GoTo tmpl2
        Dim strSql As String
        strSql = " select * from [Nada " + MetroComboBox1.Text.Replace("]", "") + "]"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then

            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label9.Text, ToolTipIcon.Info)
            My.Computer.Audio.Play(dr("j9"))
        End If
        conn.Close()
        Exit Sub
tmpl2:
        conn.Close()
        MetroFramework.MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    'Jam 9
    Private Sub MetroButton22_Click(sender As Object, e As EventArgs) Handles MetroButton22.Click
        p11()
    End Sub
    ''' <summary>
    ''' Same steps as p3, paired with Label10 and column j10.
    ''' </summary>
    Sub p10()
        Call koneksi()
        On Error GoTo tmpl2
        Dim strSql As String
        strSql = " select * from [Nada " + MetroComboBox1.Text.Replace("]", "") + "]"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then

            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label10.Text, ToolTipIcon.Info)
            My.Computer.Audio.Play(dr("j10"))
        End If
        conn.Close()
        Exit Sub
tmpl2:
        conn.Close()
        MetroFramework.MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    'Jam 10
    Private Sub MetroButton20_Click(sender As Object, e As EventArgs) Handles MetroButton20.Click
        p10()
    End Sub
    ''' <summary>
    ''' Same steps as p3, paired with Label11 and column j11.
    ''' </summary>
    Sub p11()
        Call koneksi()
        On Error GoTo tmpl2
        Dim strSql As String
        strSql = " select * from [Nada " + MetroComboBox1.Text.Replace("]", "") + "]"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then

            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label11.Text, ToolTipIcon.Info)
            My.Computer.Audio.Play(dr("j11"))
        End If
        conn.Close()
        Exit Sub
tmpl2:
        conn.Close()
        MetroFramework.MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    'Jam 11
    Private Sub MetroButton24_Click(sender As Object, e As EventArgs) Handles MetroButton24.Click
        p12()
    End Sub
    ''' <summary>
    ''' Same steps as p3 for Label12 and column j12; the balloon is shown before Play, so it still
    ''' appears when playing then fails and the warning follows.
    ''' </summary>
    Sub p12()
        Call koneksi()
        On Error GoTo tmpl2
        Dim strSql As String
        strSql = " select * from [Nada " + MetroComboBox1.Text.Replace("]", "") + "]"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then

            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label12.Text, ToolTipIcon.Info)
            My.Computer.Audio.Play(dr("j12"))
        End If
        conn.Close()
        Exit Sub
tmpl2:
        conn.Close()
        MetroFramework.MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    'Jam 12
    Private Sub MetroButton26_Click(sender As Object, e As EventArgs) Handles MetroButton26.Click
        p13()
    End Sub
    ''' <summary>
    ''' Same steps as p3 for Label13 and column j13; only the first row's j13 value is ever played,
    ''' whatever other rows the table holds.
    ''' </summary>
    Sub p13()
        Call koneksi()
        On Error GoTo tmpl2
        Dim strSql As String
        strSql = " select * from [Nada " + MetroComboBox1.Text.Replace("]", "") + "]"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then

            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label13.Text, ToolTipIcon.Info)
            My.Computer.Audio.Play(dr("j13"))
        End If
        conn.Close()
        Exit Sub
tmpl2:
        conn.Close()
        MetroFramework.MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    'Jam 13
    Private Sub MetroButton28_Click(sender As Object, e As EventArgs) Handles MetroButton28.Click
        p14()
    End Sub
    ''' <summary>
    ''' Same steps as p3 for Label14 and column j14; an error anywhere after the On Error line,
    ''' including the balloon call, ends in the same warning box.
    ''' </summary>
    Sub p14()
        Call koneksi()
        On Error GoTo tmpl2
        Dim strSql As String
        strSql = " select * from [Nada " + MetroComboBox1.Text.Replace("]", "") + "]"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then

            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label14.Text, ToolTipIcon.Info)
            My.Computer.Audio.Play(dr("j14"))
        End If
        conn.Close()
        Exit Sub
tmpl2:
        conn.Close()
        MetroFramework.MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub


    'Jam 14
    Private Sub MetroButton30_Click(sender As Object, e As EventArgs) Handles MetroButton30.Click
        p15()
    End Sub
    ''' <summary>
    ''' Same steps as p3 for Label15 and column j15; the warning box is owned by this form, so it is
    ''' centred on and blocks Form1 until dismissed.
    ''' </summary>
    Sub p15()
        Call koneksi()
        On Error GoTo tmpl2
        Dim strSql As String
        strSql = " select * from [Nada " + MetroComboBox1.Text.Replace("]", "") + "]"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then

            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label15.Text, ToolTipIcon.Info)
            My.Computer.Audio.Play(dr("j15"))
        End If
        conn.Close()
        Exit Sub
tmpl2:
        conn.Close()
        MetroFramework.MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub


    'Jam 15
    Private Sub MetroButton32_Click(sender As Object, e As EventArgs) Handles MetroButton32.Click
        p16()
    End Sub
    ''' <summary>
    ''' Same steps as p3 for Label16 and column j16; the query runs on the connection that koneksi
    ''' prepared at the start of this call.
    ''' </summary>
    Sub p16()
        Call koneksi()
        On Error GoTo tmpl2
        Dim strSql As String
        strSql = " select * from [Nada " + MetroComboBox1.Text.Replace("]", "") + "]"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then

            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label16.Text, ToolTipIcon.Info)
            My.Computer.Audio.Play(dr("j16"))
        End If
        conn.Close()
        Exit Sub
tmpl2:
        conn.Close()
        MetroFramework.MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    'Jam 16
    Private Sub MetroButton34_Click(sender As Object, e As EventArgs) Handles MetroButton34.Click
        p17()
    End Sub
    ''' <summary>
    ''' Same steps as p3 for Label17 and column j17, the last slot in the series.
    ''' </summary>
    Sub p17()
        Call koneksi()
        On Error GoTo tmpl2
        Dim strSql As String
        strSql = " select * from [Nada " + MetroComboBox1.Text.Replace("]", "") + "]"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows Then

            NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bell : " & Label17.Text, ToolTipIcon.Info)
            My.Computer.Audio.Play(dr("j17"))
        End If
        conn.Close()
        Exit Sub
tmpl2:
        conn.Close()
        MetroFramework.MetroMessageBox.Show(Me, "Tidak dapat menemukan Nada Bell", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    ''' <summary>
    ''' Opens Form2 as an editor for Label1's text. Form2 is used through its default instance, so
    ''' every label handler fills and shows the same form object and overwrites what the previous
    ''' click set.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' The title wraps the label text in two single quotes on each side; label text "Masuk"
        ' with combo text "X1" gives: Ubah teks ''Masuk'' ( X1 ).
        Form2.Text = "Ubah teks " & "''" & Label1.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        ' Form2.Label1 receives the key of the clicked label, "L1" here. Each label handler passes
        ' its own key, up to "L17".
        Form2.Label1.Text = "L1"
        Form2.MetroTextBox1.Text = Label1.Text
        ' The text is selected before ShowDialog because that call does not return until Form2 is
        ' closed.
        Form2.MetroTextBox1.SelectAll()
        ' Modal: this handler, and input to Form1, wait here until Form2 is closed.
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as Label1_Click for Label2, with key "L2".
    ''' </summary>
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Form2.Text = "Ubah teks " & "''" & Label2.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        Form2.Label1.Text = "L2"
        Form2.MetroTextBox1.Text = Label2.Text
        Form2.MetroTextBox1.SelectAll()
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as Label1_Click for Label3, with key "L3"; Label3's text is also what p3 shows in its
    ''' balloon.
    ''' </summary>
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Form2.Text = "Ubah teks " & "''" & Label3.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        Form2.Label1.Text = "L3"
        Form2.MetroTextBox1.Text = Label3.Text
        Form2.MetroTextBox1.SelectAll()
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as Label1_Click for Label4, with key "L4".
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Form2.Text = "Ubah teks " & "''" & Label4.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        Form2.Label1.Text = "L4"
        Form2.MetroTextBox1.Text = Label4.Text
        Form2.MetroTextBox1.SelectAll()
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as Label1_Click for Label5, with key "L5".
    ''' </summary>
    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        Form2.Text = "Ubah teks " & "''" & Label5.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        Form2.Label1.Text = "L5"
        Form2.MetroTextBox1.Text = Label5.Text
        Form2.MetroTextBox1.SelectAll()
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as Label1_Click for Label6, with key "L6".
    ''' </summary>
    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        Form2.Text = "Ubah teks " & "''" & Label6.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        Form2.Label1.Text = "L6"
        Form2.MetroTextBox1.Text = Label6.Text
        Form2.MetroTextBox1.SelectAll()
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as Label1_Click for Label7, with key "L7".
    ''' </summary>
    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Form2.Text = "Ubah teks " & "''" & Label7.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        Form2.Label1.Text = "L7"
        Form2.MetroTextBox1.Text = Label7.Text
        Form2.MetroTextBox1.SelectAll()
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as Label1_Click for Label8, with key "L8".
    ''' </summary>
    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        Form2.Text = "Ubah teks " & "''" & Label8.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        Form2.Label1.Text = "L8"
        Form2.MetroTextBox1.Text = Label8.Text
        Form2.MetroTextBox1.SelectAll()
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as Label1_Click for Label9, with key "L9".
    ''' </summary>
    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        Form2.Text = "Ubah teks " & "''" & Label9.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        Form2.Label1.Text = "L9"
        Form2.MetroTextBox1.Text = Label9.Text
        Form2.MetroTextBox1.SelectAll()
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as Label1_Click for Label10, with key "L10".
    ''' </summary>
    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click
        Form2.Text = "Ubah teks " & "''" & Label10.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        Form2.Label1.Text = "L10"
        Form2.MetroTextBox1.Text = Label10.Text
        Form2.MetroTextBox1.SelectAll()
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as Label1_Click for Label11, with key "L11".
    ''' </summary>
    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        Form2.Text = "Ubah teks " & "''" & Label11.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        Form2.Label1.Text = "L11"
        Form2.MetroTextBox1.Text = Label11.Text
        Form2.MetroTextBox1.SelectAll()
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as Label1_Click for Label12, with key "L12".
    ''' </summary>
    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        Form2.Text = "Ubah teks " & "''" & Label12.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        Form2.Label1.Text = "L12"
        Form2.MetroTextBox1.Text = Label12.Text
        Form2.MetroTextBox1.SelectAll()
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as Label1_Click for Label13, with key "L13".
    ''' </summary>
    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        Form2.Text = "Ubah teks " & "''" & Label13.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        Form2.Label1.Text = "L13"
        Form2.MetroTextBox1.Text = Label13.Text
        Form2.MetroTextBox1.SelectAll()
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as Label1_Click for Label14, with key "L14".
    ''' </summary>
    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click
        Form2.Text = "Ubah teks " & "''" & Label14.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        Form2.Label1.Text = "L14"
        Form2.MetroTextBox1.Text = Label14.Text
        Form2.MetroTextBox1.SelectAll()
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as Label1_Click for Label15, with key "L15".
    ''' </summary>
    Private Sub Label15_Click(sender As Object, e As EventArgs) Handles Label15.Click
        Form2.Text = "Ubah teks " & "''" & Label15.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        Form2.Label1.Text = "L15"
        Form2.MetroTextBox1.Text = Label15.Text
        Form2.MetroTextBox1.SelectAll()
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as Label1_Click for Label16, with key "L16".
    ''' </summary>
    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click
        Form2.Text = "Ubah teks " & "''" & Label16.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        Form2.Label1.Text = "L16"
        Form2.MetroTextBox1.Text = Label16.Text
        Form2.MetroTextBox1.SelectAll()
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as Label1_Click for Label17, with key "L17".
    ''' </summary>
    Private Sub Label17_Click(sender As Object, e As EventArgs) Handles Label17.Click
        Form2.Text = "Ubah teks " & "''" & Label17.Text & "''" & " ( " & MetroComboBox1.Text & " )"
        ' The key is set on every click because Form2 is reused, so it would otherwise keep the
        ' key from the previous label.
        Form2.Label1.Text = "L17"
        Form2.MetroTextBox1.Text = Label17.Text
        Form2.MetroTextBox1.SelectAll()
        Form2.ShowDialog()
    End Sub
End Class
