Namespace Elegant.Ui.Samples.ControlsSample
    ''' <summary>
    ''' Main window of the sample: a group box that follows the theme, holding the font combo box.
    ''' </summary>
    Public Class MainForm
        Inherits Form

        Friend ReadOnly SampleGroupBox As New ControlsSampleGroupBox()
        Friend ReadOnly FontFamilyComboBox As New FontComboBox()

        Public Sub New()
            Text = "Elegant Controls Sample"
            ClientSize = New Size(360, 110)
            StartPosition = FormStartPosition.CenterScreen
            SampleGroupBox.Text = "Font"
            SampleGroupBox.SetBounds(12, 12, 336, 86)
            FontFamilyComboBox.LabelText = "Family"
            FontFamilyComboBox.SetBounds(12, 30, 310, 24)
            SampleGroupBox.Controls.Add(FontFamilyComboBox)
            Controls.Add(SampleGroupBox)
        End Sub

        <STAThread()>
        Public Shared Sub Main()
            Application.EnableVisualStyles()
            Application.SetCompatibleTextRenderingDefault(False)
            Application.Run(New MainForm())
        End Sub
    End Class
End Namespace
