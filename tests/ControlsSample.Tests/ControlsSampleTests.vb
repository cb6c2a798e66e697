Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports Elegant.Ui.Skins
Imports Xunit

Namespace Elegant.Ui.Samples.ControlsSample.Tests
    Public Class ControlsSampleTests
        ''' <summary>
        ''' Starts the program through its own Main and runs the test on its main window inside the
        ''' message loop; the window is closed when the test is done.
        ''' </summary>
        Private Shared Sub RunSample(ByVal test As Action(Of MainForm))
            ' Exceptions thrown inside the tick would surface in the message loop, so the tick
            ' stores them here and they are rethrown once Main has returned.
            Dim failure As Exception = Nothing
            Dim ran = False
            Dim deadline = DateTime.Now.AddSeconds(60)
            ' The Tick handler runs every 50 ms on the thread that runs Main's message loop, so
            ' the test can touch the form directly.
            Dim timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub(sender, e)
                    Dim form = Application.OpenForms.OfType(Of MainForm)().FirstOrDefault(Function(f) f.Visible)
                    ' The handler keeps polling until a visible MainForm exists or the 60-second
                    ' deadline passes.
                    If form Is Nothing AndAlso DateTime.Now < deadline Then Return
                    ' Stopping first makes the test run at most once, even though DoEvents and the
                    ' test pump messages while the timer would otherwise tick again.
                    timer.Stop()
                    Try
                        If form Is Nothing Then Throw New TimeoutException("The main window did not show.")
                        ' Pending messages are processed so the window is fully shown and laid out
                        ' before the test inspects it.
                        Application.DoEvents()
                        test(form)
                        ran = True
                    Catch ex As Exception
                        failure = ex
                    Finally
                        ' Closing the main form ends Application.Run, so Main returns; with no
                        ' form, Application.Exit ends the loop instead.
                        If form Is Nothing Then Application.Exit() Else form.Close()
                    End Try
                End Sub
            timer.Start()
            ' The timer is started before this call because the call blocks until the message loop
            ' ends.
            GetType(MainForm).Assembly.EntryPoint.Invoke(Nothing, New Object() {})
            timer.Dispose()
            ' ExceptionDispatchInfo rethrows the test's own exception with its original stack
            ' trace.
            If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
            ' This fails the test when the loop ended without the test body having completed.
            Assert.True(ran)
        End Sub

        ''' <summary>Types into a text box as the keyboard does: a key press, then the character replaces the selection.</summary>
        Private Shared Sub Type(ByVal editor As System.Windows.Forms.TextBox, ByVal text As String)
            ' OnKeyPress is protected, so reflection is used to raise the text box's KeyPress
            ' handlers as a real key press would.
            Dim onKeyPress = GetType(System.Windows.Forms.Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic)
            For Each c In text
                onKeyPress.Invoke(editor, New Object() {New KeyPressEventArgs(c)})
                ' Assigning SelectedText replaces any selected completion text, so each character
                ' overwrites what was appended after the previous one.
                editor.SelectedText = c
            Next
        End Sub

        <Fact>
        Public Sub StartShowsTheGroupBoxWithTheFontComboBox()
            RunSample(
                Sub(form)
                    Assert.Equal("Elegant Controls Sample", form.Text)
                    Assert.True(form.SampleGroupBox.Visible)
                    Assert.True(form.FontFamilyComboBox.Visible)
                    Assert.Same(form.SampleGroupBox, form.FontFamilyComboBox.Parent)
                End Sub)
        End Sub

        <Fact>
        Public Sub TypingCompletesAFamilyAndEnterSelectsIt()
            RunSample(
                Sub(form)
                    Dim combo = form.FontFamilyComboBox
                    Dim families = FontFamily.Families
                    ' The combo box lists every installed family, in the same order as
                    ' FontFamily.Families.
                    Assert.Equal(families.Select(Function(f) f.Name), combo.Items.Cast(Of FontFamily)().Select(Function(f) f.Name))
                    Dim target = families.Last()
                    ' The prefix is the last family's name without its final character, so typing
                    ' it leaves at least one family to complete to.
                    Dim prefix = target.Name.Substring(0, target.Name.Length - 1)
                    ' The expected completion is the first family in list order that is longer
                    ' than the prefix and starts with it, ignoring case.
                    Dim completed = families.First(Function(f) f.Name.Length > prefix.Length AndAlso f.Name.StartsWith(prefix, StringComparison.CurrentCultureIgnoreCase)).Name
                    Dim editor = combo.Controls.OfType(Of System.Windows.Forms.TextBox)().Single()
                    editor.Focus()
                    editor.Text = ""
                    Type(editor, prefix)
                    Assert.Equal(completed, editor.Text)
                    ' Only the appended part of the name is left selected.
                    Assert.Equal(completed.Substring(prefix.Length), editor.SelectedText)
                    ' Backspace deletes the appended part and appends nothing anew.
                    GetType(System.Windows.Forms.Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(editor, New Object() {New KeyPressEventArgs(ChrW(8))})
                    ' Deleting the selection completes what a real backspace would do.
                    editor.SelectedText = ""
                    Assert.Equal(prefix, editor.Text)
                    ' Typing the next character of the completion lets the text box complete the
                    ' name again.
                    Type(editor, completed.Substring(prefix.Length, 1))
                    ' Enter is raised through OnKeyDown, which commits the completed text as the
                    ' selected family.
                    GetType(System.Windows.Forms.Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(editor, New Object() {New KeyEventArgs(Keys.Enter)})
                    Assert.Equal(completed, DirectCast(combo.SelectedItem, FontFamily).Name)
                End Sub)
        End Sub

        <Fact>
        Public Sub PickingAThemeRecoloursTheCaption()
            RunSample(
                Sub(form)
                    ' The Finally block restores the default theme so later tests start from it
                    ' even if an assertion fails.
                    Try
                        Assert.Equal(SkinManager.CurrentTheme, form.ThemeComboBox.SelectedItem)
                        form.ThemeComboBox.SelectedItem = EmbeddedTheme.Office2010Black
                        Assert.Equal(EmbeddedTheme.Office2010Black, SkinManager.CurrentTheme)
                        Dim skin = DirectCast(SkinManager.GetSkin("Label"), LabelSkin)
                        Assert.Equal(SkinManager.GetPalette(EmbeddedTheme.Office2010Black).Foreground, skin.ForegroundColor)
                        Assert.Equal(skin.ForegroundColor, form.SampleGroupBox.ForeColor)
                    Finally
                        SkinManager.LoadEmbeddedTheme(SkinManager.DefaultTheme, Product.AllComponents)
                    End Try
                    ' After the restore, the group box's colour follows the default palette again.
                    Assert.Equal(SkinManager.Palette.Foreground, form.SampleGroupBox.ForeColor)
                End Sub)
        End Sub
    End Class
End Namespace
