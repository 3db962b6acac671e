Imports System.Text.RegularExpressions

''' <summary>The program starts where it was left, and the time boxes take times only.</summary>
Public Class StartTests
    <Fact>
    Public Sub StartRestoresTheSavedTimetableAndRunsTheClock()
        Ui.Run(Sub()
                   ' The stored position is what a new start restores into the combo box.
                   Ui.Sql("update TypeBell set Posisi='Jumat'")
                   Dim form = Ui.Form1()
                   form.Show()
                   Assert.Equal("Jumat", form.MetroComboBox1.Text)
                   Ui.Raise(form.Timer1, "OnTick", EventArgs.Empty)
                   Assert.Matches("^\d\d:\d\d:\d\d$", form.LabelJam.Text)
                   ' Only hours and minutes are compared with the clock, so seconds passing
                   ' between the tick and this line do not matter.
                   Assert.Equal(TimeOfDay.ToString("HH:mm"), form.LabelJam.Text.Substring(0, 5))
               End Sub)
    End Sub

    <Fact>
    Public Sub TimeBoxesTakeDigitsColonAndBackspaceOnly()
        Ui.Run(Sub()
                   Dim form = Ui.Form1()
                   For Each typed As Char In "7:" & ChrW(8) & "a -"
                       Dim press As New KeyPressEventArgs(typed)
                       Ui.Raise(form.MetroTextBox12, "OnKeyPress", press)
                       ' Handled is True when a key is refused: only 7, ':' and backspace get
                       ' through, while the letter, space and '-' are refused.
                       Assert.Equal(Not "7:".Contains(typed) AndAlso typed <> ChrW(8), press.Handled)
                   Next
               End Sub)
    End Sub
End Class
