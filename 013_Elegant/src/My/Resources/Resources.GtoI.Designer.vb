Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property Gamma_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Gamma_Medium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Glow_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Glow_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Grave_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Grave_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Grayscale_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Grayscale_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GreaterThan_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GreaterThan_Medium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GreaterThanOrEqualTo_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GreaterThanOrEqualTo_Medium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GridSettings_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GridSettings_Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Group_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Group_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Group_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Group_Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HalfReflection4PtOffset_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HalfReflection4PtOffset_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HalfReflection8PtOffset_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HalfReflection8PtOffset_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HalfReflectionToughing_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HalfReflectionToughing_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HardEdge_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HardEdge_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Hat_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hat_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Heading1_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Heading1_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Heading2_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Heading2_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Heading3_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Heading3_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Heading4_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Heading4_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Heading5_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Heading5_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Heading6_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Heading6_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Heading7_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Heading7_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Heading8_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Heading8_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Heading9_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Heading9_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HeadTitleNumber_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HeadTitleNumber_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HelpButton() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HelpButton", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HorizontalLine() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HorizontalLine", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HoveredBottomScrollButtonArrow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HoveredBottomScrollButtonArrow", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HoveredScrollButtonBackground() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HoveredScrollButtonBackground", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HoveredTopScrollButtonArrow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HoveredTopScrollButtonArrow", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Hyphenation_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hyphenation_Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_BLANK_PAGE_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_BLANK_PAGE_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_BLANK_PAGE_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_BLANK_PAGE_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_COVER_PAGE_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_COVER_PAGE_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_COVER_PAGE_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_COVER_PAGE_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_DV_DRAFT_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_DV_DRAFT_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_DV_DRAFT_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_DV_DRAFT_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_DV_FULL_SCREEN_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_DV_FULL_SCREEN_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_DV_OUTLINE_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_DV_OUTLINE_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_DV_OUTLINE_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_DV_OUTLINE_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_DV_PRINT_LAYOUT_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_DV_PRINT_LAYOUT_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_DV_WEB_LAYOUT_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_DV_WEB_LAYOUT_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_DV_WEB_LAYOUT_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_DV_WEB_LAYOUT_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_EDIT_CLEAR_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_EDIT_CLEAR_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_EDIT_COPY_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_EDIT_COPY_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_EDIT_CUT_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_EDIT_CUT_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_EDIT_FIND_BIG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_EDIT_FIND_BIG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_EDIT_GOTO_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_EDIT_GOTO_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_EDIT_PASTE_BIG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_EDIT_PASTE_BIG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_EDIT_REPLACE_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_EDIT_REPLACE_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_EDIT_SELECT_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_EDIT_SELECT_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_BOOKMARK_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_BOOKMARK_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_BOOKMARK_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_BOOKMARK_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_CHART_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_CHART_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_CHART_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_CHART_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_CROSS_REFERENCE_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_CROSS_REFERENCE_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_CROSS_REFERENCE_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_CROSS_REFERENCE_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_DATE_AND_TIME_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_DATE_AND_TIME_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_DROP_CAP_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_DROP_CAP_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_DROP_CAP_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_DROP_CAP_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_EQUATION_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_EQUATION_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_EQUATION_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_EQUATION_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_HYPERLINK_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_HYPERLINK_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_HYPERLINK_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_HYPERLINK_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_IGX_GRAPHIC_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_IGX_GRAPHIC_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_IGX_GRAPHIC_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_IGX_GRAPHIC_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_OBJECT_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_OBJECT_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_PICTURE_FROM_FILE_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_PICTURE_FROM_FILE_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_PICTURE_FROM_FILE_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_PICTURE_FROM_FILE_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_QUICK_PARTS_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_QUICK_PARTS_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_QUICK_PARTS_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_QUICK_PARTS_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_SHAPES_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_SHAPES_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_SHAPES_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_SHAPES_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_SIGNATURE_LINE_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_SIGNATURE_LINE_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_SYMBOL_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_SYMBOL_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_SYMBOL_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_SYMBOL_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_TABLE_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_TABLE_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_TEXT_BOX_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_TEXT_BOX_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_WORD_ART_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_WORD_ART_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_INSERT_WORD_ART_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_INSERT_WORD_ART_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_ORANGE_DOT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_ORANGE_DOT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_PAGE_BREAK_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_PAGE_BREAK_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_PAGE_BREAK_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_PAGE_BREAK_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_PARAGRAPH_ALIGN_CENTER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_PARAGRAPH_ALIGN_CENTER", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_PARAGRAPH_ALIGN_JUSTIFY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_PARAGRAPH_ALIGN_JUSTIFY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_PARAGRAPH_ALIGN_LEFT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_PARAGRAPH_ALIGN_LEFT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_PARAGRAPH_ALIGN_RIGHT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_PARAGRAPH_ALIGN_RIGHT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_PARAGRAPH_BULLETS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_PARAGRAPH_BULLETS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_PARAGRAPH_GROUP_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_PARAGRAPH_GROUP_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_PARAGRAPH_MULTILEVEL_LIST() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_PARAGRAPH_MULTILEVEL_LIST", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_PARAGRAPH_NUMBERING() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_PARAGRAPH_NUMBERING", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_PARAGRAPH_SORT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_PARAGRAPH_SORT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_QA_FILE_SAVE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_QA_FILE_SAVE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_WINDOW_ARRANGE_ALL_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_WINDOW_ARRANGE_ALL_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_WINDOW_ARRANGE_ALL_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_WINDOW_ARRANGE_ALL_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_WINDOW_CLOSE_SIDE_BY_SIDE_SMALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_WINDOW_CLOSE_SIDE_BY_SIDE_SMALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ID_WINDOW_NEW_LARGE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ID_WINDOW_NEW_LARGE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
