#pragma warning disable 1591

namespace Elegant.Ui.Samples.RibbonUISample
{
    using System;

    using Elegant.Ui;

    /// <summary>
    /// Represents the main form.
    /// </summary>
    public partial class MainForm
    {
        #region Methods

        /// <summary>
        /// Part 8 of initialize component.
        /// </summary>
        private void InitializeComponentPart8()
        {
            // this.LargeOperatorGallery
            this.LargeOperatorGallery.Text = @"Large Operator";

            // this.BracketGallery

            this.BracketGallery.CommandName = @"Bracket";
            this.SampleRibbon.SetGalleryItemHeightMeasurementMode(this.BracketGallery, GalleryItemHeightMeasurementMode.FirstContainerFromTopLeftCorner);
            this.BracketGallery.Id = @"adcc61a0-7661-4c57-af6f-df426bdc012d";
            this.BracketGallery.InformativenessMaximumLevel = @"Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
            this.BracketGallery.InformativenessMinimumLevel = @"Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownSmallImageWithText";
            this.BracketGallery.InteractionMode = GalleryInteractionMode.PopupMode1;
            this.BracketGallery.ItemCategories.AddRange(new GalleryItemCategory[]
            {
                new GalleryItemCategory("Brackets", "Brackets", false, true),
                new GalleryItemCategory("Brackets with Separators", "Brackets with Separators", false, true),
                new GalleryItemCategory("Single Brackets", "Single Brackets", false, true),
                new GalleryItemCategory("Cases and Stacks", "Cases and Stacks", false, true),
            });
            this.BracketGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
            this.BracketGallery.ItemContentPadding = new System.Windows.Forms.Padding(2);
            this.BracketGallery.ItemHeight = 104;
            this.BracketGallery.Items.AddRange(new object[]
                                                   {
                                                       new GalleryItem(Properties.Resources.Brackets1_Large, null, "Brackets", "Brackets"),
                                                       new GalleryItem(Properties.Resources.Brackets2_Large, null, "Brackets", "Brackets"),
                                                       new GalleryItem(Properties.Resources.Brackets3_Large, null, "Brackets", "Brackets"),
                                                       new GalleryItem(Properties.Resources.Brackets4_Large, null, "Brackets", "Brackets"),
                                                       new GalleryItem(Properties.Resources.Brackets5_Large, null, "Brackets", "Brackets"),
                                                       new GalleryItem(Properties.Resources.Brackets6_Large, null, "Brackets", "Brackets"),
                                                       new GalleryItem(Properties.Resources.Brackets7_Large, null, "Brackets", "Brackets"),
                                                       new GalleryItem(Properties.Resources.Brackets8_Large, null, "Brackets", "Brackets"),
                                                       new GalleryItem(Properties.Resources.BracketsWithSeparators1_Large, null, "Brackets with Separators", "Brackets with Separators"),
                                                       new GalleryItem(Properties.Resources.BracketsWithSeparators2_Large, null, "Brackets with Separators", "Brackets with Separators"),
                                                       new GalleryItem(Properties.Resources.BracketsWithSeparators3_Large, null, "Brackets with Separators", "Brackets with Separators"),
                                                       new GalleryItem(Properties.Resources.BracketsWithSeparators4_Large, null, "Brackets with Separators", "Brackets with Separators"),
                                                       new GalleryItem(Properties.Resources.SingleBracket1_Large, null, "Single Bracket", "Single Brackets"),
                                                       new GalleryItem(Properties.Resources.SingleBracket2_Large, null, "Single Bracket", "Single Brackets"),
                                                       new GalleryItem(Properties.Resources.SingleBracket3_Large, null, "Single Bracket", "Single Brackets"),
                                                       new GalleryItem(Properties.Resources.SingleBracket4_Large, null, "Single Bracket", "Single Brackets"),
                                                       new GalleryItem(Properties.Resources.SingleBracket5_Large, null, "Single Bracket", "Single Brackets"),
                                                       new GalleryItem(Properties.Resources.SingleBracket6_Large, null, "Single Bracket", "Single Brackets"),
                                                       new GalleryItem(Properties.Resources.SingleBracket7_Large, null, "Single Bracket", "Single Brackets"),
                                                       new GalleryItem(Properties.Resources.SingleBracket8_Large, null, "Single Bracket", "Single Brackets"),
                                                       new GalleryItem(Properties.Resources.CasesTwoConditions_Large, null, "Cases (Two Conditions)", "Cases and Stacks"),
                                                       new GalleryItem(Properties.Resources.CasesThreeConditions_Large, null, "Cases (Three Conditions)", "Cases and Stacks"),
                                                       new GalleryItem(Properties.Resources.StackObject1_Large, null, "Stack Object", "Cases and Stacks"),
                                                       new GalleryItem(Properties.Resources.StackObject2_Large, null, "Stack Object", "Cases and Stacks"),              
                                                   });
            this.BracketGallery.ItemWidth = 82;
            this.BracketGallery.KeyTip = "B";
            this.BracketGallery.LargeImages.Images.AddRange(new ControlImage[]
            {
                new ControlImage("Normal", Properties.Resources.Bracket_Large),
            });
            this.EquationToolsStructuresGroup.SetLayoutGroupName(this.BracketGallery, @"Structures2");
            this.BracketGallery.Location = new System.Drawing.Point(239, 2);
            this.BracketGallery.Name = "BracketGallery";
            this.BracketGallery.Popup.PlacementMode = PopupPlacementMode.RightOfOwner;
            this.BracketGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.BracketGallery.ScreenTip.Caption = @"Bracket";
            this.BracketGallery.ScreenTip.Text = @"Add a delimiter to the equation.";
            this.BracketGallery.Size = new System.Drawing.Size(43, 0);
            this.BracketGallery.SmallImages.Images.AddRange(new ControlImage[]
            {
                new ControlImage("Normal", Properties.Resources.Bracket_Small),
            });
            this.BracketGallery.TabIndex = 5;
            this.BracketGallery.Text = @"Bracket";

            // this.FunctionGallery

            this.FunctionGallery.CommandName = @"Function";
            this.SampleRibbon.SetGalleryItemHeightMeasurementMode(this.FunctionGallery, GalleryItemHeightMeasurementMode.FirstContainerFromTopLeftCorner);
            this.FunctionGallery.Id = @"f636cf7f-0c40-49b2-b75c-ca0c4fdc9bd6";
            this.FunctionGallery.InformativenessMaximumLevel = @"Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
            this.FunctionGallery.InformativenessMinimumLevel = @"Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownSmallImageWithText";
            this.FunctionGallery.InteractionMode = GalleryInteractionMode.PopupMode1;
            this.FunctionGallery.ItemCategories.AddRange(new GalleryItemCategory[]
                                                             {
                                                                 new GalleryItemCategory("Trigonometric Functions", "Trigonometric Functions", false, true),
                                                                 new GalleryItemCategory("Inverse Functions", "Inverse Functions", false, true),
                                                             });
            this.FunctionGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
            this.FunctionGallery.ItemContentPadding = new System.Windows.Forms.Padding(2);
            this.FunctionGallery.ItemHeight = 104;
            this.FunctionGallery.Items.AddRange(new object[]
                                                    {
                                                        new GalleryItem(Properties.Resources.SineFunction_Large, null, "Sine Function", "Trigonometric Functions"),
                                                        new GalleryItem(Properties.Resources.CosineFunction_Large, null, "Cosine Function", "Trigonometric Functions"),
                                                        new GalleryItem(Properties.Resources.TangentFunction_Large, null, "Tangent Function", "Trigonometric Functions"),
                                                        new GalleryItem(Properties.Resources.CosecantFunction_Large, null, "Cosecant Function", "Trigonometric Functions"),
                                                        new GalleryItem(Properties.Resources.SecantFunction_Large, null, "Secant Function", "Trigonometric Functions"),
                                                        new GalleryItem(Properties.Resources.CotangetFunction_Large, null, "Cotangent Function", "Trigonometric Functions"),
                                                        new GalleryItem(Properties.Resources.InverseSineFunction_Large, null, "Inverse Sine Function", "Inverse Functions"),
                                                        new GalleryItem(Properties.Resources.InverseCosineFunction_Large, null, "Inverse Cosine Function", "Inverse Functions"),
                                                        new GalleryItem(Properties.Resources.InverseTangentFunction_Large, null, "Inverse Tangent Function", "Inverse Functions"),
                                                        new GalleryItem(Properties.Resources.InverseCosecantFunction_Large, null, "Inverse Cosecant Function", "Inverse Functions"),
                                                        new GalleryItem(Properties.Resources.InverseSecantFunction_Large, null, "Inverse Secant Function", "Inverse Functions"),
                                                        new GalleryItem(Properties.Resources.InverseCotangentFunction_Large, null, "Inverse Cotangent Function", "Inverse Functions"),
                                                    });
            this.FunctionGallery.ItemWidth = 82;
            this.FunctionGallery.KeyTip = "U";
            this.FunctionGallery.LargeImages.Images.AddRange(new ControlImage[]
            {
                new ControlImage("Normal", Properties.Resources.Function_Large),
            });
            this.EquationToolsStructuresGroup.SetLayoutGroupName(this.FunctionGallery, @"Structures2");
            this.FunctionGallery.Location = new System.Drawing.Point(284, 2);
            this.FunctionGallery.Name = "FunctionGallery";
            this.FunctionGallery.Popup.PlacementMode = PopupPlacementMode.RightOfOwner;
            this.FunctionGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.FunctionGallery.PopupMinimumItemsInRowCount = 3;
            this.FunctionGallery.ScreenTip.Caption = @"Function";
            this.FunctionGallery.ScreenTip.Text = @"Add a trigonometric function to the equation.";
            this.FunctionGallery.Size = new System.Drawing.Size(47, 0);
            this.FunctionGallery.SmallImages.Images.AddRange(new ControlImage[]
            {
                new ControlImage("Normal", Properties.Resources.Function_Small),
            });
            this.FunctionGallery.TabIndex = 6;
            this.FunctionGallery.Text = @"Function";

            // this.AccentGallery

            this.AccentGallery.CommandName = @"Accent";
            this.SampleRibbon.SetGalleryItemHeightMeasurementMode(this.AccentGallery, GalleryItemHeightMeasurementMode.FirstContainerFromTopLeftCorner);
            this.AccentGallery.Id = @"170e104b-91af-4006-b95e-446b31eb57a4";
            this.AccentGallery.InformativenessMaximumLevel = @"Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
            this.AccentGallery.InformativenessMinimumLevel = @"Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownSmallImageWithText";
            this.AccentGallery.InteractionMode = GalleryInteractionMode.PopupMode1;
            this.AccentGallery.ItemCategories.AddRange(new GalleryItemCategory[]
                                                           {
                                                               new GalleryItemCategory("Accents", "Accents", false, true),
                                                           });
            this.AccentGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
            this.AccentGallery.ItemContentPadding = new System.Windows.Forms.Padding(2);
            this.AccentGallery.ItemHeight = 80;
            this.AccentGallery.Items.AddRange(new object[]
                                                  {
                                                      new GalleryItem(Properties.Resources.Dot_Large, null, "Dot", "Accents"),
                                                      new GalleryItem(Properties.Resources.DoubleDot_Large, null, "Double Dot", "Accents"),
                                                      new GalleryItem(Properties.Resources.TripleDot_Large, null, "Triple Dot", "Accents"),
                                                      new GalleryItem(Properties.Resources.Hat_Large, null, "Hat", "Accents"),
                                                      new GalleryItem(Properties.Resources.Check_Large, null, "Check", "Accents"),
                                                      new GalleryItem(Properties.Resources.Acute_Large, null, "Acute", "Accents"),
                                                      new GalleryItem(Properties.Resources.Grave_Large, null, "Grave", "Accents"),
                                                      new GalleryItem(Properties.Resources.Breve_Large, null, "Breve", "Accents"),
                                                      new GalleryItem(Properties.Resources.Tilde_Large, null, "Tilde", "Accents"),
                                                      new GalleryItem(Properties.Resources.Bar_Large, null, "Bar", "Accents"),
                                                      new GalleryItem(Properties.Resources.DoubleOverbar_Large, null, "Double Overbar", "Accents"),
                                                      new GalleryItem(Properties.Resources.Overbrace_Large, null, "Overbrace", "Accents"),
                                                  });
            this.AccentGallery.ItemWidth = 54;
            this.AccentGallery.KeyTip = "A";
            this.AccentGallery.LargeImages.Images.AddRange(new ControlImage[]
                                                               {
                                                                   new ControlImage("Normal", Properties.Resources.Accent_Large),
                                                               });
            this.EquationToolsStructuresGroup.SetLayoutGroupName(this.AccentGallery, @"Structures2");
            this.AccentGallery.Location = new System.Drawing.Point(333, 2);
            this.AccentGallery.Name = "AccentGallery";
            this.AccentGallery.Popup.PlacementMode = PopupPlacementMode.RightOfOwner;
            this.AccentGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.AccentGallery.ScreenTip.Caption = @"Accent";
            this.AccentGallery.ScreenTip.Text = @"Add an accent mark to the equation.";
            this.AccentGallery.Size = new System.Drawing.Size(42, 0);
            this.AccentGallery.SmallImages.Images.AddRange(new ControlImage[]
                                                               {
                                                                   new ControlImage("Normal", Properties.Resources.Accent_Small),
                                                               });
            this.AccentGallery.TabIndex = 7;
            this.AccentGallery.Text = @"Accent";

            // this.LimitAndLogGallery

            this.LimitAndLogGallery.CommandName = @"LimitAndLog";
            this.SampleRibbon.SetGalleryItemHeightMeasurementMode(this.LimitAndLogGallery, GalleryItemHeightMeasurementMode.FirstContainerFromTopLeftCorner);
            this.LimitAndLogGallery.Id = @"244b547e-32cc-43e6-8e0c-4ac96cd167c0";
            this.LimitAndLogGallery.InformativenessMaximumLevel = @"Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
            this.LimitAndLogGallery.InformativenessMinimumLevel = @"Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownSmallImageWithText";
            this.LimitAndLogGallery.InteractionMode = GalleryInteractionMode.PopupMode1;
            this.LimitAndLogGallery.ItemCategories.AddRange(new GalleryItemCategory[]
                                                                {
                                                                    new GalleryItemCategory("Functions", "Functions", false, true),
                                                                });
            this.LimitAndLogGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
            this.LimitAndLogGallery.ItemContentPadding = new System.Windows.Forms.Padding(2);
            this.LimitAndLogGallery.ItemHeight = 104;
            this.LimitAndLogGallery.Items.AddRange(new object[]
                                                       {
                                                           new GalleryItem(Properties.Resources.Logarithm1_Large, null, "Logarithm", "Functions"),
                                                           new GalleryItem(Properties.Resources.Logarithm2_Large, null, "Logarithm", "Functions"),
                                                           new GalleryItem(Properties.Resources.Limit_Large, null, "Limit", "Functions"),
                                                           new GalleryItem(Properties.Resources.Minimum_Large, null, "Minimum", "Functions"),
                                                           new GalleryItem(Properties.Resources.Maximum_Large, null, "Maximum", "Functions"),
                                                           new GalleryItem(Properties.Resources.NaturalLogarithm_Large, null, "Natural Logarithm", "Functions"),
                                                       });
            this.LimitAndLogGallery.ItemWidth = 82;
            this.LimitAndLogGallery.KeyTip = "M";
            this.LimitAndLogGallery.LargeImages.Images.AddRange(new ControlImage[]
                                                                    {
                                                                        new ControlImage("Normal", Properties.Resources.LimitAndLog_Large),
                                                                    });
            this.EquationToolsStructuresGroup.SetLayoutGroupName(this.LimitAndLogGallery, @"Structures3");
            this.LimitAndLogGallery.Location = new System.Drawing.Point(377, 2);
            this.LimitAndLogGallery.Name = "LimitAndLogGallery";
            this.LimitAndLogGallery.Popup.PlacementMode = PopupPlacementMode.RightOfOwner;
            this.LimitAndLogGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.LimitAndLogGallery.PopupMinimumItemsInRowCount = 3;
            this.LimitAndLogGallery.ScreenTip.Caption = @"Limit and Log";
            this.LimitAndLogGallery.ScreenTip.Text = @"Add a limit or log function to the equation.";
            this.LimitAndLogGallery.Size = new System.Drawing.Size(48, 0);
            this.LimitAndLogGallery.SmallImages.Images.AddRange(new ControlImage[]
                                                                    {
                                                                        new ControlImage("Normal", Properties.Resources.LimitAndLog_Small),
                                                                    });
            this.LimitAndLogGallery.TabIndex = 8;
            this.LimitAndLogGallery.Text = @"Limit and Log";

            // this.OperatorGallery

            this.OperatorGallery.CommandName = @"Operator";
            this.SampleRibbon.SetGalleryItemHeightMeasurementMode(this.OperatorGallery, GalleryItemHeightMeasurementMode.FirstContainerFromTopLeftCorner);
            this.OperatorGallery.Id = @"3bc19bc9-9ae2-4d3e-8c2e-cf4884f22b09";
            this.OperatorGallery.InformativenessMaximumLevel = @"Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
            this.OperatorGallery.InformativenessMinimumLevel = @"Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownSmallImageWithText";
            this.OperatorGallery.InteractionMode = GalleryInteractionMode.PopupMode1;
            this.OperatorGallery.ItemCategories.AddRange(new GalleryItemCategory[]
                                                             {
                                                                 new GalleryItemCategory("Basic Operators", "Basic Operators", false, true),
                                                                 new GalleryItemCategory("Operator Structures", "Operator Structures", false, true),
                                                             });
            this.OperatorGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
            this.OperatorGallery.ItemContentPadding = new System.Windows.Forms.Padding(2);
            this.OperatorGallery.ItemHeight = 80;
            this.OperatorGallery.Items.AddRange(new object[]
                                                    {
                                                        new GalleryItem(Properties.Resources.ColonEqual_Large, null, "Colon Equal", "Basic Operators"),
                                                        new GalleryItem(Properties.Resources.EqualEqual_Large, null, "Equal Equal", "Basic Operators"),
                                                        new GalleryItem(Properties.Resources.PlusEqual_Large, null, "Plus Equal", "Basic Operators"),
                                                        new GalleryItem(Properties.Resources.MinusEqual_Large, null, "Minus Equal", "Basic Operators"),
                                                        new GalleryItem(Properties.Resources.EqualToByDefinition_Large, null, "Equal To By Definition", "Basic Operators"),
                                                        new GalleryItem(Properties.Resources.MeasuredBy_Large, null, "Measured By", "Basic Operators"),
                                                        new GalleryItem(Properties.Resources.DeltaEqualTo_Large, null, "Delta Equal To", "Basic Operators"),
                                                        new GalleryItem(Properties.Resources.LeftwardsArrowAbove1_Large, null, "Leftwards Arrow Above", "Operator Structures"),
                                                        new GalleryItem(Properties.Resources.RightwardsArrowAbove1_Large, null, "Rightwards Arrow Above", "Operator Structures"),
                                                        new GalleryItem(Properties.Resources.LeftwardsArrowBelow1_Large, null, "Leftwards Arrow Below", "Operator Structures"),
                                                        new GalleryItem(Properties.Resources.RightwardsArrowBelow1_Large, null, "Rightwards Arrow Below", "Operator Structures"),
                                                        new GalleryItem(Properties.Resources.LeftwardsArrowAbove2_Large, null, "Leftwards Arrow Above", "Operator Structures"),
                                                        new GalleryItem(Properties.Resources.RightLeftArrowAbove2_Large, null, "Rightwards Arrow Above", "Operator Structures"),
                                                        new GalleryItem(Properties.Resources.LeftwardsArrowBelow2_Large, null, "Leftwards Arrow Below", "Operator Structures"),
                                                        new GalleryItem(Properties.Resources.RightwardsArrowBelow2_Large, null, "Rightwards Arrow Below", "Operator Structures"),
                                                        new GalleryItem(Properties.Resources.RightLeftArrowAbove1_Large, null, "Right-Left Arrow Above", "Operator Structures"),
                                                        new GalleryItem(Properties.Resources.RightLeftArrowBelow1_Large, null, "Right-Left Arrow Below", "Operator Structures"),
                                                        new GalleryItem(Properties.Resources.RightLeftArrowAbove2_Large, null, "Rigth-Left Arrow Above", "Operator Structures"),
                                                        new GalleryItem(Properties.Resources.RightLeftArrowBelow2_Large, null, "Right-Left Arrow Below", "Operator Structures"),
                                                    });
            this.OperatorGallery.ItemWidth = 54;
            this.OperatorGallery.KeyTip = "O";
            this.OperatorGallery.LargeImages.Images.AddRange(new ControlImage[]
                                                                 {
                                                                     new ControlImage("Normal", Properties.Resources.Operator_Large),
                                                                 });
            this.EquationToolsStructuresGroup.SetLayoutGroupName(this.OperatorGallery, @"Structures3");
            this.OperatorGallery.Location = new System.Drawing.Point(427, 2);
            this.OperatorGallery.Name = "OperatorGallery";
            this.OperatorGallery.Popup.PlacementMode = PopupPlacementMode.RightOfOwner;
            this.OperatorGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.OperatorGallery.ScreenTip.Caption = @"Operator";
            this.OperatorGallery.ScreenTip.Text = @"Add an operator to the equation.";
            this.OperatorGallery.Size = new System.Drawing.Size(47, 0);
            this.OperatorGallery.SmallImages.Images.AddRange(new ControlImage[]
                                                                 {
                                                                     new ControlImage("Normal", Properties.Resources.Operator_Small),
                                                                 });
            this.OperatorGallery.TabIndex = 10;
            this.OperatorGallery.Text = @"Operator";

            // this.MatrixGallery

            this.MatrixGallery.CommandName = @"Matrix";
            this.SampleRibbon.SetGalleryItemHeightMeasurementMode(this.MatrixGallery, GalleryItemHeightMeasurementMode.FirstContainerFromTopLeftCorner);
            this.MatrixGallery.Id = @"701022ee-b0c5-4b0b-9e78-0d6749b83bcc";
            this.MatrixGallery.InformativenessMaximumLevel = @"Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
            this.MatrixGallery.InformativenessMinimumLevel = @"Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownSmallImageWithText";
            this.MatrixGallery.InteractionMode = GalleryInteractionMode.PopupMode1;
            this.MatrixGallery.ItemCategories.AddRange(new GalleryItemCategory[]
                                                           {
                                                               new GalleryItemCategory("Empty Matrices", "Empty Matrices", false, true),
                                                               new GalleryItemCategory("Dots", "Dots", false, true),
                                                               new GalleryItemCategory("Identity Matrices", "Identity Matrices", false, true),
                                                               new GalleryItemCategory("Matrices with Brackets", "Matrices with Brackets", false, true),
                                                           });
            this.MatrixGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
            this.MatrixGallery.ItemContentPadding = new System.Windows.Forms.Padding(2);
            this.MatrixGallery.ItemHeight = 104;
            this.MatrixGallery.Items.AddRange(new object[]
                                                  {
                                                      new GalleryItem(Properties.Resources._1_2EmptyMatrix_Large, null, "1*2 Empty Matrix", "Empty Matrices"),
                                                      new GalleryItem(Properties.Resources._2_1EmptyMatrix_Large, null, "2*1 Empty Matrix", "Empty Matrices"),
                                                      new GalleryItem(Properties.Resources._1_3EmptyMatrix_Large, null, "1*3 Empty Matrix", "Empty Matrices"),
                                                      new GalleryItem(Properties.Resources._3_1EmptyMatrix_Large, null, "3*1 Empty Matrix", "Empty Matrices"),
                                                      new GalleryItem(Properties.Resources._2_2EmptyMatrix_Large, null, "2*2 Empty Matrix", "Empty Matrices"),
                                                      new GalleryItem(Properties.Resources._2_3EmptyMatrix_Large, null, "2*3 Empty Matrix", "Empty Matrices"),
                                                      new GalleryItem(Properties.Resources._3_2EmptyMatrix_Large, null, "3*2 Empty Matrix", "Empty Matrices"),
                                                      new GalleryItem(Properties.Resources._3_3EmptyMatrix_Large, null, "3*3 Empty Matrix", "Empty Matrices"),
                                                      new GalleryItem(Properties.Resources.MidlineBaselineDots_Large, null, "Midline Dots", "Dots"),
                                                      new GalleryItem(Properties.Resources.MidlineBaselineDots_Large, null, "Baseline Dots", "Dots"),
                                                      new GalleryItem(Properties.Resources.VerticalDots_Large, null, "Vertical Dots", "Dots"),
                                                      new GalleryItem(Properties.Resources.DiagonalDots_Large, null, "Diagonal Dots", "Dots"),
                                                      new GalleryItem(Properties.Resources._2_2IdentityMatrix1_Large, null, "2*2 Identity Matrix", "Identity Matrices"),
                                                      new GalleryItem(Properties.Resources._2_2IdentityMatrix2_Large, null, "2*2 Identity Matrix", "Identity Matrices"),
                                                      new GalleryItem(Properties.Resources._3_3IdentityMatrix1_Large, null, "3*3 Identity Matrix", "Identity Matrices"),
                                                      new GalleryItem(Properties.Resources._3_3IdentityMatrix2_Large, null, "3*3 Identity Matrix", "Identity Matrices"),
                                                      new GalleryItem(Properties.Resources.EmptyMatrixWithBrackets1_Large, null, "Empty Matrix with Brackets", "Matrices with Brackets"),
                                                      new GalleryItem(Properties.Resources.EmptyMatrixWithBrackets2_Large, null, "Empty Matrix with Brackets", "Matrices with Brackets"),
                                                      new GalleryItem(Properties.Resources.EmptyMatrixWithBrackets3_Large, null, "Empty Matrix with Brackets", "Matrices with Brackets"),
                                                      new GalleryItem(Properties.Resources.EmptyMatrixWithBrackets4_Large, null, "Empty Matrix with Brackets", "Matrices with Brackets"),
                                                  });
            this.MatrixGallery.ItemWidth = 82;
            this.MatrixGallery.KeyTip = "X";
            this.MatrixGallery.LargeImages.Images.AddRange(new ControlImage[]
                                                                {
                                                                    new ControlImage("Normal", Properties.Resources.Matrix_Large),
                                                                });
            this.EquationToolsStructuresGroup.SetLayoutGroupName(this.MatrixGallery, @"Structures3");
            this.MatrixGallery.Location = new System.Drawing.Point(476, 2);
            this.MatrixGallery.Name = "MatrixGallery";
            this.MatrixGallery.Popup.PlacementMode = PopupPlacementMode.RightOfOwner;
            this.MatrixGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.MatrixGallery.ScreenTip.Caption = @"Matrix";
            this.MatrixGallery.ScreenTip.Text = @"Add a matrix to the equation.";
            this.MatrixGallery.Size = new System.Drawing.Size(42, 0);
            this.MatrixGallery.SmallImages.Images.AddRange(new ControlImage[]
                                                               {
                                                                   new ControlImage("Normal", Properties.Resources.Matrix_Small),
                                                               });
            this.MatrixGallery.TabIndex = 9;
            this.MatrixGallery.Text = @"Matrix";

            // this.SampleRibbon

            this.SampleRibbon.ApplicationButtonAccessibleDescription = null;
            this.SampleRibbon.ApplicationButtonAccessibleName = null;
            this.SampleRibbon.ApplicationButtonAnimationEnabled = false;
            this.SampleRibbon.ApplicationButtonImages.Images.AddRange(new ControlImage[]
                                                                          {
                                                                              new ControlImage("Normal", Properties.Resources.E_ribbon_file_button_icon),
                                                                          });
            this.SampleRibbon.ApplicationButtonKeyTip = "F";
            this.SampleRibbon.ApplicationButtonPopup = this.applicationMenu1;
            this.SampleRibbon.ApplicationButtonScreenTipData.Caption = @"Elegant Ribbon UI Sample";
            this.SampleRibbon.ApplicationButtonScreenTipData.Image = Properties.Resources.samplescreen;
            this.SampleRibbon.ApplicationButtonScreenTipData.Text = @"Some Application Menu Description";
            this.SampleRibbon.ApplicationButtonText = @"File";
            this.SampleRibbon.ApplicationButtonTextWidthTemplate = null;
            this.SampleRibbon.ContextualTabGroups.AddRange(new RibbonContextualTabGroup[]
                                                               {
                                                                   this.PictureToolsContextualTabGroup,
                                                                   this.EquationToolsContextualTabGroup,
                                                               });
            this.SampleRibbon.CurrentTabPage = this.HomeTabPage;
            this.SampleRibbon.Dock = System.Windows.Forms.DockStyle.Top;
            this.SampleRibbon.FrequentlyAddedToQuickAccessToolbarControls.AddRange(new IControl[]
                                                                                       {
                                                                                           this.CopyButton,
                                                                                           this.FormatPainterButton,
                                                                                           this.GoToButton,
                                                                                           this.MessageBarCheckBox,
                                                                                           this.ArrangeAllButton,
                                                                                           this.ThumbnailsCheckBox,
                                                                                           this.GridlinesCheckBox,
                                                                                           this.ShowHideGroup,
                                                                                           this.SplitButton,
                                                                                           this.SwitchWindowsDropDown,
                                                                                       });
            this.SampleRibbon.HelpButtonAccessibleDescription = null;
            this.SampleRibbon.HelpButtonAccessibleName = null;
            this.SampleRibbon.HelpButtonImages.Images.AddRange(new ControlImage[]
                                                                   {
                                                                       new ControlImage("Normal", Properties.Resources.HelpButton),
                                                                   });
            this.SampleRibbon.HelpButtonVisible = true;
            this.SampleRibbon.Id = @"4d57d5d6-a220-4528-9d3c-cea5f0f9a582";
            this.SampleRibbon.Location = new System.Drawing.Point(0, 0);
            this.SampleRibbon.MinimizeButtonAccessibleDescription = null;
            this.SampleRibbon.MinimizeButtonAccessibleName = null;
            this.SampleRibbon.Name = "SampleRibbon";
            this.SampleRibbon.QuickAccessToolbarControls.AddRange(new IControl[]
                                                                      {
                                                                          this.CopyButton,
                                                                          this.PrintLayoutToggleButton,
                                                                          this.ChartButton,
                                                                          this.ClipboardRibbonGroup,
                                                                      });
            this.SampleRibbon.Size = new System.Drawing.Size(922, 144);
            this.SampleRibbon.TabIndex = 0;
            this.SampleRibbon.TabPages.AddRange(new RibbonTabPage[]
                                                    {
                                                        this.HomeTabPage,
                                                        this.InsertTabPage,
                                                        this.PageLayoutTabPage,
                                                        this.ReferencesTabPage,
                                                        this.ReviewTabPage,
                                                        this.ViewTabPage,
                                                    });
            this.SampleRibbon.Text = @"SampleRibbon";
            this.SampleRibbon.MinimizedChanged += this.Ribbon_MinimizedChanged;

            // this.applicationMenu1
            this.applicationMenu1.ContentMinimumHeight = 0;
            this.applicationMenu1.ExitButtonAccessibleDescription = null;
            this.applicationMenu1.ExitButtonAccessibleName = null;
            this.applicationMenu1.ExitButtonCommandName = null;
            this.applicationMenu1.ExitButtonImages.Images.AddRange(new ControlImage[]
                                                                       {
                                                                           new ControlImage("Normal", Properties.Resources.ExitWord_Small),
                                                                       });
            this.applicationMenu1.Items.AddRange(new System.Windows.Forms.Control[]
                                                     {
                                                         this.NewButton,
                                                         this.OpenOfApplicationMenuButton,
                                                         this.SaveOfApplicationMenuButton,
                                                         this.SaveAsDropDown,
                                                         this.separator19,
                                                         this.PrintOfApplicationMenuDropDown,
                                                         this.PrepareDropDown,
                                                         this.SendDropDown,
                                                         this.PublishDropDown,
                                                         this.separator20,
                                                         this.CloseOfApplicationMenuButton,
                                                     });
            this.applicationMenu1.OptionsButtonAccessibleDescription = null;
            this.applicationMenu1.OptionsButtonAccessibleName = null;
            this.applicationMenu1.OptionsButtonCommandName = null;
            this.applicationMenu1.OptionsButtonImages.Images.AddRange(new ControlImage[]
                                                                          {
                                                                              new ControlImage("Normal", Properties.Resources.WordOptions_Small),
                                                                          });
            this.applicationMenu1.PlacementMode = PopupPlacementMode.RightOfOwner;
            this.applicationMenu1.Size = new System.Drawing.Size(100, 100);
            this.applicationMenu1.ExitButtonClick += this.CloseOfApplicationMenuButton_Click;
            this.applicationMenu1.OptionsButtonClick += this.ApplicationMenu_OptionsButtonClick;

            // this.NewButton
            
            this.NewButton.Id = @"2dd2ea07-f099-4f9d-a50b-0a92d3c3d8d1";
            this.NewButton.KeyTip = "N";
            this.NewButton.LargeImages.Images.AddRange(new ControlImage[]
                                                           {
                                                               new ControlImage("Normal", Properties.Resources.New_Large),
                                                           });
            this.NewButton.Location = new System.Drawing.Point(0, 0);
            this.NewButton.Margin = new System.Windows.Forms.Padding(0);
            this.NewButton.Name = "NewButton";
            this.NewButton.Size = new System.Drawing.Size(149, 38);
            this.NewButton.TabIndex = 3;
            this.NewButton.Text = @"New";

            // this.OpenOfApplicationMenuButton
            
            this.OpenOfApplicationMenuButton.Id = @"6a3c980f-a69e-40b1-ae08-c0b227808d69";
            this.OpenOfApplicationMenuButton.KeyTip = "O";
            this.OpenOfApplicationMenuButton.LargeImages.Images.AddRange(new ControlImage[]
                                                                             {
                                                                                 new ControlImage("Normal", Properties.Resources.Open_Large),
                                                                             });
            this.OpenOfApplicationMenuButton.Location = new System.Drawing.Point(0, 38);
            this.OpenOfApplicationMenuButton.Margin = new System.Windows.Forms.Padding(0);
            this.OpenOfApplicationMenuButton.Name = "OpenOfApplicationMenuButton";
            this.OpenOfApplicationMenuButton.Size = new System.Drawing.Size(149, 38);
            this.OpenOfApplicationMenuButton.TabIndex = 4;
            this.OpenOfApplicationMenuButton.Text = @"Open";
            
            // this.SaveOfApplicationMenuButton
            this.SaveOfApplicationMenuButton.Id = @"cd754006-931a-43a7-9fb4-88c3fd1486ec";
            this.SaveOfApplicationMenuButton.KeyTip = "S";
            this.SaveOfApplicationMenuButton.LargeImages.Images.AddRange(new ControlImage[]
                                                                             {
                                                                                 new ControlImage("Normal", Properties.Resources.Save_Large),
                                                                             });
            this.SaveOfApplicationMenuButton.Location = new System.Drawing.Point(0, 76);
            this.SaveOfApplicationMenuButton.Margin = new System.Windows.Forms.Padding(0);
            this.SaveOfApplicationMenuButton.Name = "SaveOfApplicationMenuButton";
            this.SaveOfApplicationMenuButton.Size = new System.Drawing.Size(149, 38);
            this.SaveOfApplicationMenuButton.TabIndex = 5;
            this.SaveOfApplicationMenuButton.Text = @"Save";

            // this.SaveAsDropDown
            this.SaveAsDropDown.Id = @"d9504935-f2f4-4fd2-aa5e-b76b47012d4b";
            this.SaveAsDropDown.KeyTip = "A";
            this.SaveAsDropDown.LargeImages.Images.AddRange(new ControlImage[]
                                                                {
                                                                    new ControlImage("Normal", Properties.Resources.SaveAs_Large),
                                                                });
            this.SaveAsDropDown.Location = new System.Drawing.Point(0, 114);
            this.SaveAsDropDown.Margin = new System.Windows.Forms.Padding(0);
            this.SaveAsDropDown.Name = "SaveAsDropDown";
            this.SaveAsDropDown.Popup = this.applicationMenuRightPanePopupMenu1;
            this.SaveAsDropDown.Size = new System.Drawing.Size(149, 34);
            this.SaveAsDropDown.TabIndex = 6;
            this.SaveAsDropDown.Text = @"Save As";
            this.SaveAsDropDown.TogglePopupByClickWhenOpen = false;
            this.applicationMenuRightPanePopupMenu1.Items.AddRange(new System.Windows.Forms.Control[]
                                                                       {
                                                                           this.SaveACopyOfTheDocumentSeparator,
                                                                           this.WordDocumentButton,
                                                                           this.WordTemplateButton,
                                                                           this.Word97_2003DocumentButton,
                                                                           this.FindAddInsForOtherFileFormatsButton,
                                                                           this.OtherFormatsButton,
                                                                       });
            this.applicationMenuRightPanePopupMenu1.PlacementMode = PopupPlacementMode.RightOfControl;
            this.applicationMenuRightPanePopupMenu1.Size = new System.Drawing.Size(100, 100);

            // this.SaveACopyOfTheDocumentSeparator
            
            this.SaveACopyOfTheDocumentSeparator.Id = @"1d836b24-0595-45b5-b7e1-a40b87ae8507";
            this.SaveACopyOfTheDocumentSeparator.Location = new System.Drawing.Point(2, 2);
            this.SaveACopyOfTheDocumentSeparator.Margin = new System.Windows.Forms.Padding(0);
            this.SaveACopyOfTheDocumentSeparator.Name = "SaveACopyOfTheDocumentSeparator";
            this.SaveACopyOfTheDocumentSeparator.Orientation = SeparatorOrientation.FillingHorizontal;
            this.SaveACopyOfTheDocumentSeparator.Size = new System.Drawing.Size(296, 27);
            this.SaveACopyOfTheDocumentSeparator.TabIndex = 3;
            this.SaveACopyOfTheDocumentSeparator.Text = @"Save a copy of the document";

            // this.WordDocumentButton

            this.WordDocumentButton.DescriptionText = @"Save the document in the default file format.";
            this.WordDocumentButton.Id = @"fb7610b8-dc38-4ee2-816a-21477a0de223";
            this.WordDocumentButton.KeyTip = "W";
            this.WordDocumentButton.LargeImages.Images.AddRange(new ControlImage[]
                                                                    {
                                                                        new ControlImage("Normal", Properties.Resources.WordDocument_Large),
                                                                    });
            this.WordDocumentButton.Location = new System.Drawing.Point(2, 29);
            this.WordDocumentButton.Margin = new System.Windows.Forms.Padding(0);
            this.WordDocumentButton.Name = "WordDocumentButton";
            this.WordDocumentButton.Size = new System.Drawing.Size(296, 38);
            this.WordDocumentButton.TabIndex = 4;
            this.WordDocumentButton.Text = @"Word Document";
            
            // this.WordTemplateButton

            this.WordTemplateButton.DescriptionText = @"Save the document as a template that can be used to format future documents.";
            this.WordTemplateButton.Id = @"fc9c1e61-40a9-4148-ad58-88f46f58b3c9";
            this.WordTemplateButton.KeyTip = "T";
            this.WordTemplateButton.LargeImages.Images.AddRange(new ControlImage[]
                                                                    {
                                                                        new ControlImage("Normal", Properties.Resources.WordTemplate_Large),
                                                                    });
            this.WordTemplateButton.Location = new System.Drawing.Point(2, 67);
            this.WordTemplateButton.Margin = new System.Windows.Forms.Padding(0);
            this.WordTemplateButton.Name = "WordTemplateButton";
            this.WordTemplateButton.Size = new System.Drawing.Size(296, 38);
            this.WordTemplateButton.TabIndex = 5;
            this.WordTemplateButton.Text = @"Word Template";

            // this.Word97_2003DocumentButton

            this.Word97_2003DocumentButton.DescriptionText = @"Save a copy of the document that is fully compatible with Word 97-2003";
            this.Word97_2003DocumentButton.Id = @"278e49db-5cd8-4ee0-ad84-1225b26bae94";
            this.Word97_2003DocumentButton.KeyTip = "9";
            this.Word97_2003DocumentButton.LargeImages.Images.AddRange(new ControlImage[]
                                                                           {
                                                                               new ControlImage("Normal", Properties.Resources.Word97_2003Document_Large),
                                                                           });
            this.Word97_2003DocumentButton.Location = new System.Drawing.Point(2, 105);
            this.Word97_2003DocumentButton.Margin = new System.Windows.Forms.Padding(0);
            this.Word97_2003DocumentButton.Name = "Word97_2003DocumentButton";
            this.Word97_2003DocumentButton.Size = new System.Drawing.Size(296, 38);
            this.Word97_2003DocumentButton.TabIndex = 6;
            this.Word97_2003DocumentButton.Text = @"Word 97-2003 Document";

            // this.FindAddInsForOtherFileFormatsButton

            this.FindAddInsForOtherFileFormatsButton.DescriptionText = @"Learn about add-ins to save to other formats such as PDF or XPS.";
            this.FindAddInsForOtherFileFormatsButton.Id = @"640ba000-9893-4362-a64f-662b827a4e23";
            this.FindAddInsForOtherFileFormatsButton.KeyTip = "F";
            this.FindAddInsForOtherFileFormatsButton.LargeImages.Images.AddRange(new ControlImage[]
                                                                                     {
                                                                                         new ControlImage("Normal", Properties.Resources.FindAddInsForOtherFileFormats_Large),
                                                                                     });
            this.FindAddInsForOtherFileFormatsButton.Location = new System.Drawing.Point(2, 143);
            this.FindAddInsForOtherFileFormatsButton.Margin = new System.Windows.Forms.Padding(0);
            this.FindAddInsForOtherFileFormatsButton.Name = "FindAddInsForOtherFileFormatsButton";
            this.FindAddInsForOtherFileFormatsButton.Size = new System.Drawing.Size(296, 38);
            this.FindAddInsForOtherFileFormatsButton.TabIndex = 7;
            this.FindAddInsForOtherFileFormatsButton.Text = @"Find add-ins for other file formats";

            // this.OtherFormatsButton

            this.OtherFormatsButton.DescriptionText = @"Open the Save As dialog box to select from all possible file types.";
            this.OtherFormatsButton.Id = @"7463b762-507d-471c-89aa-953a1cc3680b";
            this.OtherFormatsButton.KeyTip = "O";
            this.OtherFormatsButton.LargeImages.Images.AddRange(new ControlImage[]
                                                                    {
                                                                        new ControlImage("Normal", Properties.Resources.SaveAs_Large),
                                                                    });
            this.OtherFormatsButton.Location = new System.Drawing.Point(2, 181);
            this.OtherFormatsButton.Margin = new System.Windows.Forms.Padding(0);
            this.OtherFormatsButton.Name = "OtherFormatsButton";
            this.OtherFormatsButton.Size = new System.Drawing.Size(296, 38);
            this.OtherFormatsButton.TabIndex = 8;
            this.OtherFormatsButton.Text = @"Other Formats";

            // this.separator19
            
            this.separator19.Id = @"a535dc33-c15c-436e-9e18-7398d87493cc";
            this.separator19.Location = new System.Drawing.Point(0, 148);
            this.separator19.Margin = new System.Windows.Forms.Padding(0);
            this.separator19.Name = "separator19";
            this.separator19.Orientation = SeparatorOrientation.FillingHorizontal;
            this.separator19.Size = new System.Drawing.Size(149, 5);
            this.separator19.TabIndex = 7;
            this.separator19.Text = "separator19";

            // this.PrintOfApplicationMenuDropDown
            
            this.PrintOfApplicationMenuDropDown.Id = @"2aab4206-a199-4c84-8657-22623d91c849";
            this.PrintOfApplicationMenuDropDown.KeyTip = "P";
            this.PrintOfApplicationMenuDropDown.LargeImages.Images.AddRange(new ControlImage[]
                                                                                {
                                                                                    new ControlImage("Normal", Properties.Resources.Print_Large),
                                                                                });
            this.PrintOfApplicationMenuDropDown.Location = new System.Drawing.Point(0, 153);
            this.PrintOfApplicationMenuDropDown.Margin = new System.Windows.Forms.Padding(0);
            this.PrintOfApplicationMenuDropDown.Name = "PrintOfApplicationMenuDropDown";
            this.PrintOfApplicationMenuDropDown.Popup = this.applicationMenuRightPanePopupMenu3;
            this.PrintOfApplicationMenuDropDown.Size = new System.Drawing.Size(149, 34);
            this.PrintOfApplicationMenuDropDown.TabIndex = 8;
            this.PrintOfApplicationMenuDropDown.Text = @"Print";
            this.PrintOfApplicationMenuDropDown.TogglePopupByClickWhenOpen = false;
            this.applicationMenuRightPanePopupMenu3.Items.AddRange(new System.Windows.Forms.Control[]
                                                                       {
                                                                           this.PreviewAndPrintTheDocumentSeparator,
                                                                           this.PrintOfPrintOfApplicationMenuButton,
                                                                           this.QuickPrintButton,
                                                                           this.PrintPreviewOfPrintOfApplicationMenuButton,
                                                                       });
            this.applicationMenuRightPanePopupMenu3.PlacementMode = PopupPlacementMode.RightOfControl;
            this.applicationMenuRightPanePopupMenu3.Size = new System.Drawing.Size(100, 100);

            // this.PreviewAndPrintTheDocumentSeparator
            
            this.PreviewAndPrintTheDocumentSeparator.Id = @"4f1049cf-a5c7-4708-bfec-07771affe29a";
            this.PreviewAndPrintTheDocumentSeparator.Location = new System.Drawing.Point(2, 2);
            this.PreviewAndPrintTheDocumentSeparator.Margin = new System.Windows.Forms.Padding(0);
            this.PreviewAndPrintTheDocumentSeparator.Name = "PreviewAndPrintTheDocumentSeparator";
            this.PreviewAndPrintTheDocumentSeparator.Orientation = SeparatorOrientation.FillingHorizontal;
            this.PreviewAndPrintTheDocumentSeparator.Size = new System.Drawing.Size(296, 27);
            this.PreviewAndPrintTheDocumentSeparator.TabIndex = 7;
            this.PreviewAndPrintTheDocumentSeparator.Text = @"Preview and print the document";

            // this.PrintOfPrintOfApplicationMenuButton

            this.PrintOfPrintOfApplicationMenuButton.DescriptionText = @"Select a printer, number of copies, and other printing options before printing.";
            this.PrintOfPrintOfApplicationMenuButton.Id = @"62a611ce-71e7-4a96-88bb-5cc414e462dc";
            this.PrintOfPrintOfApplicationMenuButton.KeyTip = "P";
            this.PrintOfPrintOfApplicationMenuButton.LargeImages.Images.AddRange(new ControlImage[]
                                                                                     {
                                                                                         new ControlImage("Normal", Properties.Resources.Print_Large),
                                                                                     });
            this.PrintOfPrintOfApplicationMenuButton.Location = new System.Drawing.Point(2, 29);
            this.PrintOfPrintOfApplicationMenuButton.Margin = new System.Windows.Forms.Padding(0);
            this.PrintOfPrintOfApplicationMenuButton.Name = "PrintOfPrintOfApplicationMenuButton";
            this.PrintOfPrintOfApplicationMenuButton.Size = new System.Drawing.Size(296, 38);
            this.PrintOfPrintOfApplicationMenuButton.TabIndex = 3;
            this.PrintOfPrintOfApplicationMenuButton.Text = @"Print";

            // this.QuickPrintButton

            this.QuickPrintButton.DescriptionText = @"Send the document directly to the default printer without making changes.";
            this.QuickPrintButton.Id = @"505c8379-fe04-4f6f-968d-4312a2340cf3";
            this.QuickPrintButton.KeyTip = "Q";
            this.QuickPrintButton.LargeImages.Images.AddRange(new ControlImage[]
                                                                  {
                                                                      new ControlImage("Normal", Properties.Resources.QuickPrint_Large),
                                                                  });
            this.QuickPrintButton.Location = new System.Drawing.Point(2, 67);
            this.QuickPrintButton.Margin = new System.Windows.Forms.Padding(0);
            this.QuickPrintButton.Name = "QuickPrintButton";
            this.QuickPrintButton.Size = new System.Drawing.Size(296, 38);
            this.QuickPrintButton.TabIndex = 4;
            this.QuickPrintButton.Text = @"Quick Print";

            // this.PrintPreviewOfPrintOfApplicationMenuButton

            this.PrintPreviewOfPrintOfApplicationMenuButton.DescriptionText = @"Preview and make changes to pages before printing.";
            this.PrintPreviewOfPrintOfApplicationMenuButton.Id = @"3f40bd3e-af31-448b-892e-32f85b1afdfe";
            this.PrintPreviewOfPrintOfApplicationMenuButton.KeyTip = "V";
            this.PrintPreviewOfPrintOfApplicationMenuButton.LargeImages.Images.AddRange(new ControlImage[]
                                                                                            {
                                                                                                new ControlImage("Normal", Properties.Resources.PrintPreview_Large),
                                                                                            });
            this.PrintPreviewOfPrintOfApplicationMenuButton.Location = new System.Drawing.Point(2, 105);
            this.PrintPreviewOfPrintOfApplicationMenuButton.Margin = new System.Windows.Forms.Padding(0);
            this.PrintPreviewOfPrintOfApplicationMenuButton.Name = "PrintPreviewOfPrintOfApplicationMenuButton";
            this.PrintPreviewOfPrintOfApplicationMenuButton.Size = new System.Drawing.Size(296, 38);
            this.PrintPreviewOfPrintOfApplicationMenuButton.TabIndex = 5;
        }

        #endregion
    }
}

#pragma warning restore 1591
