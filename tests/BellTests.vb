Imports System.Linq

''' <summary>Tones and bells, the tray, and the scrolling motto.</summary>
Public Class BellTests
    ''' <summary>Writes a one-second 8 kHz mono 16-bit WAV file and returns its samples.</summary>
    Private Shared Function MakeWav(path As String) As Byte()
        ' Sixteen thousand data bytes fill one second at 8000 samples of two bytes each; the
        ' values climb from 0 to 250 and wrap, so a dropped or shifted byte breaks the comparison
        ' in the tests.
        Dim samples(15999) As Byte
        For i As Integer = 0 To samples.Length - 1
            samples(i) = CByte(i Mod 251)
        Next
        ' The header follows the RIFF WAVE layout: the RIFF size is 36 header bytes plus the data,
        ' then a 16-byte fmt chunk with format 1 (PCM), 1 channel, 8000 samples and 16000 bytes
        ' per second, 2 bytes per block and 16 bits per sample, all written little-endian by
        ' BinaryWriter.
        Using wav As New IO.BinaryWriter(IO.File.Create(path))
            wav.Write("RIFF".ToCharArray())
            wav.Write(36 + samples.Length)
            wav.Write("WAVEfmt ".ToCharArray())
            wav.Write(16)
            wav.Write(CShort(1))
            wav.Write(CShort(1))
            wav.Write(8000)
            wav.Write(16000)
            wav.Write(CShort(2))
            wav.Write(CShort(16))
            wav.Write("data".ToCharArray())
            wav.Write(samples.Length)
            wav.Write(samples)
        End Using
        Return samples
    End Function

    ''' <summary>
    ''' What the sound stand-in received, once at least count bytes arrived (or after 5 s). The window's
    ''' messages are handled meanwhile: Mono's player loads the file through them. ALSA's file plugin
    ''' holds back the last 8000 bytes until the player closes the device.
    ''' </summary>
    Private Shared Function Played(count As Integer) As Byte()
        Dim file As String = Environment.GetEnvironmentVariable("BELL_SOUND_FILE")
        Dim waited As Integer = 0
        ' The loop stops once the file holds count bytes or after 5000 ms in 100 ms steps; on
        ' timeout the shorter file is read anyway, so the caller's length check reports the
        ' shortfall.
        While (Not IO.File.Exists(file) OrElse New IO.FileInfo(file).Length < count) AndAlso waited < 5000
            Application.DoEvents()
            Threading.Thread.Sleep(100)
            waited += 100
        End While
        Return IO.File.ReadAllBytes(file)
    End Function

    ''' <summary>
    ''' Only open forms' captions are searched, so a balloon counts as shown when a form with
    ''' exactly that text is open.
    ''' </summary>
    Private Shared Function Balloon(text As String) As Boolean
        Return Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Text = text)
    End Function

    <Fact>
    Public Sub ASetToneIsStoredAndPlaysWithTheCaptionInTheTray()
        Ui.Run(Sub()
                   Dim wav As String = IO.Path.Combine(IO.Path.GetTempPath(), "bel-nada.wav")
                   Dim samples As Byte() = MakeWav(wav)
                   ' Removing the previous capture keeps Played from counting bytes left by an
                   ' earlier test.
                   IO.File.Delete(Environment.GetEnvironmentVariable("BELL_SOUND_FILE"))
                   Dim form = Ui.Form1()
                   form.Show()
                   Dim shown As String
                   ' The file dialog takes the WAV's path and Open, then the "Sukses" message is answered.
                   shown = Ui.Answer(Sub() Ui.WhenModal(Sub() form.MetroButton3.PerformClick(),
                                                        Sub(dialog)
                                                            ' The exact-type check skips controls derived from
                                                            ' ComboBox; the first plain, editable ComboBox is
                                                            ' taken as the dialog's file name box.
                                                            Ui.All(dialog).OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = wav
                                                            Ui.All(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
                                                        End Sub), "OK")
                   ' The message names only the file, while the full path is what gets stored
                   ' below.
                   Assert.Equal("Sukses|bel-nada.wav disetel sebagai nada Jam 2.|OK", shown)
                   Assert.Equal(wav, Ui.Sql("select j2 from [Nada Senin]"))
                   form.MetroButton4.PerformClick()
                   Assert.True(Balloon("Bell : Jam 2"))
                   Dim heard As Byte() = Played(8000)
                   ' Only the data bytes reach the device, not the header; the range allows for
                   ' the last 8000 bytes that may still be held back, and the prefix check shows
                   ' they arrive in order from the first sample.
                   Assert.InRange(heard.Length, 8000, samples.Length)
                   Assert.Equal(samples.Take(heard.Length), heard)
               End Sub)
    End Sub

    <Fact>
    Public Sub APeriodWhoseTimeIsTheClockRingsAndTurnsTheClockRed()
        Ui.Run(Sub()
                   Dim wav As String = IO.Path.Combine(IO.Path.GetTempPath(), "bel-jam5.wav")
                   MakeWav(wav)
                   ' Without a where clause, every row of [Nada Senin] gets the tone for period 5.
                   Ui.Sql("update [Nada Senin] set j5='" & wav & "'")
                   Dim form = Ui.Form1()
                   form.Show()
                   form.MetroTextBox5.Text = "12:34:56"
                   ' No timer is raised: setting the clock label's text alone makes the check run,
                   ' and one second early neither rings nor recolours.
                   form.LabelJam.Text = "12:34:55"
                   Assert.False(Balloon("Bell : Jam 5"))
                   Assert.Equal(Drawing.Color.Lime, form.LabelJam.ForeColor)
                   form.LabelJam.Text = "12:34:56"
                   Assert.True(Balloon("Bell : Jam 5"))
                   Assert.Equal(Drawing.Color.Red, form.LabelJam.ForeColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub APeriodWithNoToneSaysSo()
        Ui.Run(Sub()
                   Dim form = Ui.Form1()
                   form.Show()
                   ' The database is fresh from Database.sql, so these buttons find no tone and
                   ' each shows the same error.
                   Assert.Equal("Kesalahan|Tidak dapat menemukan Nada Bell|OK", Ui.Answer(Sub() form.MetroButton34.PerformClick(), "OK"))
                   Assert.Equal("Kesalahan|Tidak dapat menemukan Nada Bell|OK", Ui.Answer(Sub() form.MetroButton2.PerformClick(), "OK"))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheTrayHidesShowsAndEndsTheProgram()
        Ui.Run(Sub()
                   Dim form = Ui.Form1()
                   form.Show()
                   ' Closing only hides the window; it stays undisposed until Exit, and Minimize
                   ' is disabled while hidden.
                   form.Close()
                   Assert.False(form.Visible)
                   Assert.False(form.MinimizeToolStripMenuItem.Enabled)
                   form.OpenToolStripMenuItem.PerformClick()
                   Assert.True(form.Visible)
                   Assert.True(form.MinimizeToolStripMenuItem.Enabled)
                   form.MinimizeToolStripMenuItem.PerformClick()
                   Assert.False(form.Visible)
                   ' The tray icon's double-click is raised through its protected method, as a
                   ' mouse would.
                   Ui.Raise(form.NotifyIcon1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                   Assert.True(form.Visible)
                   form.ExitToolStripMenuItem.PerformClick()
                   Assert.True(form.IsDisposed)
                   Assert.True(Balloon("Bel Dimatikan"))
                   ' As in Ui.Run, the disposed icon's finalizer is suppressed so Mono does not
                   ' run it again at exit.
                   GC.SuppressFinalize(form.NotifyIcon1)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheMottoScrollsLeftAndStartsAgainAtTheRight()
        Ui.Run(Sub()
                   Dim form = Ui.Form1()
                   Dim motto = form.LabelNamaSekolah
                   Dim start As Integer = motto.Left
                   ' The form is never shown; each Timer2 tick moves the motto one pixel left.
                   Ui.Raise(form.Timer2, "OnTick", EventArgs.Empty)
                   Assert.Equal(start - 1, motto.Left)
                   ' Once it sits just off the left edge, the next tick puts it back at the
                   ' panel's right edge.
                   motto.Left = -motto.Width
                   Ui.Raise(form.Timer2, "OnTick", EventArgs.Empty)
                   Assert.Equal(form.Panel1.Width, motto.Left)
               End Sub)
    End Sub
End Class
