' Gives the main window its startup update check, input rules for the seventeen bell-time text
' boxes, help tooltips, links to outside pages and Windows tools, tray show and hide, and a
' scrolling name banner. Every box sends its KeyPress through hanyaangka, and boxes 9 to 17 also
' turn Enter into Tab, so typing moves on to the next field. The window's visibility and the
' Enabled state of the Minimize menu item change together: hiding disables Minimize, and each way
' of showing the window enables it again. Exit takes the closing handler off before calling Close,
' so those two calls must stay in that order.
Imports System.Data.OleDb
Imports System.Net.NetworkInformation
Imports Microsoft.Win32
Partial Public Class Form1
    Inherits MetroFramework.Forms.MetroForm

    ''' <summary>
    ''' Both help labels share this one tooltip. Each sets its text on MouseUp, so a label shows no
    ''' tooltip until it has been clicked once.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>Address of the release notes that UpdateInfo shows.</summary>
    Public aboutnew As String = My.Settings.UpdateServer & "aboutnew.txt"

    ''' <summary>
    ''' Run once at start: a newer revision on the update server opens UpdateInfo; a network that is
    ''' up but cannot reach the server opens restartt; with no network nothing is shown. Either is
    ''' owned by this window, so that it stays above it.
    ''' </summary>
    Sub CekPembaruan()
        ' With no network interface up, the check is skipped, so an offline machine sees neither
        ' UpdateInfo nor restartt.
        If Not NetworkInterface.GetIsNetworkAvailable() Then Exit Sub
        Try
            ' Trim drops the trailing newline a text file usually has. The test is plain
            ' inequality, not an ordering: server "1.2\r\n" against label "1.1" opens UpdateInfo,
            ' and so would server "1.0" against label "1.1".
            If New Net.WebClient().DownloadString(My.Settings.UpdateServer & "versi.txt").Trim() <> LabelVersi.Text Then
                UpdateInfo.Show(Me)
            End If
        Catch ex As Net.WebException
            ' Only a WebException, such as a DNS failure, a timeout or an HTTP error from the
            ' server, reaches this branch; other exception types are not caught here.
            restartt.Show(Me)
        End Try
    End Sub
    ''' <summary>
    ''' Turning Enter into Tab moves focus to the next control in tab order, so the tab order of
    ''' boxes 9 to 17 sets where the cursor goes next.
    ''' </summary>
    Private Sub MetroTextBox9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MetroTextBox9.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{Tab}")
        End If
    End Sub
    Private Sub MetroTextBox10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MetroTextBox10.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{Tab}")
        End If
    End Sub
    Private Sub MetroTextBox11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MetroTextBox11.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{Tab}")
        End If
    End Sub
    Private Sub MetroTextBox12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MetroTextBox12.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{Tab}")
        End If
    End Sub

    Private Sub MetroTextBox13_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MetroTextBox13.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{Tab}")
        End If
    End Sub
    Private Sub MetroTextBox14_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MetroTextBox14.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{Tab}")
        End If
    End Sub
    Private Sub MetroTextBox15_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MetroTextBox15.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{Tab}")
        End If
    End Sub
    Private Sub MetroTextBox16_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MetroTextBox16.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{Tab}")
        End If
    End Sub
    Private Sub MetroTextBox17_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MetroTextBox17.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{Tab}")
        End If
    End Sub

    ''' <summary>
    ''' Setting Handled to True drops the typed character before the box shows it; hanyaangka
    ''' decides this from the character code.
    ''' </summary>
    Private Sub MetroTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox1.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    Private Sub MetroTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox2.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    Private Sub MetroTextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox3.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    Private Sub MetroTextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox4.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    Private Sub MetroTextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox5.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    Private Sub MetroTextBox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox6.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    Private Sub MetroTextBox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox7.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    Private Sub MetroTextBox8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox8.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    Private Sub MetroTextBox9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox9.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    Private Sub MetroTextBox10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox10.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    Private Sub MetroTextBox11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox11.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    Private Sub MetroTextBox12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox12.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    Private Sub MetroTextBox13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox13.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    Private Sub MetroTextBox14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox14.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    Private Sub MetroTextBox15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox15.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    Private Sub MetroTextBox16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox16.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    Private Sub MetroTextBox17_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MetroTextBox17.KeyPress
        e.Handled = hanyaangka(Asc(e.KeyChar))
    End Sub
    ''' <summary>
    ''' Bell times are typed HH:MM:SS, so digits, ':' and Backspace pass and every other character
    ''' is kept out (True).
    ''' </summary>
    Function hanyaangka(ByVal KeyAscii As Integer) As Boolean
        Select Case KeyAscii
            ' Keys.Back has the value 8, the same as the Backspace character code, which is why it
            ' can share this Case. For example, '5' is 53 and falls in the digit range, so it
            ' returns False and is typed, while 'a' is 97 and falls through to True, so it is
            ' dropped.
            Case Asc("0") To Asc("9"), Asc(":"), Keys.Back
                Return False
        End Select
        Return True
    End Function

    Private Sub LabelVersi_Click(sender As Object, e As EventArgs) Handles LabelVersi.Click

    End Sub

    Private Sub LabelBantuan_MouseUp(sender As Object, e As MouseEventArgs) Handles LabelBantuan.MouseUp
        ' The text is attached on mouse release and then stays on the label. It reminds the user
        ' that schedule times use HH:MM:SS.
        ToolTip1.SetToolTip(LabelBantuan, "Pastikan format penulisan jam di jadwal " & vbNewLine & "menggunakan format HH:MM:SS" & vbNewLine & "dimana H adalah jam, M adalah menit dan S adalah detik")
    End Sub

    Private Sub KetBin_MouseUp(sender As Object, e As MouseEventArgs) Handles KetBin.MouseUp
        ' Attaches KetBin's note in the same way as LabelBantuan, on the first mouse release.
        ToolTip1.SetToolTip(KetBin, "Fitur ini hanya berlaku untuk KBM Normal hari biasa")
    End Sub

    Private Sub LabelCR_Click(sender As Object, e As EventArgs) Handles LabelCR.Click
        ' Process.Start with an address opens it in the default browser. LabelCR and LabelCRI open
        ' the same page.
        Process.Start("http://developer-site.example")
    End Sub

    Private Sub LabelCRI_Click(sender As Object, e As EventArgs) Handles LabelCRI.Click
        Process.Start("http://developer-site.example")
    End Sub

    Private Sub DIY_Click(sender As Object, e As EventArgs) Handles DIY.Click
        Process.Start("http://diy-guide.example")
    End Sub

    Private Sub MetroTabPage2_Click(sender As Object, e As EventArgs) Handles MetroTabPage2.Click

    End Sub
    Private Sub LabelLaporkanBug_Click(sender As Object, e As EventArgs) Handles LabelLaporkanBug.Click
        ' Opens the chat invite address in the default handler so the user can report a problem.
        Process.Start("https://chat.whatsapp.com/INVITE_CODE")
    End Sub

    Private Sub TentangII_Click(sender As Object, e As EventArgs) Handles TentangII.Click
    End Sub

    ''' <summary>
    ''' A double-click on the tray icon brings the window back, like Open in the tray menu.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        ' Showing the window enables Minimize again so that it can be hidden once more; Open does
        ' exactly the same.
        Me.Visible = True
        MinimizeToolStripMenuItem.Enabled = True
    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Me.Visible = True
        MinimizeToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Hides the window as closing it does; the bells go on from the tray.
    ''' </summary>
    Private Sub MinimizeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MinimizeToolStripMenuItem.Click
        Me.Visible = False
        ' Disabling Minimize while the window is hidden keeps the tray menu consistent until a
        ' double-click or Open shows the window.
        MinimizeToolStripMenuItem.Enabled = False
    End Sub

    ''' <summary>
    ''' Ends the program: Form1_FormClosing, which only hides the window, is taken off first, so the
    ''' close goes through and Form1_FormClosed tells that the bells have stopped.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Close raises FormClosing synchronously, so the handler must be detached before the call
        ' or the close would be turned back into a hide.
        RemoveHandler Me.FormClosing, AddressOf Form1_FormClosing
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every 10 ms the motto moves one pixel left through Panel1; once it has gone past the left edge
    ''' it starts again at the right one.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' For example, with Panel1 600 wide and the label 200 wide, Left steps down from 600; at
        ' Left -201 Right becomes -1, and the label jumps back to 600.
        LabelNamaSekolah.Left -= 1
        If LabelNamaSekolah.Right < 0 Then
            LabelNamaSekolah.Left = Panel1.Width
        End If
    End Sub

    Private Sub ButtonMixer_Click(sender As Object, e As EventArgs) Handles ButtonMixer.Click
        ' sndvol is the Windows volume mixer, so bell volume can be checked per application.
        Process.Start("sndvol")
    End Sub

    Private Sub LabelJam_Click(sender As Object, e As EventArgs) Handles LabelJam.Click
        ' timedate.cpl opens the Windows Date and Time panel; the bells follow the system clock
        ' shown there.
        Process.Start("timedate.cpl")
    End Sub

End Class
