' Group box whose caption color follows the current skin. The constructor reads the label skin's
' foreground color and subscribes to SkinManager.Changed. The handler re-reads that color whenever
' the skins are refreshed, and Dispose unsubscribes again.
Imports Elegant.Ui.Skins

Namespace Elegant.Ui.Samples.ControlsSample
    Public Class ControlsSampleGroupBox
        Inherits System.Windows.Forms.GroupBox

        ''' <summary>
        ''' Creates instance of control.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' Combining UserPaint, AllPaintingInWmPaint and DoubleBuffer paints the control
            ' off-screen in a single pass. This avoids a separate background erase that could
            ' flicker.
            Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.DoubleBuffer, True)
            UpdateTextColor()
            AddHandler SkinManager.Changed, AddressOf SkinManager_Changed
        End Sub

        ''' <summary>
        ''' Gets control initial parameters.
        ''' </summary>
        Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
            Get
                Dim p As System.Windows.Forms.CreateParams = MyBase.CreateParams
                ' Adds two window style bits to whatever the base class already sets; using Or
                ' keeps the existing bits intact.
                p.Style = p.Style Or &H4000000 Or &H2000000
                Return p
            End Get
        End Property

        ''' <summary>
        ''' Disposes associated resources.
        ''' </summary>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                ' Removes the handler added in the constructor so SkinManager no longer holds a
                ' reference to this disposed control.
                RemoveHandler SkinManager.Changed, AddressOf SkinManager_Changed
            End If
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>
        ''' Handles <see cref="SkinManager.Changed"/> event.
        ''' </summary>
        Private Sub SkinManager_Changed(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Only Refresh actions recolor the text; Add and Remove notifications are ignored.
            If e.Action = System.ComponentModel.CollectionChangeAction.Refresh Then
                UpdateTextColor()
            End If
        End Sub

        ''' <summary>
        ''' Updates color of the text.
        ''' </summary>
        Private Sub UpdateTextColor()
            ForeColor = DirectCast(SkinManager.GetSkin("Label", GetType(LabelSkin)), LabelSkin).ForegroundColor
        End Sub
    End Class
End Namespace
