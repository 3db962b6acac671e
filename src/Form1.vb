' Drives a school-bell timetable screen: the name in MetroComboBox1 picks a table whose first row
' fills 17 time boxes, and a matching "Label <name>" table whose first row fills 17 caption
' labels. On load, StartIn restores the saved timetable name and the automatic-day flag from
' TypeBell, then tooltips are attached and focus goes to the combo box. Each query first calls
' koneksi and then reuses the shared conn, cmd and dr fields. Closing the window only hides it, so
' the form and Timer1 stay alive, and each tick refreshes the clock label.
Imports System.Data.OleDb
Partial Public Class Form1
    Inherits MetroFramework.Forms.MetroForm

    ''' <summary>
    ''' MetroTextBox10 to MetroTextBox17 hold schedule slots 10 to 17 and are filled by
    ''' TampilkanJadwal from columns j10 to j17.
    ''' </summary>
    Friend WithEvents MetroTextBox10 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox11 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox12 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox13 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox14 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox15 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox16 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox17 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTabControl1 As MetroFramework.Controls.MetroTabControl
    Friend WithEvents MetroTabPage1 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents MetroTabPage2 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents MetroButton1 As MetroFramework.Controls.MetroButton
    ''' <summary>
    ''' These labels get their tooltips in Form1_Load; LabelBantuan's tooltip states the HH:MM:SS
    ''' format that the schedule boxes must follow.
    ''' </summary>
    Friend WithEvents LabelVersi As System.Windows.Forms.Label
    Friend WithEvents LabelBantuan As System.Windows.Forms.Label
    Friend WithEvents LabelCR As System.Windows.Forms.Label
    Friend WithEvents KetBin As System.Windows.Forms.Label
    Friend WithEvents Hari As MetroFramework.Controls.MetroLabel
    Friend WithEvents TentangII As System.Windows.Forms.Label
    Friend WithEvents LabelCRI As System.Windows.Forms.Label
    Friend WithEvents TentangI As System.Windows.Forms.Label
    Friend WithEvents DIY As System.Windows.Forms.Label
    Friend WithEvents LabelLaporkanBug As System.Windows.Forms.Label

    ''' <summary>
    ''' Loads one timetable into the 17 time boxes, where column jN goes to MetroTextBoxN.
    ''' </summary>
    Sub TampilkanJadwal()
        koneksi()
        Dim strSql As String
        Try
            ' Removing "]" keeps the whole name inside one bracketed identifier, so a combo text
            ' of "KBM ]Normal" queries [KBM Normal], and names with spaces still work.
            strSql = " select * from [" & MetroComboBox1.Text.Replace("]", "") & "]"
            cmd = New OleDbCommand(strSql, conn)
            dr = cmd.ExecuteReader()
            dr.Read()

            ' HasRows is False for an empty table, and then every box keeps its old text; when
            ' there are rows, only the first one is used.
            If dr.HasRows Then
                MetroTextBox1.Text = dr.Item("j1")
                MetroTextBox2.Text = dr.Item("j2")
                MetroTextBox3.Text = dr.Item("j3")
                MetroTextBox4.Text = dr.Item("j4")
                MetroTextBox5.Text = dr.Item("j5")
                MetroTextBox6.Text = dr.Item("j6")
                MetroTextBox7.Text = dr.Item("j7")
                MetroTextBox8.Text = dr.Item("j8")
                MetroTextBox9.Text = dr.Item("j9")
                MetroTextBox10.Text = dr.Item("j10")
                MetroTextBox11.Text = dr.Item("j11")
                MetroTextBox12.Text = dr.Item("j12")
                MetroTextBox13.Text = dr.Item("j13")
                MetroTextBox14.Text = dr.Item("j14")
                MetroTextBox15.Text = dr.Item("j15")
                MetroTextBox16.Text = dr.Item("j16")
                MetroTextBox17.Text = dr.Item("j17")
            End If
        Finally
            ' Closes the connection on success and on error alike; having no Catch means any query
            ' error still reaches the caller.
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors TampilkanJadwal for the slot captions, sending column lN to LabelN.
    ''' </summary>
    Sub TampilkanLabel()
        koneksi()
        Dim strSql As String
        Try
            ' The table name is the timetable name with a "Label " prefix, so a combo text of
            ' "Normal" reads [Label Normal].
            strSql = " select * from [Label " & MetroComboBox1.Text.Replace("]", "") & "]"
            cmd = New OleDbCommand(strSql, conn)
            dr = cmd.ExecuteReader()
            dr.Read()

            If dr.HasRows Then
                Label1.Text = dr.Item("l1")
                Label2.Text = dr.Item("l2")
                Label3.Text = dr.Item("l3")
                Label4.Text = dr.Item("l4")
                Label5.Text = dr.Item("l5")
                Label6.Text = dr.Item("l6")
                Label7.Text = dr.Item("l7")
                Label8.Text = dr.Item("l8")
                Label9.Text = dr.Item("l9")
                Label10.Text = dr.Item("l10")
                Label11.Text = dr.Item("l11")
                Label12.Text = dr.Item("l12")
                Label13.Text = dr.Item("l13")
                Label14.Text = dr.Item("l14")
                Label15.Text = dr.Item("l15")
                Label16.Text = dr.Item("l16")
                Label17.Text = dr.Item("l17")
            End If
        Finally
            conn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Restores startup state from the first row of TypeBell: first the saved timetable name, then
    ''' the automatic-day option.
    ''' </summary>
    Sub StartIn()
        koneksi()
        Dim strSqlI As String
        strSqlI = " select * from TypeBell"
        cmd = New OleDbCommand(strSqlI, conn)
        dr = cmd.ExecuteReader()
        dr.Read()

        If dr.HasRows Then
            ' The stored Posisi value becomes the combo text, which TampilkanJadwal and
            ' TampilkanLabel later use as their table name.
            MetroComboBox1.Text = dr.Item("Posisi")
        End If


        ' Runs the same TypeBell query a second time, reusing conn, cmd and dr, so it reads the
        ' AutoDay column of that same first row.
        koneksi()
        Dim strSql As String
        strSql = " select * from TypeBell"
        cmd = New OleDbCommand(strSql, conn)
        dr = cmd.ExecuteReader()
        dr.Read()

        If dr.HasRows Then
            ' Only the exact text "Yes" ticks the box; any other value leaves CheckBox1 as it
            ' already was, because nothing here unticks it.
            If dr.Item("AutoDay") = "Yes" Then
                CheckBox1.Checked = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Shows a 3000 ms tray balloon whenever the form does finish closing.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        NotifyIcon1.ShowBalloonTip(3000, "Bel Sekolah", "Bel Dimatikan", ToolTipIcon.Warning)

    End Sub

    ''' <summary>
    ''' Each close request that reaches this handler is cancelled and the form is hidden instead, so
    ''' the timer and tray icon keep running.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Visible = False
        ' The minimize item is disabled because the window is already hidden.
        MinimizeToolStripMenuItem.Enabled = False
        e.Cancel = True

    End Sub


    ''' <summary>
    ''' StartIn runs before CekPembaruan, so the combo box and checkbox already hold their saved
    ''' values when the later steps run.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NotifyIcon1.Text = "Bel Sekolah"
        StartIn()
        CekPembaruan()

        ToolTip1.SetToolTip(LabelBantuan, "Pastikan format penulisan jam di jadwal " & vbCrLf & "menggunakan format HH:MM:SS" & vbCrLf & "dimana H adalah jam, M adalah menit dan S adalah detik")
        ' KetBin and CheckBox1 share the same tooltip, so hovering either one explains which
        ' schedules the automatic option covers.
        ToolTip1.SetToolTip(KetBin, "Fitur ini hanya berlaku untuk KBM Normal" & vbCrLf & "Untuk Matrikulasi, Romadhon atau Ujian." & vbCrLf & "Silahkan gunakan Opsi Manual")
        ToolTip1.SetToolTip(CheckBox1, "Fitur ini hanya berlaku untuk KBM Normal" & vbCrLf & "Untuk Matrikulasi, Romadhon atau Ujian." & vbCrLf & "Silahkan gunakan Opsi Manual")

        ' All 17 caption labels share one tooltip, one for each schedule slot.
        ToolTip2.SetToolTip(Label1, "klik untuk edit")
        ToolTip2.SetToolTip(Label2, "klik untuk edit")
        ToolTip2.SetToolTip(Label3, "klik untuk edit")
        ToolTip2.SetToolTip(Label4, "klik untuk edit")
        ToolTip2.SetToolTip(Label5, "klik untuk edit")
        ToolTip2.SetToolTip(Label6, "klik untuk edit")
        ToolTip2.SetToolTip(Label7, "klik untuk edit")
        ToolTip2.SetToolTip(Label8, "klik untuk edit")
        ToolTip2.SetToolTip(Label9, "klik untuk edit")
        ToolTip2.SetToolTip(Label10, "klik untuk edit")
        ToolTip2.SetToolTip(Label11, "klik untuk edit")
        ToolTip2.SetToolTip(Label12, "klik untuk edit")
        ToolTip2.SetToolTip(Label13, "klik untuk edit")
        ToolTip2.SetToolTip(Label14, "klik untuk edit")
        ToolTip2.SetToolTip(Label15, "klik untuk edit")
        ToolTip2.SetToolTip(Label16, "klik untuk edit")
        ToolTip2.SetToolTip(Label17, "klik untuk edit")

        ' The odd-numbered buttons 1 to 33 (17 of them, one for each slot) share the first button
        ' tooltip.
        ToolTip2.SetToolTip(MetroButton1, "ubah nada Bell")
        ToolTip2.SetToolTip(MetroButton3, "ubah nada Bell")
        ToolTip2.SetToolTip(MetroButton5, "ubah nada Bell")
        ToolTip2.SetToolTip(MetroButton7, "ubah nada Bell")
        ToolTip2.SetToolTip(MetroButton9, "ubah nada Bell")
        ToolTip2.SetToolTip(MetroButton11, "ubah nada Bell")
        ToolTip2.SetToolTip(MetroButton13, "ubah nada Bell")
        ToolTip2.SetToolTip(MetroButton15, "ubah nada Bell")
        ToolTip2.SetToolTip(MetroButton17, "ubah nada Bell")
        ToolTip2.SetToolTip(MetroButton19, "ubah nada Bell")
        ToolTip2.SetToolTip(MetroButton21, "ubah nada Bell")
        ToolTip2.SetToolTip(MetroButton23, "ubah nada Bell")
        ToolTip2.SetToolTip(MetroButton25, "ubah nada Bell")
        ToolTip2.SetToolTip(MetroButton27, "ubah nada Bell")
        ToolTip2.SetToolTip(MetroButton29, "ubah nada Bell")
        ToolTip2.SetToolTip(MetroButton31, "ubah nada Bell")
        ToolTip2.SetToolTip(MetroButton33, "ubah nada Bell")

        ' The even-numbered buttons 2 to 34 (17 of them, one for each slot) share the second
        ' button tooltip.
        ToolTip2.SetToolTip(MetroButton2, "putar nada Bell")
        ToolTip2.SetToolTip(MetroButton4, "putar nada Bell")
        ToolTip2.SetToolTip(MetroButton6, "putar nada Bell")
        ToolTip2.SetToolTip(MetroButton8, "putar nada Bell")
        ToolTip2.SetToolTip(MetroButton10, "putar nada Bell")
        ToolTip2.SetToolTip(MetroButton12, "putar nada Bell")
        ToolTip2.SetToolTip(MetroButton14, "putar nada Bell")
        ToolTip2.SetToolTip(MetroButton16, "putar nada Bell")
        ToolTip2.SetToolTip(MetroButton18, "putar nada Bell")
        ToolTip2.SetToolTip(MetroButton20, "putar nada Bell")
        ToolTip2.SetToolTip(MetroButton22, "putar nada Bell")
        ToolTip2.SetToolTip(MetroButton24, "putar nada Bell")
        ToolTip2.SetToolTip(MetroButton26, "putar nada Bell")
        ToolTip2.SetToolTip(MetroButton28, "putar nada Bell")
        ToolTip2.SetToolTip(MetroButton30, "putar nada Bell")
        ToolTip2.SetToolTip(MetroButton32, "putar nada Bell")
        ToolTip2.SetToolTip(MetroButton34, "putar nada Bell")

        ' LabelJam is the clock that Timer1_Tick rewrites on each tick.
        ToolTip2.SetToolTip(LabelJam, "atur jam dikomputer")
        ToolTip2.SetToolTip(LabelCR, "Kunjungi Blog Saya")
        ToolTip2.SetToolTip(LabelCRI, "Kunjungi Blog Saya")


        ToolTip2.SetToolTip(DIY, "Klik untuk download")
        ToolTip2.SetToolTip(LabelLaporkanBug, "Klik untuk mengikuti")

        ' Activate brings the form forward, and Select then puts keyboard focus on the timetable
        ' picker.
        Activate()
        MetroComboBox1.Select()

    End Sub

    ''' <summary>
    ''' The time is read fresh on each tick, so the label lags real time by at most one timer
    ''' interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' "HH" is the 24-hour clock, so 1:05:09 PM shows as 13:05:09, in the same form as the
        ' schedule times.
        ' A new day while the automatic option is ticked brings that day's timetable before its bells.
        If CheckBox1.Checked Then HariOtomatis()
        LabelJam.Text = TimeOfDay.ToString("HH:mm:ss")
    End Sub

End Class
