Imports System.Linq

Namespace Elegant.Ui.Samples.ControlsSample
    ''' <summary>
    ''' Main window of the sample: a group box that follows the theme, holding the font combo box,
    ''' and a combo box that picks the theme.
    ''' </summary>
    Public Class MainForm
        Inherits Form

        Friend ReadOnly SampleGroupBox As New ControlsSampleGroupBox()
        Friend ReadOnly FontFamilyComboBox As New FontComboBox()
        Friend ReadOnly ThemeComboBox As New ComboBox()

        Public Sub New()
            Text = "Elegant Controls Sample"
            ClientSize = New Size(360, 146)
            StartPosition = FormStartPosition.CenterScreen
            SampleGroupBox.Text = "Font"
            SampleGroupBox.SetBounds(12, 12, 336, 86)
            FontFamilyComboBox.LabelText = "Family"
            FontFamilyComboBox.SetBounds(12, 30, 310, 24)
            SampleGroupBox.Controls.Add(FontFamilyComboBox)
            Controls.Add(SampleGroupBox)
            ThemeComboBox.LabelText = "Theme"
            ThemeComboBox.Editable = False
            ' Enum.GetValues yields one entry per named member, so Distinct removes repeats when
            ' two names share a value and each theme is listed once.
            ThemeComboBox.DataSource = [Enum].GetValues(GetType(EmbeddedTheme)).Cast(Of EmbeddedTheme)().Distinct().ToArray()
            ' The current theme is selected before the handler below is attached, so this first
            ' selection does not reload the theme.
            ThemeComboBox.SelectedItem = SkinManager.CurrentTheme
            ThemeComboBox.SetBounds(24, 110, 310, 24)
            ' Each later change of selection loads the chosen embedded theme for all components.
            AddHandler ThemeComboBox.SelectedIndexChanged, Sub(sender, e) SkinManager.LoadEmbeddedTheme(DirectCast(ThemeComboBox.SelectedItem, EmbeddedTheme), Product.AllComponents)
            Controls.Add(ThemeComboBox)
        End Sub

        ''' <summary>
        ''' Windows Forms needs the message loop on a single-threaded apartment thread.
        ''' </summary>
        <STAThread()>
        Public Shared Sub Main()
            Application.EnableVisualStyles()
            Application.SetCompatibleTextRenderingDefault(False)
            Application.Run(New MainForm())
        End Sub
    End Class
End Namespace
