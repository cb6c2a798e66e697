Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property OutlineIndicator() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OutlineIndicator", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Overbrace_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Overbrace_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Page_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Page_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PageBorders_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PageBorders_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PageBorders_ScreenTip() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PageBorders_ScreenTip", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PageBorders_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PageBorders_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PageColor_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PageColor_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PageColor_ScreenTip() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PageColor_ScreenTip", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PageColor_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PageColor_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PageSetup_ScreenTip() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PageSetup_ScreenTip", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Paragraph_ScreenTip() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Paragraph_ScreenTip", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PartialDifferential_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PartialDifferential_Medium", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PasteSmall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PasteSmall", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PasteSpecial() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PasteSpecial", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Percentage_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Percentage_Medium", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PerspectiveAbove_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PerspectiveAbove_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PerspectiveBelow_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PerspectiveBelow_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PerspectiveContrastingLeft_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PerspectiveContrastingLeft_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PerspectiveContrastingRight_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PerspectiveContrastingRight_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PerspectiveDiagonalLowerLeft_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PerspectiveDiagonalLowerLeft_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PerspectiveDiagonalLowerRight_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PerspectiveDiagonalLowerRight_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PerspectiveDiagonalUpperLeft_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PerspectiveDiagonalUpperLeft_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PerspectiveDiagonalUpperRight_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PerspectiveDiagonalUpperRight_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PerspectiveFront_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PerspectiveFront_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PerspectiveHeroicExtremeLeft_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PerspectiveHeroicExtremeLeft_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PerspectiveHeroicExtremeRight_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PerspectiveHeroicExtremeRight_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PerspectiveLeft_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PerspectiveLeft_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PerspectiveRelaxed_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PerspectiveRelaxed_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PerspectiveRelaxedModerately_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PerspectiveRelaxedModerately_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PerspectiveRight_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PerspectiveRight_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PerspectiveShadowWhite_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PerspectiveShadowWhite_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Phi_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Phi_Medium", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pi_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pi_Medium", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PictureBorder_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PictureBorder_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PictureCorrectionsOptions() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PictureCorrectionsOptions", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PictureEffects_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PictureEffects_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PictureStylesGallery_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PictureStylesGallery_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PictureStylesLauncherButtonScreenTip_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PictureStylesLauncherButtonScreenTip_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PictureToolsQuickStyles_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PictureToolsQuickStyles_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PiOver2_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PiOver2_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PlayProgress() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PlayProgress", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Plus_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Plus_Medium", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PlusEqual_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PlusEqual_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PlusMinus_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PlusMinus_Medium", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property point_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("point_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Portrait_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Portrait_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Position_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Position_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Position_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Position_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Prepare_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Prepare_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Preset_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Preset_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Preset1_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Preset1_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Preset10_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Preset10_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Preset11_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Preset11_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Preset12_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Preset12_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Preset2_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Preset2_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Preset3_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Preset3_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Preset4_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Preset4_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Preset5_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Preset5_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Preset6_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Preset6_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Preset7_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Preset7_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Preset8_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Preset8_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Preset9_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Preset9_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Previous_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Previous_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Previous_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Previous_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PreviousChanges_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PreviousChanges_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Print_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Print_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PrintLayoutIndicator() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PrintLayoutIndicator", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PrintLayoutSmall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PrintLayoutSmall", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PrintPreview_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Product1_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Product1_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Product2_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Product2_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Product3_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Product3_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Product4_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Product4_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Product5_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Product5_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Professional_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Professional_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Proofing_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Proofing_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Properties_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Properties_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ProportionalTo_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ProportionalTo_Medium", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ProtectDocument_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ProtectDocument_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ProtectedDocument_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ProtectedDocument_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PsevdoRomanNumeralPoint_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PsevdoRomanNumeralPoint_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Publish_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Publish_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QuickPrint_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("QuickPrint_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QuickStyles_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("QuickStyles_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QuickStyles_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("QuickStyles_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Quote_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Quote_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Radical_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Radical_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Radical_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Radical_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RadicalSign_Medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RadicalSign_Medium", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RadicalWithDegree_Large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RadicalWithDegree_Large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RecentlyUsedShapes1_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RecentlyUsedShapes1_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RecentlyUsedShapes10_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RecentlyUsedShapes10_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RecentlyUsedShapes11_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RecentlyUsedShapes11_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RecentlyUsedShapes12_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RecentlyUsedShapes12_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RecentlyUsedShapes13_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RecentlyUsedShapes13_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RecentlyUsedShapes14_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RecentlyUsedShapes14_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RecentlyUsedShapes15_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RecentlyUsedShapes15_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RecentlyUsedShapes16_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RecentlyUsedShapes16_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RecentlyUsedShapes17_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RecentlyUsedShapes17_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RecentlyUsedShapes18_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RecentlyUsedShapes18_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RecentlyUsedShapes2_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RecentlyUsedShapes2_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RecentlyUsedShapes3_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RecentlyUsedShapes3_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RecentlyUsedShapes4_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RecentlyUsedShapes4_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RecentlyUsedShapes5_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RecentlyUsedShapes5_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RecentlyUsedShapes6_Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RecentlyUsedShapes6_Small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
