#pragma warning disable 1591

namespace Elegant.Ui.Samples.RibbonUISample.Properties {
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")]
    internal partial class Resources {
        
        private static global::System.Resources.ResourceManager resourceMan;
        
        private static global::System.Globalization.CultureInfo resourceCulture;

        [global::System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")]
        internal Resources() {
        }

        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Resources.ResourceManager ResourceManager {
            get {
                if ((resourceMan == null)) {
                    global::System.Resources.ResourceManager temp = new global::System.Resources.ResourceManager("Elegant.Ui.Samples.RibbonUISample.Properties.Resources", typeof(Resources).Assembly);
                    resourceMan = temp;
                }
                return resourceMan;
            }
        }

        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Globalization.CultureInfo Culture {
            get {
                return resourceCulture;
            }
            set {
                resourceCulture = value;
            }
        }

        internal static System.Drawing.Bitmap _1_2EmptyMatrix_Large {
            get {
                object obj = ResourceManager.GetObject("_1_2EmptyMatrix_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _1_3EmptyMatrix_Large {
            get {
                object obj = ResourceManager.GetObject("_1_3EmptyMatrix_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _10Point_Large {
            get {
                object obj = ResourceManager.GetObject("_10Point_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _1Point_Large {
            get {
                object obj = ResourceManager.GetObject("_1Point_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _2_1EmptyMatrix_Large {
            get {
                object obj = ResourceManager.GetObject("_2_1EmptyMatrix_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _2_2EmptyMatrix_Large {
            get {
                object obj = ResourceManager.GetObject("_2_2EmptyMatrix_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _2_2IdentityMatrix1_Large {
            get {
                object obj = ResourceManager.GetObject("_2_2IdentityMatrix1_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _2_2IdentityMatrix2_Large {
            get {
                object obj = ResourceManager.GetObject("_2_2IdentityMatrix2_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _2_3EmptyMatrix_Large {
            get {
                object obj = ResourceManager.GetObject("_2_3EmptyMatrix_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _2_5Point_Large {
            get {
                object obj = ResourceManager.GetObject("_2_5Point_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _25Point_Large {
            get {
                object obj = ResourceManager.GetObject("_25Point_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _3_1EmptyMatrix_Large {
            get {
                object obj = ResourceManager.GetObject("_3_1EmptyMatrix_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _3_2EmptyMatrix_Large {
            get {
                object obj = ResourceManager.GetObject("_3_2EmptyMatrix_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _3_3EmptyMatrix_Large {
            get {
                object obj = ResourceManager.GetObject("_3_3EmptyMatrix_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _3_3IdentityMatrix1_Large {
            get {
                object obj = ResourceManager.GetObject("_3_3IdentityMatrix1_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _3_3IdentityMatrix2_Large {
            get {
                object obj = ResourceManager.GetObject("_3_3IdentityMatrix2_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _3DRotation_Large {
            get {
                object obj = ResourceManager.GetObject("_3DRotation_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _50Point_Large {
            get {
                object obj = ResourceManager.GetObject("_50Point_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap _5Point_Large {
            get {
                object obj = ResourceManager.GetObject("_5Point_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap A4_Large {
            get {
                object obj = ResourceManager.GetObject("A4_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap A5_Large {
            get {
                object obj = ResourceManager.GetObject("A5_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Accent_Large {
            get {
                object obj = ResourceManager.GetObject("Accent_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Accent_Small {
            get {
                object obj = ResourceManager.GetObject("Accent_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor1_11PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor1_11PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor1_18PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor1_18PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor1_5PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor1_5PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor1_8PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor1_8PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor1Dark_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor1Dark_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor1Light_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor1Light_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor2_11PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor2_11PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor2_18PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor2_18PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor2_5PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor2_5PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor2_8PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor2_8PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor2Dark_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor2Dark_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor2Light_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor2Light_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor3_11PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor3_11PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor3_18PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor3_18PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor3_5PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor3_5PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor3_8PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor3_8PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor3Dark_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor3Dark_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor3Light_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor3Light_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor4_11PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor4_11PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor4_18PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor4_18PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor4_5PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor4_5PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor4_8PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor4_8PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor4Dark_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor4Dark_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor4Light_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor4Light_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor5_11PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor5_11PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor5_18PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor5_18PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor5_5PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor5_5PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor5_8PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor5_8PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor5Dark_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor5Dark_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor5Light_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor5Light_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor6_11PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor6_11PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor6_18PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor6_18PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor6_5PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor6_5PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor6_8PtGlow_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor6_8PtGlow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor6Dark_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor6Dark_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AccentColor6Light_Large {
            get {
                object obj = ResourceManager.GetObject("AccentColor6Light_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Accept_Large {
            get {
                object obj = ResourceManager.GetObject("Accept_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AcceptChange_Small {
            get {
                object obj = ResourceManager.GetObject("AcceptChange_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Acute_Large {
            get {
                object obj = ResourceManager.GetObject("Acute_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Add10Percent_Large {
            get {
                object obj = ResourceManager.GetObject("Add10Percent_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Add10PercentContrast_Large {
            get {
                object obj = ResourceManager.GetObject("Add10PercentContrast_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Add20Percent_Large {
            get {
                object obj = ResourceManager.GetObject("Add20Percent_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Add20PercentContrast_Large {
            get {
                object obj = ResourceManager.GetObject("Add20PercentContrast_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Add30Percent_Large {
            get {
                object obj = ResourceManager.GetObject("Add30Percent_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Add30PercentContrast_Large {
            get {
                object obj = ResourceManager.GetObject("Add30PercentContrast_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Add40Percent_Large {
            get {
                object obj = ResourceManager.GetObject("Add40Percent_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Add40PercentContrast_Large {
            get {
                object obj = ResourceManager.GetObject("Add40PercentContrast_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AddADigitalSignature_Large {
            get {
                object obj = ResourceManager.GetObject("AddADigitalSignature_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AddNewPlaceHolder_Small {
            get {
                object obj = ResourceManager.GetObject("AddNewPlaceHolder_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AddNewSource_Small {
            get {
                object obj = ResourceManager.GetObject("AddNewSource_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AddText_Small {
            get {
                object obj = ResourceManager.GetObject("AddText_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedBinaryOperators01 {
            get {
                object obj = ResourceManager.GetObject("AdvancedBinaryOperators01", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedBinaryOperators02 {
            get {
                object obj = ResourceManager.GetObject("AdvancedBinaryOperators02", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedBinaryOperators03 {
            get {
                object obj = ResourceManager.GetObject("AdvancedBinaryOperators03", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedBinaryOperators04 {
            get {
                object obj = ResourceManager.GetObject("AdvancedBinaryOperators04", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedBinaryOperators05 {
            get {
                object obj = ResourceManager.GetObject("AdvancedBinaryOperators05", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedBinaryOperators06 {
            get {
                object obj = ResourceManager.GetObject("AdvancedBinaryOperators06", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedBinaryOperators07 {
            get {
                object obj = ResourceManager.GetObject("AdvancedBinaryOperators07", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedBinaryOperators08 {
            get {
                object obj = ResourceManager.GetObject("AdvancedBinaryOperators08", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedBinaryOperators09 {
            get {
                object obj = ResourceManager.GetObject("AdvancedBinaryOperators09", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedBinaryOperators10 {
            get {
                object obj = ResourceManager.GetObject("AdvancedBinaryOperators10", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedBinaryOperators11 {
            get {
                object obj = ResourceManager.GetObject("AdvancedBinaryOperators11", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedBinaryOperators12 {
            get {
                object obj = ResourceManager.GetObject("AdvancedBinaryOperators12", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedBinaryOperators13 {
            get {
                object obj = ResourceManager.GetObject("AdvancedBinaryOperators13", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedRelationalOperators02 {
            get {
                object obj = ResourceManager.GetObject("AdvancedRelationalOperators02", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedRelationalOperators03 {
            get {
                object obj = ResourceManager.GetObject("AdvancedRelationalOperators03", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedRelationalOperators04 {
            get {
                object obj = ResourceManager.GetObject("AdvancedRelationalOperators04", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedRelationalOperators05 {
            get {
                object obj = ResourceManager.GetObject("AdvancedRelationalOperators05", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedRelationalOperators06 {
            get {
                object obj = ResourceManager.GetObject("AdvancedRelationalOperators06", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedRelationalOperators07 {
            get {
                object obj = ResourceManager.GetObject("AdvancedRelationalOperators07", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedRelationalOperators08 {
            get {
                object obj = ResourceManager.GetObject("AdvancedRelationalOperators08", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedRelationalOperators09 {
            get {
                object obj = ResourceManager.GetObject("AdvancedRelationalOperators09", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedRelationalOperators10 {
            get {
                object obj = ResourceManager.GetObject("AdvancedRelationalOperators10", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedRelationalOperators11 {
            get {
                object obj = ResourceManager.GetObject("AdvancedRelationalOperators11", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedRelationalOperators12 {
            get {
                object obj = ResourceManager.GetObject("AdvancedRelationalOperators12", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AdvancedRelationalOperators13 {
            get {
                object obj = ResourceManager.GetObject("AdvancedRelationalOperators13", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap After_Small {
            get {
                object obj = ResourceManager.GetObject("After_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Alef_Medium {
            get {
                object obj = ResourceManager.GetObject("Alef_Medium", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Align_Large {
            get {
                object obj = ResourceManager.GetObject("Align_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Align_Small {
            get {
                object obj = ResourceManager.GetObject("Align_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AlignBottom_Small {
            get {
                object obj = ResourceManager.GetObject("AlignBottom_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AlignCenter_Small {
            get {
                object obj = ResourceManager.GetObject("AlignCenter_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AlignMiddle_Small {
            get {
                object obj = ResourceManager.GetObject("AlignMiddle_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AlignRight_Small {
            get {
                object obj = ResourceManager.GetObject("AlignRight_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AlignTop_Small {
            get {
                object obj = ResourceManager.GetObject("AlignTop_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap AlmostEqualToAsimptoticTo_Medium {
            get {
                object obj = ResourceManager.GetObject("AlmostEqualToAsimptoticTo_Medium", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Alpha_Medium {
            get {
                object obj = ResourceManager.GetObject("Alpha_Medium", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Angle_Large {
            get {
                object obj = ResourceManager.GetObject("Angle_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap ApplicationButtonStyleAzure {
            get {
                object obj = ResourceManager.GetObject("ApplicationButtonStyleAzure", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap ApplicationButtonStyleBrown {
            get {
                object obj = ResourceManager.GetObject("ApplicationButtonStyleBrown", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap ApplicationButtonStyleCyan {
            get {
                object obj = ResourceManager.GetObject("ApplicationButtonStyleCyan", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap ApplicationButtonStyleDarkBlue {
            get {
                object obj = ResourceManager.GetObject("ApplicationButtonStyleDarkBlue", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap ApplicationButtonStyleGreen {
            get {
                object obj = ResourceManager.GetObject("ApplicationButtonStyleGreen", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap ApplicationButtonStyleOlive {
            get {
                object obj = ResourceManager.GetObject("ApplicationButtonStyleOlive", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap ApplicationButtonStyleOrange {
            get {
                object obj = ResourceManager.GetObject("ApplicationButtonStyleOrange", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap ApplicationButtonStylePurple {
            get {
                object obj = ResourceManager.GetObject("ApplicationButtonStylePurple", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap ApplicationButtonStyleRose {
            get {
                object obj = ResourceManager.GetObject("ApplicationButtonStyleRose", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap ApplicationButtonStyleRust {
            get {
                object obj = ResourceManager.GetObject("ApplicationButtonStyleRust", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap ApplicationButtonStyleViolet {
            get {
                object obj = ResourceManager.GetObject("ApplicationButtonStyleViolet", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap ApplyStyle_Small {
            get {
                object obj = ResourceManager.GetObject("ApplyStyle_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Approximately_Medium {
            get {
                object obj = ResourceManager.GetObject("Approximately_Medium", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap ApproximatelyEqualTo_Medium {
            get {
                object obj = ResourceManager.GetObject("ApproximatelyEqualTo_Medium", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap arrow_Large {
            get {
                object obj = ResourceManager.GetObject("arrow_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Arrows01 {
            get {
                object obj = ResourceManager.GetObject("Arrows01", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Arrows02 {
            get {
                object obj = ResourceManager.GetObject("Arrows02", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Arrows03 {
            get {
                object obj = ResourceManager.GetObject("Arrows03", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Arrows04 {
            get {
                object obj = ResourceManager.GetObject("Arrows04", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap Arrows05 {
            get {
                object obj = ResourceManager.GetObject("Arrows05", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap ArtDeco_Large {
            get {
                object obj = ResourceManager.GetObject("ArtDeco_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
    }
}

#pragma warning restore 1591
