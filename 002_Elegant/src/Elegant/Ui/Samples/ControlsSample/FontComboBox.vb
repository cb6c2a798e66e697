' Combo box that lists the installed font families, drawing each one in its own typeface. The
' constructor switches to fixed-height owner drawing and binds the installed families as the data
' source, with Name as the display member. It also fills a custom autocomplete list with the same
' names. OnDrawItem then paints each row with a temporary font built by CreateSampleFont. Items
' and ItemHeight are shadowed only to add the Hidden designer attribute.
Namespace Elegant.Ui.Samples.ControlsSample
    Public Class FontComboBox
        Inherits ComboBox

        ''' <summary>
        ''' Creates instance of control.
        ''' </summary>
        Public Sub New()
            DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
            ' The zero width is discarded; only the height returned by ScaleSize becomes the fixed
            ' row height.
            ItemHeight = ScaleSize(New Size(0, 30)).Height
            DropDownHeight = 400
            DropDownWidth = 200

            ' Append completes typed text inline from the custom source built below, which holds
            ' the same family names that the list shows.
            AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
            AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
            Dim autoCompleteStrings = New AutoCompleteStringCollection()
            For Each family As System.Drawing.FontFamily In System.Drawing.FontFamily.Families
                autoCompleteStrings.Add(family.Name)
            Next
            AutoCompleteCustomSource = autoCompleteStrings

            DisplayMember = "Name"
            ' Each item becomes a FontFamily object, which OnDrawItem later casts back by index.
            DataSource = System.Drawing.FontFamily.Families
        End Sub

        ''' <summary>
        ''' Draws the combo box item.
        ''' </summary>
        ''' <param name="e">Draw combo box item event args.</param>
        Protected Overrides Sub OnDrawItem(ByVal e As DrawComboBoxItemEventArgs)
            If e.IsSelected Then
                e.PaintSelectedBackground()
            Else
                e.PaintNormalBackground()
            End If
            Dim family = DirectCast(Items(e.ItemIndex), System.Drawing.FontFamily)
            ' A new 12-point font is made for every row drawn and is disposed by Using as soon as
            ' the text is drawn.
            Using sampleFont = CreateSampleFont(family, 12)
                TextRenderer.DrawText(e.Graphics, family.Name, sampleFont, e.BoundsRelativeToPopup, e.TextColor, TextFormatFlags.VerticalCenter)
            End Using
        End Sub

        ''' <summary>
        ''' Creates sample font with specified family and size.
        ''' </summary>
        ''' <param name="family">Font family.</param>
        ''' <param name="size">The font size in points.</param>
        ''' <returns>Sample font.</returns>
        Private Function CreateSampleFont(ByVal family As System.Drawing.FontFamily, ByVal size As Single) As System.Drawing.Font
            ' Enum.GetValues returns FontStyle values in ascending order: Regular, Bold, Italic,
            ' Underline, Strikeout. Regular is therefore tried first, so a family that only offers
            ' Bold gets a Bold sample.
            Dim fontStyles = DirectCast([Enum].GetValues(GetType(System.Drawing.FontStyle)), System.Drawing.FontStyle())
            Dim availableFontStyle As System.Drawing.FontStyle? = Nothing
            For Each style As System.Drawing.FontStyle In fontStyles
                If family.IsStyleAvailable(style) Then
                    availableFontStyle = style
                    Exit For
                End If
            Next
            If Not availableFontStyle.HasValue Then
                ' When the family supports no style, the code falls back to the control's own font
                ' family at the requested size so the row still draws.
                Return New System.Drawing.Font(Me.Font.FontFamily, size)
            End If
            Return New System.Drawing.Font(family, size, availableFontStyle.Value)
        End Function

        ''' <summary>
        ''' Gets the collection of items in the combo box.
        ''' </summary>
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        Public Shadows ReadOnly Property Items() As System.Windows.Forms.ComboBox.ObjectCollection
            Get
                ' Returns the base collection unchanged. Because the shadow is marked Hidden, the
                ' designer does not write the bound items into generated code.
                Return MyBase.Items
            End Get
        End Property

        ''' <summary>
        ''' Gets or sets item height.
        ''' </summary>
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        Public Shadows Property ItemHeight() As Integer
            Get
                Return MyBase.ItemHeight
            End Get
            Set(ByVal value As Integer)
                ' Passes straight through to the base property; like Items, the shadow only hides
                ' the value from designer serialization.
                MyBase.ItemHeight = value
            End Set
        End Property
    End Class
End Namespace
