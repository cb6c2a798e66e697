Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property MarkCitation_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkCitation_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MarkEntry_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkEntry_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Matrix_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Matrix_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Matrix_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Matrix_Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Maximum_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Maximum_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MeasuredBy_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MeasuredBy_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MetalFrame_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MetalFrame_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MetalOval_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MetalOval_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MetalRoundedRectangle_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MetalRoundedRectangle_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MidlineBaselineDots_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MidlineBaselineDots_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MidlinHorizontalEllipsis_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MidlinHorizontalEllipsis_Medium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Minimum_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Minimum_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Minus_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Minus_Medium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Minus10Percent_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Minus10Percent_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Minus10PercentContrast_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Minus10PercentContrast_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Minus20Percent_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Minus20Percent_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Minus20PercentContrast_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Minus20PercentContrast_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Minus30Percent_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Minus30Percent_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Minus30PercentContrast_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Minus30PercentContrast_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Minus40Percent_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Minus40Percent_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Minus40PercentContrast_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Minus40PercentContrast_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MinusEqual_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MinusEqual_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MinusPlus_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MinusPlus_Medium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mirrored_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mirrored_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Moderate_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Moderate_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ModerateFrameBlack_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ModerateFrameBlack_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ModerateFrameWhite_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ModerateFrameWhite_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MoreLayoutOptions_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MoreLayoutOptions_Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MoreVariations_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MoreVariations_Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mu_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mu_Medium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MuchGreaterThan_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MuchGreaterThan_Medium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MuchLessThan_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MuchLessThan_Medium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MultiplicationSignApproximately_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MultiplicationSignApproximately_Medium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Nable_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Nable_Medium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Narrow_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Narrow_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NaturalLogarithm_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NaturalLogarithm_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property New_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("New_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NewComment_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewComment_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NewDrawingCanvas_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewDrawingCanvas_Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Next_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Next_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Next_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Next_Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NextChanges_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NextChanges_Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NextFootnote_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NextFootnote_Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NextPage_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NextPage_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NoBevel_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NoBevel_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NoGlow_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NoGlow_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property None_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("None_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NoneOfNumbering_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NoneOfNumbering_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NoRecolor_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NoRecolor_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NoReflection_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NoReflection_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Normal_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Normal_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Normal_LargeOfGallery() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Normal_LargeOfGallery", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NormalBottomScrollButtonArrow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NormalBottomScrollButtonArrow", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NormalScrollButtonBackground() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NormalScrollButtonBackground", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NormalText_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NormalText_Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NormalTopScrollButtonArrow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NormalTopScrollButtonArrow", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NoRotation_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NoRotation_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NoShadow_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NoShadow_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NoSoftEdges_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NoSoftEdges_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NoSpacing_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NoSpacing_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NotEqualTo_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NotEqualTo_Medium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NuberPointNumberTitle_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NuberPointNumberTitle_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NullPercentNormal_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NullPercentNormal_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NullPercentNormalContrast_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NullPercentNormalContrast_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NumberBigLitterPoint_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NumberBigLitterPoint_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NumberBracket_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NumberBracket_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NumberLitterBracket_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NumberLitterBracket_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NumberLitterPoint_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NumberLitterPoint_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NumberPoint_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NumberPoint_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NumberPointNumber_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NumberPointNumber_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ObliqueBottomLeft_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ObliqueBottomLeft_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ObliqueBottomRight_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ObliqueBottomRight_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ObliqueTopLeft_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ObliqueTopLeft_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ObliqueTopRight_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ObliqueTopRight_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OddPage_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OddPage_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OffAxis1Left_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OffAxis1Left_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OffAxis1Right_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OffAxis1Right_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OffAxis1Top_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OffAxis1Top_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OffAxis2Left_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OffAxis2Left_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OffAxis2Right_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OffAxis2Right_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OffAxis2Top_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OffAxis2Top_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Office2007BlackBackground() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Office2007BlackBackground", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Office2007BlackProgressBar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Office2007BlackProgressBar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Office2007BlueBackground() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Office2007BlueBackground", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Office2007BlueProgressBar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Office2007BlueProgressBar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Office2007BlueTheme() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Office2007BlueTheme", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Office2007GrayTheme() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Office2007GrayTheme", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Office2007SilverBackground() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Office2007SilverBackground", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Office2007SilverProgressBar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Office2007SilverProgressBar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OffsetBottom_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OffsetBottom_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OffsetCenter_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OffsetCenter_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OffsetDiagonalBottomLeft_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OffsetDiagonalBottomLeft_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OffsetDiagonalBottomRight_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OffsetDiagonalBottomRight_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OffsetDiagonalTopLeft_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OffsetDiagonalTopLeft_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OffsetDiagonalTopRight_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OffsetDiagonalTopRight_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OffsetLeft_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OffsetLeft_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OffsetRight_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OffsetRight_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OffsetTop_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OffsetTop_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Omega_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Omega_Medium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property One_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("One_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Open_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Open_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Operator_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Operator_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Operator_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Operator_Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Orientation_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Orientation_Large", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Orientation_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Orientation_Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
