' Stand-in for the MetroFramework UI library, which no package registry here serves. It holds only
' the types and members that Bel Otomatis uses, each on its Windows Forms counterpart: the controls
' are the plain WinForms ones, Theme gives them the light or dark colours when the form loads, and
' MetroMessageBox is a small modal dialog. Style, UseSelectable and the scroll bar settings are kept
' but change nothing.

Namespace MetroFramework

    Public Enum MetroColorStyle
        [Default]
        Green
    End Enum

    Public Enum MetroThemeStyle
        [Default]
        Light
        Dark
    End Enum

    Public Enum MetroTextBoxSize
        Small
        Medium
        Tall
    End Enum

    Public Enum MetroLabelWeight
        Light
        Regular
        Bold
    End Enum

    Public Interface IMetroThemed
        Property Theme As MetroThemeStyle
    End Interface

    Friend Module Themes
        ''' <summary>
        ''' Gives control and the themed controls in it their colours: Dark light text on a dark
        ''' background, Light the reverse; Default keeps the WinForms colours.
        ''' </summary>
        Sub Apply(control As Control)
            Dim themed = TryCast(control, IMetroThemed)
            If themed IsNot Nothing AndAlso themed.Theme <> MetroThemeStyle.Default Then
                Dim dark As Boolean = themed.Theme = MetroThemeStyle.Dark
                control.BackColor = If(dark, Color.FromArgb(17, 17, 17), Color.White)
                control.ForeColor = If(dark, Color.FromArgb(204, 204, 204), Color.Black)
            End If
            For Each child As Control In control.Controls
                Apply(child)
            Next
        End Sub
    End Module

    Public NotInheritable Class MetroMessageBox
        ''' <summary>
        ''' Shows message in a modal dialog centred over owner, but inside owner's screen, and returns the
        ''' button chosen.
        ''' </summary>
        Public Shared Function Show(owner As IWin32Window, message As String, title As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Using box As New Forms.MetroForm With {.Text = title, .Resizable = False, .MaximizeBox = False, .MinimizeBox = False,
                                                   .ShowInTaskbar = False, .StartPosition = FormStartPosition.Manual}
                Dim text As Size = TextRenderer.MeasureText(message, box.Font)
                box.ClientSize = New Size(Math.Max(420, text.Width + 40), text.Height + 80)
                box.Controls.Add(New Label With {.Text = message, .Dock = DockStyle.Fill, .Padding = New Padding(16)})
                Dim row As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}
                Dim answers As DialogResult() = If(buttons = MessageBoxButtons.YesNo, {DialogResult.No, DialogResult.Yes}, {DialogResult.OK})
                For Each answer As DialogResult In answers
                    row.Controls.Add(New Button With {.Text = answer.ToString(), .DialogResult = answer})
                Next
                box.Controls.Add(row)
                Dim parent As Control = Control.FromHandle(owner.Handle)
                Dim area As Rectangle = Screen.FromControl(parent).WorkingArea
                box.Location = New Point(Math.Max(area.Left, Math.Min(area.Right - box.Width, parent.Left + (parent.Width - box.Width) \ 2)),
                                         Math.Max(area.Top, Math.Min(area.Bottom - box.Height, parent.Top + (parent.Height - box.Height) \ 2)))
                Return box.ShowDialog(owner)
            End Using
        End Function
    End Class

End Namespace

Namespace MetroFramework.Forms

    Public Enum MetroFormTextAlign
        Left
        Center
        Right
    End Enum

    Public Class MetroForm
        Inherits Form
        Implements IMetroThemed

        Public Property Style As MetroColorStyle
        Public Property TextAlign As MetroFormTextAlign
        Public Property Theme As MetroThemeStyle Implements IMetroThemed.Theme

        Protected Overrides Sub OnLoad(e As EventArgs)
            Themes.Apply(Me)
            MyBase.OnLoad(e)
        End Sub

        Public Property Resizable As Boolean
            Get
                Return FormBorderStyle = FormBorderStyle.Sizable
            End Get
            Set(value As Boolean)
                FormBorderStyle = If(value, FormBorderStyle.Sizable, FormBorderStyle.FixedSingle)
            End Set
        End Property
    End Class

End Namespace

Namespace MetroFramework.Controls

    Public Class MetroButton
        Inherits Button
        Implements IMetroThemed
        Public Property Style As MetroColorStyle
        Public Property UseSelectable As Boolean
        Public Property Theme As MetroThemeStyle Implements IMetroThemed.Theme
    End Class

    Public Class MetroTextBox
        Inherits TextBox
        Implements IMetroThemed
        Public Property Style As MetroColorStyle
        Public Property UseSelectable As Boolean
        Public Property FontSize As MetroTextBoxSize
        Public Property Theme As MetroThemeStyle Implements IMetroThemed.Theme
    End Class

    ''' <summary>Picks from its list only: setting Text to an item's text selects that item.</summary>
    Public Class MetroComboBox
        Inherits ComboBox
        Implements IMetroThemed
        Public Property Style As MetroColorStyle
        Public Property UseSelectable As Boolean
        Public Property UseStyleColors As Boolean
        Public Property Theme As MetroThemeStyle Implements IMetroThemed.Theme

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub
    End Class

    Public Class MetroLabel
        Inherits Label
        Implements IMetroThemed
        Public Property FontWeight As MetroLabelWeight
        Public Property Theme As MetroThemeStyle Implements IMetroThemed.Theme
    End Class

    Public Class MetroTabControl
        Inherits TabControl
        Implements IMetroThemed
        Public Property Style As MetroColorStyle
        Public Property UseSelectable As Boolean
        Public Property Theme As MetroThemeStyle Implements IMetroThemed.Theme
    End Class

    Public Class MetroTabPage
        Inherits TabPage
        Implements IMetroThemed
        Public Property HorizontalScrollbarBarColor As Boolean
        Public Property HorizontalScrollbarHighlightOnWheel As Boolean
        Public Property HorizontalScrollbarSize As Integer
        Public Property VerticalScrollbarBarColor As Boolean
        Public Property VerticalScrollbarHighlightOnWheel As Boolean
        Public Property VerticalScrollbarSize As Integer
        Public Property Theme As MetroThemeStyle Implements IMetroThemed.Theme
    End Class

End Namespace
