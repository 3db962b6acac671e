''' <summary>Choosing, saving, renaming and the automatic day.</summary>
Public Class TimetableTests
    ''' <summary>
    ''' Indexed by DayOfWeek, which counts from Sunday at 0, so Tuesday to Thursday share one
    ''' timetable.
    ''' </summary>
    Private Shared ReadOnly Weekday As String() = {"Minggu", "Senin", "Selasa s/d Kamis", "Selasa s/d Kamis", "Selasa s/d Kamis", "Jumat", "Sabtu"}

    <Fact>
    Public Sub ChoosingATimetableShowsItsRowsAndANewStartComesBackToIt()
        Ui.Run(Sub()
                   ' ExecuteScalar runs both statements; [Sabtu] holds the times and [Label Sabtu]
                   ' the captions, one column per period number.
                   Ui.Sql("update [Sabtu] set j3='07:30:00'; update [Label Sabtu] set l3='Upacara'")
                   Dim form = Ui.Form1()
                   form.Show()
                   ' Setting the text alone loads that timetable's times into the boxes and its
                   ' captions into the labels.
                   form.MetroComboBox1.Text = "Sabtu"
                   Assert.Equal("07:30:00", form.MetroTextBox3.Text)
                   Assert.Equal("Upacara", form.Label3.Text)
                   ' A second Form1, not the default instance, stands for a new start that reads
                   ' the saved choice.
                   Dim again As New Bel_Otomatis.Form1()
                   again.Show()
                   Assert.Equal("Sabtu", again.MetroComboBox1.Text)
                   Assert.Equal("07:30:00", again.MetroTextBox3.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SavingWritesTheBoxesIntoTheChosenTimetable()
        Ui.Run(Sub()
                   Dim form = Ui.Form1()
                   form.Show()
                   form.MetroComboBox1.Text = "Jumat"
                   form.MetroTextBox1.Text = "07:00:00"
                   form.MetroTextBox17.Text = "15:10:00"
                   ' ButtonSimpan saves the boxes into the timetable chosen in the combo box.
                   Dim shown = Ui.Answer(Sub() form.ButtonSimpan.PerformClick(), "OK")
                   Assert.StartsWith("Sukses|", shown)
                   ' The untouched box for period 2 is saved as an empty string, not null, since
                   ' SQLite's || would turn the whole result null.
                   Assert.Equal("07:00:00||15:10:00", Ui.Sql("select j1 || '|' || j2 || '|' || j17 from [Jumat]"))
                   ' Other timetables keep their empty value.
                   Assert.Equal("", Ui.Sql("select j1 from [Senin]"))
               End Sub)
    End Sub

    <Fact>
    Public Sub RenamingThroughForm2SavesTheCaptionAndRefusesAnEmptyOne()
        Ui.Run(Sub()
                   Dim form = Ui.Form1()
                   form.Show()
                   form.MetroComboBox1.Text = "Minggu"
                   Dim refused As String = Nothing
                   ' Enter on an empty text is refused; Esc then closes Form2 with nothing written.
                   Ui.WhenModal(Sub() Ui.Raise(form.Label16, "OnClick", EventArgs.Empty),
                                Sub(dialog)
                                    Dim box = DirectCast(dialog, Bel_Otomatis.Form2).MetroTextBox1
                                    box.Text = ""
                                    ' Enter on the empty box opens the error box, which Answer
                                    ' closes with OK.
                                    refused = Ui.Answer(Sub() Ui.Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter)), "OK")
                                    Ui.Raise(dialog, "OnKeyDown", New KeyEventArgs(Keys.Escape))
                                End Sub)
                   Assert.Equal("Kesalahan|Tidak boleh kosong!|OK", refused)
                   ' The default caption from Database.sql is still there, so the refusal wrote
                   ' nothing.
                   Assert.Equal("Jam 16", Ui.Sql("select l16 from [Label Minggu]"))
                   ' Enter saves the new caption; so does "Terapkan".
                   Ui.WhenModal(Sub() Ui.Raise(form.Label16, "OnClick", EventArgs.Empty),
                                Sub(dialog)
                                    Dim box = DirectCast(dialog, Bel_Otomatis.Form2).MetroTextBox1
                                    box.Text = "Istirahat"
                                    ' No button is pressed: Enter alone saves and closes Form2,
                                    ' which lets the modal call return before the checks below.
                                    Ui.Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                                End Sub)
                   Assert.Equal("Istirahat", Ui.Sql("select l16 from [Label Minggu]"))
                   ' The main window's label is updated as well as the table.
                   Assert.Equal("Istirahat", form.Label16.Text)
                   Ui.WhenModal(Sub() Ui.Raise(form.Label17, "OnClick", EventArgs.Empty),
                                Sub(dialog)
                                    DirectCast(dialog, Bel_Otomatis.Form2).MetroTextBox1.Text = "Pulang"
                                    DirectCast(dialog, Bel_Otomatis.Form2).ButtonTerapkan.PerformClick()
                                End Sub)
                   Assert.Equal("Pulang", form.Label17.Text)
                   Assert.Equal("Pulang", Ui.Sql("select l17 from [Label Minggu]"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AutoDayIsStoredAndFollowsTheWeekday()
        Ui.Run(Sub()
                   Ui.Sql("update TypeBell set Posisi='Ujian Nasional'")
                   Dim form = Ui.Form1()
                   form.Show()
                   Assert.Equal("Ujian Nasional", form.MetroComboBox1.Text)
                   ' Ticking the option stores Yes and switches at once to today's timetable,
                   ' replacing the stored one.
                   form.CheckBox1.Checked = True
                   Assert.Equal("Yes", Ui.Sql("select AutoDay from TypeBell"))
                   Assert.Equal(Weekday(Today.DayOfWeek), form.MetroComboBox1.Text)
                   form.MetroComboBox1.Text = "Matrikulasi"
                   form.CheckBox1.Checked = False
                   Assert.Equal("No", Ui.Sql("select AutoDay from TypeBell"))
                   ' With the option off, a timer tick leaves a hand-chosen timetable alone.
                   Ui.Raise(form.Timer1, "OnTick", EventArgs.Empty)
                   Assert.Equal("Matrikulasi", form.MetroComboBox1.Text)
                   ' A start with the option stored restores the tick and today's timetable.
                   Ui.Sql("update TypeBell set AutoDay='Yes', Posisi='Matrikulasi'")
                   Dim again As New Bel_Otomatis.Form1()
                   again.Show()
                   ' The stored Yes comes back checked and overrides the stored Matrikulasi with
                   ' today's timetable.
                   Assert.True(again.CheckBox1.Checked)
                   Assert.Equal(Weekday(Today.DayOfWeek), again.MetroComboBox1.Text)
               End Sub)
    End Sub
End Class
