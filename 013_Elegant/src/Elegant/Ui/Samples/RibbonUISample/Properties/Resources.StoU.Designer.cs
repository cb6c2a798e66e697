namespace Elegant.Ui.Samples.RibbonUISample.Properties {
    internal partial class Resources {
        
        internal static global::System.Drawing.Bitmap ShowHideGroupIcon {
            get {
                object obj = ResourceManager.GetObject("ShowHideGroupIcon", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap ShowMarkup_Small {
            get {
                object obj = ResourceManager.GetObject("ShowMarkup_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap ShowNotes_Small {
            get {
                object obj = ResourceManager.GetObject("ShowNotes_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap ShowSourceDocument_Small {
            get {
                object obj = ResourceManager.GetObject("ShowSourceDocument_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap ShowSourceDocuments_Large {
            get {
                object obj = ResourceManager.GetObject("ShowSourceDocuments_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Sigma_Medium {
            get {
                object obj = ResourceManager.GetObject("Sigma_Medium", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SignatureLine_ScreenTip {
            get {
                object obj = ResourceManager.GetObject("SignatureLine_ScreenTip", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SimpleFrameBlack_Large {
            get {
                object obj = ResourceManager.GetObject("SimpleFrameBlack_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SimpleFrameWhite_Large {
            get {
                object obj = ResourceManager.GetObject("SimpleFrameWhite_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SineFunction_Large {
            get {
                object obj = ResourceManager.GetObject("SineFunction_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SingleBracket1_Large {
            get {
                object obj = ResourceManager.GetObject("SingleBracket1_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SingleBracket2_Large {
            get {
                object obj = ResourceManager.GetObject("SingleBracket2_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SingleBracket3_Large {
            get {
                object obj = ResourceManager.GetObject("SingleBracket3_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SingleBracket4_Large {
            get {
                object obj = ResourceManager.GetObject("SingleBracket4_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SingleBracket5_Large {
            get {
                object obj = ResourceManager.GetObject("SingleBracket5_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SingleBracket6_Large {
            get {
                object obj = ResourceManager.GetObject("SingleBracket6_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SingleBracket7_Large {
            get {
                object obj = ResourceManager.GetObject("SingleBracket7_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SingleBracket8_Large {
            get {
                object obj = ResourceManager.GetObject("SingleBracket8_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Size_Large {
            get {
                object obj = ResourceManager.GetObject("Size_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Size_Small {
            get {
                object obj = ResourceManager.GetObject("Size_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SizeLauncherButtonScreenTip_Large {
            get {
                object obj = ResourceManager.GetObject("SizeLauncherButtonScreenTip_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SkewedFraction_Large {
            get {
                object obj = ResourceManager.GetObject("SkewedFraction_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Slope_Large {
            get {
                object obj = ResourceManager.GetObject("Slope_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SmallFraction_Large {
            get {
                object obj = ResourceManager.GetObject("SmallFraction_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SmallLatterPoint_Large {
            get {
                object obj = ResourceManager.GetObject("SmallLatterPoint_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SnipDiagonalCornerWhite_Large {
            get {
                object obj = ResourceManager.GetObject("SnipDiagonalCornerWhite_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SoftEdgeOval_Large {
            get {
                object obj = ResourceManager.GetObject("SoftEdgeOval_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SoftEdgeRectangle_Large {
            get {
                object obj = ResourceManager.GetObject("SoftEdgeRectangle_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SoftEdges_Large {
            get {
                object obj = ResourceManager.GetObject("SoftEdges_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SoftRound_Large {
            get {
                object obj = ResourceManager.GetObject("SoftRound_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Spelling_Grammar_Large {
            get {
                object obj = ResourceManager.GetObject("Spelling_Grammar_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SpellingAndGrammar_Large {
            get {
                object obj = ResourceManager.GetObject("SpellingAndGrammar_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap square_Large {
            get {
                object obj = ResourceManager.GetObject("square_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Square_Small {
            get {
                object obj = ResourceManager.GetObject("Square_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SquareRoot_Large {
            get {
                object obj = ResourceManager.GetObject("SquareRoot_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SquareRootWithDegree_Large {
            get {
                object obj = ResourceManager.GetObject("SquareRootWithDegree_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StackedFraction_Large {
            get {
                object obj = ResourceManager.GetObject("StackedFraction_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StackObject1_Large {
            get {
                object obj = ResourceManager.GetObject("StackObject1_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StackObject2_Large {
            get {
                object obj = ResourceManager.GetObject("StackObject2_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StarsAndBanners1_Small {
            get {
                object obj = ResourceManager.GetObject("StarsAndBanners1_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StarsAndBanners10_Small {
            get {
                object obj = ResourceManager.GetObject("StarsAndBanners10_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StarsAndBanners11_Small {
            get {
                object obj = ResourceManager.GetObject("StarsAndBanners11_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StarsAndBanners12_Small {
            get {
                object obj = ResourceManager.GetObject("StarsAndBanners12_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StarsAndBanners13_Small {
            get {
                object obj = ResourceManager.GetObject("StarsAndBanners13_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StarsAndBanners14_Small {
            get {
                object obj = ResourceManager.GetObject("StarsAndBanners14_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StarsAndBanners15_Small {
            get {
                object obj = ResourceManager.GetObject("StarsAndBanners15_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StarsAndBanners2_Small {
            get {
                object obj = ResourceManager.GetObject("StarsAndBanners2_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StarsAndBanners3_Small {
            get {
                object obj = ResourceManager.GetObject("StarsAndBanners3_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StarsAndBanners4_Small {
            get {
                object obj = ResourceManager.GetObject("StarsAndBanners4_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StarsAndBanners5_Small {
            get {
                object obj = ResourceManager.GetObject("StarsAndBanners5_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StarsAndBanners6_Small {
            get {
                object obj = ResourceManager.GetObject("StarsAndBanners6_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StarsAndBanners7_Small {
            get {
                object obj = ResourceManager.GetObject("StarsAndBanners7_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StarsAndBanners8_Small {
            get {
                object obj = ResourceManager.GetObject("StarsAndBanners8_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StarsAndBanners9_Small {
            get {
                object obj = ResourceManager.GetObject("StarsAndBanners9_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Strong_Large {
            get {
                object obj = ResourceManager.GetObject("Strong_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StyleComboBox_Small {
            get {
                object obj = ResourceManager.GetObject("StyleComboBox_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Styles_Small {
            get {
                object obj = ResourceManager.GetObject("Styles_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StyleSet_Small {
            get {
                object obj = ResourceManager.GetObject("StyleSet_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap StylesScreenTip_Large {
            get {
                object obj = ResourceManager.GetObject("StylesScreenTip_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Subscript_Large {
            get {
                object obj = ResourceManager.GetObject("Subscript_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SubscriptSuperscript_Large {
            get {
                object obj = ResourceManager.GetObject("SubscriptSuperscript_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Subtitle_Large {
            get {
                object obj = ResourceManager.GetObject("Subtitle_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SubtleEm_Large {
            get {
                object obj = ResourceManager.GetObject("SubtleEm_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SubtleRef_Large {
            get {
                object obj = ResourceManager.GetObject("SubtleRef_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Summation1_Large {
            get {
                object obj = ResourceManager.GetObject("Summation1_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Summation2_Large {
            get {
                object obj = ResourceManager.GetObject("Summation2_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Summation3_Large {
            get {
                object obj = ResourceManager.GetObject("Summation3_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Summation4_Large {
            get {
                object obj = ResourceManager.GetObject("Summation4_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Summation5_Large {
            get {
                object obj = ResourceManager.GetObject("Summation5_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Superscript_Large {
            get {
                object obj = ResourceManager.GetObject("Superscript_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SurfaceIntegral1_Large {
            get {
                object obj = ResourceManager.GetObject("SurfaceIntegral1_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SurfaceIntegral2_Large {
            get {
                object obj = ResourceManager.GetObject("SurfaceIntegral2_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SurfaceIntegral3_Large {
            get {
                object obj = ResourceManager.GetObject("SurfaceIntegral3_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SwitchWindowsSmall {
            get {
                object obj = ResourceManager.GetObject("SwitchWindowsSmall", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol1_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol1_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol10_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol10_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol11_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol11_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol12_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol12_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol13_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol13_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol14_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol14_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol15_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol15_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol16_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol16_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol17_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol17_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol18_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol18_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol19_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol19_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol2_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol2_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol20_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol20_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol3_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol3_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol4_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol4_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol5_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol5_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol6_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol6_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol7_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol7_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol8_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol8_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbol9_Small {
            get {
                object obj = ResourceManager.GetObject("Symbol9_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Symbols_Small {
            get {
                object obj = ResourceManager.GetObject("Symbols_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap System {
            get {
                object obj = ResourceManager.GetObject("System", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap SystemProgressBar {
            get {
                object obj = ResourceManager.GetObject("SystemProgressBar", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TableOfAuthorities_Small {
            get {
                object obj = ResourceManager.GetObject("TableOfAuthorities_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TableOfContents_Large {
            get {
                object obj = ResourceManager.GetObject("TableOfContents_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TableOfContents_Small {
            get {
                object obj = ResourceManager.GetObject("TableOfContents_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TableSmall {
            get {
                object obj = ResourceManager.GetObject("TableSmall", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TangentFunction_Large {
            get {
                object obj = ResourceManager.GetObject("TangentFunction_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Tau_Medium {
            get {
                object obj = ResourceManager.GetObject("Tau_Medium", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TextBoxSmall {
            get {
                object obj = ResourceManager.GetObject("TextBoxSmall", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TextColor2Dark_Large {
            get {
                object obj = ResourceManager.GetObject("TextColor2Dark_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TextHightlightColorImage {
            get {
                object obj = ResourceManager.GetObject("TextHightlightColorImage", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TextWrapping_Large {
            get {
                object obj = ResourceManager.GetObject("TextWrapping_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TextWrapping_ScreenTip {
            get {
                object obj = ResourceManager.GetObject("TextWrapping_ScreenTip", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TextWrapping_Small {
            get {
                object obj = ResourceManager.GetObject("TextWrapping_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TextWrappingOfBreaks_Large {
            get {
                object obj = ResourceManager.GetObject("TextWrappingOfBreaks_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap ThemeColors_Small {
            get {
                object obj = ResourceManager.GetObject("ThemeColors_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap ThemeEffects_Small {
            get {
                object obj = ResourceManager.GetObject("ThemeEffects_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap ThemeFonts_Small {
            get {
                object obj = ResourceManager.GetObject("ThemeFonts_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Themes_Large {
            get {
                object obj = ResourceManager.GetObject("Themes_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Themes_Small {
            get {
                object obj = ResourceManager.GetObject("Themes_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap ThereDoesNotExist_Medium {
            get {
                object obj = ResourceManager.GetObject("ThereDoesNotExist_Medium", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap ThereExist_Medium {
            get {
                object obj = ResourceManager.GetObject("ThereExist_Medium", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Therefore_Medium {
            get {
                object obj = ResourceManager.GetObject("Therefore_Medium", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Thesaurus_Large {
            get {
                object obj = ResourceManager.GetObject("Thesaurus_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Thesaurus_Small {
            get {
                object obj = ResourceManager.GetObject("Thesaurus_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Theta_Medium {
            get {
                object obj = ResourceManager.GetObject("Theta_Medium", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap ThetaVariant_Medium {
            get {
                object obj = ResourceManager.GetObject("ThetaVariant_Medium", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap ThickMatteBlack_Large {
            get {
                object obj = ResourceManager.GetObject("ThickMatteBlack_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Three_Large {
            get {
                object obj = ResourceManager.GetObject("Three_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Through_Small {
            get {
                object obj = ResourceManager.GetObject("Through_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Tight_Small {
            get {
                object obj = ResourceManager.GetObject("Tight_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TightReflection4PtOffset_Large {
            get {
                object obj = ResourceManager.GetObject("TightReflection4PtOffset_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TightReflection8PtOffset_Large {
            get {
                object obj = ResourceManager.GetObject("TightReflection8PtOffset_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TightReflectionToughing_Large {
            get {
                object obj = ResourceManager.GetObject("TightReflectionToughing_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Tilde_Large {
            get {
                object obj = ResourceManager.GetObject("Tilde_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Title_Large {
            get {
                object obj = ResourceManager.GetObject("Title_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap ToolsLauncherButtonScreenTip_Large {
            get {
                object obj = ResourceManager.GetObject("ToolsLauncherButtonScreenTip_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TopAndBottom_Small {
            get {
                object obj = ResourceManager.GetObject("TopAndBottom_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TrackChanges_Large {
            get {
                object obj = ResourceManager.GetObject("TrackChanges_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TrackChanges_Small {
            get {
                object obj = ResourceManager.GetObject("TrackChanges_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Tracking_Small {
            get {
                object obj = ResourceManager.GetObject("Tracking_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Translate_Large {
            get {
                object obj = ResourceManager.GetObject("Translate_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Translate_Small {
            get {
                object obj = ResourceManager.GetObject("Translate_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TranslationScreenTip_Small {
            get {
                object obj = ResourceManager.GetObject("TranslationScreenTip_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap TripleDot_Large {
            get {
                object obj = ResourceManager.GetObject("TripleDot_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Two_Large {
            get {
                object obj = ResourceManager.GetObject("Two_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Underline {
            get {
                object obj = ResourceManager.GetObject("Underline", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Ungroup_Small {
            get {
                object obj = ResourceManager.GetObject("Ungroup_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Union_Medium {
            get {
                object obj = ResourceManager.GetObject("Union_Medium", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
    }
}
