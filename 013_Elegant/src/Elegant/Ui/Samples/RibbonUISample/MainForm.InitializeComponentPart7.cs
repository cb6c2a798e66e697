/*
 * Fills the equation symbols gallery, sets up two symbol radio buttons, and configures five
 * structure galleries.
 */
using System;
using Elegant.Ui;
using Elegant.Ui.Samples.RibbonUISample.Properties;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.RibbonUISample
{
    public partial class MainForm : System.Windows.Forms.Form
    {
        private void InitializeComponentPart7()
        {
            this.EquationSymbolsGallery.Items.AddRange(new object[] {
            new GalleryItem(Resources.PlusMinus_Medium, null, "Plus Minus", "Basic Math"),
            new GalleryItem(Resources.Infinity_Medium, null, "Infinity", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Equal_Medium, null, "Equal", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NotEqualTo_Medium, null, "Not Equal To", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Approximately_Medium, null, "Approximately", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.MultiplicationSignApproximately_Medium, null, "Multiplication Sign", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DivisionSign_Medium, null, "Division Sign", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Factorial_Medium, null, "Factorial", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ProportionalTo_Medium, null, "Proportional To", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LessThan_Medium, null, "Less Than", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.MuchLessThan_Medium, null, "Much Less Than", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.GreaterThan_Medium, null, "Greater Than", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.MuchGreaterThan_Medium, null, "Much Greater Than", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LessThanOrEqualTo_Medium, null, "Less Than or Equal To", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.GreaterThanOrEqualTo_Medium, null, "Greater Than or Equal To", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.MinusPlus_Medium, null, "Minus Plus", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ApproximatelyEqualTo_Medium, null, "Approximately Equal To", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AlmostEqualToAsimptoticTo_Medium, null, "Almost Equal To", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.IdenticalTo_Medium, null, "Identical To", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ForAll_Medium, null, "For All", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Complement_Medium, null, "Complement", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PartialDifferential_Medium, null, "Partial Differential", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RadicalSign_Medium, null, "Radical Sign", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.CubeRoot_Medium, null, "Cube Root", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.FourthRoot_Medium, null, "Fourth Root", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Union_Medium, null, "Union", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Intersection_Medium, null, "Intersection", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.EmptySet_Medium, null, "Empty Set", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Percentage_Medium, null, "Percentage", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Degrees_Medium, null, "Degrees", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DegreesFahrenheit_Medium, null, "Degrees Fahrenheit", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DegreesCelsius_Medium, null, "Degrius Celsius", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Increment_Medium, null, "Increment", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Nable_Medium, null, "Nabla", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ThereExist_Medium, null, "There Exists", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ThereDoesNotExist_Medium, null, "There Does Not Exists", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ElementOf_Medium, null, "Element Of", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ContainsAsMember_Medium, null, "Contains as Member", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LeftArrow_Medium, null, "Left Arrow", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RightArrow_Medium, null, "Right Arrow", "Basic Math"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Alpha_Medium, null, "Alpha", "Lowercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Beta_Medium, null, "Beta", "Lowercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Gamma_Medium, null, "Gamma", "Lowercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Delta_Medium, null, "Delta", "Lowercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Epsilon_Medium, null, "Epsilon", "Lowercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.EpsilonVariant_Medium, null, "Epsilon Variant", "Lowercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Theta_Medium, null, "Theta", "Lowercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ThetaVariant_Medium, null, "Theta Variant", "Lowercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Mu_Medium, null, "Mu", "Lowercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Pi_Medium, null, "Pi", "Lowercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Uppercase01, null, "Alpha", "Uppercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Uppercase02, null, "Beta", "Uppercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Uppercase03, null, "Gamma", "Uppercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Uppercase04, null, "Delta", "Uppercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Uppercase05, null, "Epsilon", "Uppercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Uppercase06, null, "Zeta", "Uppercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Uppercase07, null, "Eta", "Uppercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Uppercase08, null, "Theta", "Uppercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Uppercase09, null, "Iota", "Uppercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Uppercase10, null, "Kappa", "Uppercase"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ForAll_Medium, null, "For All", "Letter-Like Symbols"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Complement_Medium, null, "Complement", "Letter-Like Symbols"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LetterLikeSymbols03, null, "Double-Struck Capital C", "Letter-Like Symbols"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PartialDifferential_Medium, null, "Partial Differential", "Letter-Like Symbols"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LetterLikeSymbols05, null, "Latin Small Letter Eth", "Letter-Like Symbols"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LetterLikeSymbols06, null, "Euler Constant", "Letter-Like Symbols"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LetterLikeSymbols07, null, "Greek Letter Digamma", "Letter-Like Symbols"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LetterLikeSymbols08, null, "Turned Capital F", "Letter-Like Symbols"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LetterLikeSymbols09, null, "Script Small G", "Letter-Like Symbols"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LetterLikeSymbols10, null, "Script Capital H", "Letter-Like Symbols"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Plus_Medium, null, "Plus", "Common Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Minus_Medium, null, "Minus", "Common Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DivisionSign_Medium, null, "Division Sign", "Common Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.MultiplicationSignApproximately_Medium, null, "Multiplication Sign", "Common Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PlusMinus_Medium, null, "Plus Minus", "Common Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.MinusPlus_Medium, null, "Minus Plus", "Common Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ProportionalTo_Medium, null, "Proportional To", "Common Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AsteriskOperator_Medium, null, "Asterisk Operator", "Common Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Degrees_Medium, null, "Composite Function", "Common Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BulletOperator_Medium, null, "Bullet Operator", "Common Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BulletOperator_Medium, null, "Dot Operator", "Common Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Intersection_Medium, null, "Intersection", "Common Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Union_Medium, null, "Union", "Common Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Equal_Medium, null, "Equal", "Common Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NotEqualTo_Medium, null, "Not Equal To", "Common Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LessThan_Medium, null, "Less Than", "Common Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.GreaterThan_Medium, null, "Greater Than", "Common Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LessThanOrEqualTo_Medium, null, "Less Than or Equal To", "Common Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.GreaterThanOrEqualTo_Medium, null, "Greater Than or Equal To", "Common Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.CommonRelationalOperators07, null, "Not Less Than", "Common Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.CommonRelationalOperators08, null, "Neither Less Than nor Equal To", "Common Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.CommonRelationalOperators09, null, "Not Greater Than", "Common Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.CommonRelationalOperators10, null, "Neither Greater Than nor Equal To", "Common Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.IdenticalTo_Medium, null, "Identical To", "Common Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Approximately_Medium, null, "Similar To", "Common Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ApproximatelyEqualTo_Medium, null, "Asymptotically Equal To", "Common Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicNaryOperators01, null, "Summation Sign", "Basic N-ary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicNaryOperators02, null, "Integral", "Basic N-ary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicNaryOperators03, null, "Double Integral", "Basic N-ary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicNaryOperators04, null, "Triple Integral", "Basic N-ary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicNaryOperators05, null, "Contour Integral", "Basic N-ary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicNaryOperators06, null, "Surface Integral", "Basic N-ary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicNaryOperators07, null, "Volume Integral", "Basic N-ary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicNaryOperators08, null, "Clockwise Integral", "Basic N-ary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicNaryOperators09, null, "Clockwise Contour Integral", "Basic N-ary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicNaryOperators10, null, "Counterclockwise Contour Integral", "Basic N-ary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicNaryOperators11, null, "Product Sign", "Basic N-ary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicNaryOperators12, null, "Coproduct Sign", "Basic N-ary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicNaryOperators13, null, "N-ary Intersection", "Basic N-ary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedBinaryOperators01, null, "Dot Plus", "Advanced Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedBinaryOperators02, null, "Dot Minus", "Advanced Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedBinaryOperators03, null, "Set Minus", "Advanced Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedBinaryOperators04, null, "Double Intersection", "Advanced Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedBinaryOperators05, null, "Double Union", "Advanced Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedBinaryOperators06, null, "Squared Minus", "Advanced Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedBinaryOperators07, null, "Squared Times", "Advanced Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedBinaryOperators08, null, "Squared Dot Operator", "Advanced Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedBinaryOperators09, null, "Squared Plus", "Advanced Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedBinaryOperators10, null, "Division Times", "Advanced Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedBinaryOperators11, null, "Left Normal Factor Semidirect Product", "Advanced Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedBinaryOperators12, null, "Right Normal Factor Semidirect Product", "Advanced Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedBinaryOperators13, null, "Left Semidirect Product", "Advanced Binary Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Therefore_Medium, null, "Therefore", "Advanced Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedRelationalOperators02, null, "Because", "Advanced Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedRelationalOperators03, null, "Very Much Less Than", "Advanced Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedRelationalOperators04, null, "Very Much Greater Than", "Advanced Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedRelationalOperators05, null, "Less Than Over Equal To", "Advanced Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedRelationalOperators06, null, "Greater Than Over Equal To", "Advanced Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedRelationalOperators07, null, "Less Than or Equivalent To", "Advanced Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedRelationalOperators08, null, "Greater Than or Equivalent To", "Advanced Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedRelationalOperators09, null, "Less Than with Dot", "Advanced Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedRelationalOperators10, null, "Greater Than with Dot", "Advanced Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedRelationalOperators11, null, "Less Than or Greater Than", "Advanced Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedRelationalOperators12, null, "Less Than, Equal To or Greater Than", "Advanced Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AdvancedRelationalOperators13, null, "Greater Than or Less Than", "Advanced Relational Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LeftArrow_Medium, null, "Left Arrow", "Arrows"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RightArrow_Medium, null, "Right Arrow", "Arrows"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.UpArrow_Medium, null, "Up Arrow", "Arrows"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DownArrow_Medium, null, "Down Arrow", "Arrows"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LeftRightArrow_Medium, null, "Left-Right Arrow", "Arrows"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Arrows01, null, "Up-Down Arrow", "Arrows"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Arrows02, null, "Left Double Arrow", "Arrows"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Arrows03, null, "Right Double Arrow", "Arrows"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Arrows04, null, "Up Double Arrow", "Arrows"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Arrows05, null, "Down Double Arrow", "Arrows")});
            this.EquationSymbolsGallery.ItemWidth = 30;
            this.EquationSymbolsGallery.KeyTip = "Q";
            this.EquationSymbolsGallery.Location = new System.Drawing.Point(4, 5);
            this.EquationSymbolsGallery.Margin = new System.Windows.Forms.Padding(1, 3, 1, 3);
            this.EquationSymbolsGallery.MaximumItemsInRowCount = 10;
            this.EquationSymbolsGallery.MinimumItemsInRowCount = 6;
            this.EquationSymbolsGallery.Name = "EquationSymbolsGallery";
            this.EquationSymbolsGallery.Padding = new System.Windows.Forms.Padding(2);
            this.EquationSymbolsGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.Automatic;
            this.EquationSymbolsGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.EquationSymbolsGallery.PopupMinimumItemsInRowCount = 8;
            this.EquationSymbolsGallery.ScreenTip.Caption = "Equation Symbols";
            this.EquationSymbolsGallery.ScreenTip.Text = "Add a symbol to the equation.";
            this.EquationSymbolsGallery.Size = new System.Drawing.Size(319, 0);
            this.EquationSymbolsGallery.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbols_Small)});
            this.EquationSymbolsGallery.TabIndex = 0;
            this.EquationSymbolsGallery.Text = "Equation Symbols";
            this.BasicMathRadioButton.CommandName = "BasicMath";
            this.BasicMathRadioButton.Id = "89750d50-7a9e-426d-b54d-967be288bc59";
            this.BasicMathRadioButton.KeyTip = "C";
            this.EquationToolsSymbolsGroup.SetLayoutGroupName(this.BasicMathRadioButton, "Symbols");
            this.BasicMathRadioButton.Location = new System.Drawing.Point(325, 2);
            this.BasicMathRadioButton.Name = "BasicMathRadioButton";
            this.BasicMathRadioButton.RadioGroupName = "Symbols";
            this.BasicMathRadioButton.Size = new System.Drawing.Size(73, 0);
            this.BasicMathRadioButton.TabIndex = 1;
            this.BasicMathRadioButton.Text = "Basic Math";
            this.EquationToolsSymbolsGroup.SetVerticallyDistributed(this.BasicMathRadioButton, true);
            this.GeometryRadioButton.CommandName = "Geometry";
            this.GeometryRadioButton.Id = "b474b642-9925-418c-8937-4dc8acc42705";
            this.GeometryRadioButton.KeyTip = "Y";
            this.EquationToolsSymbolsGroup.SetLayoutGroupName(this.GeometryRadioButton, "Symbols");
            this.GeometryRadioButton.Location = new System.Drawing.Point(400, 2);
            this.GeometryRadioButton.Name = "GeometryRadioButton";
            this.GeometryRadioButton.RadioGroupName = "Symbols";
            this.GeometryRadioButton.Size = new System.Drawing.Size(65, 0);
            this.GeometryRadioButton.TabIndex = 2;
            this.GeometryRadioButton.Text = "Geometry";
            this.EquationToolsSymbolsGroup.SetVerticallyDistributed(this.GeometryRadioButton, true);
            this.EquationToolsStructuresGroup.Controls.Add(this.FractionGallery);
            this.EquationToolsStructuresGroup.Controls.Add(this.ScriptGallery);
            this.EquationToolsStructuresGroup.Controls.Add(this.RadicalGallery);
            this.EquationToolsStructuresGroup.Controls.Add(this.IntegralGallery);
            this.EquationToolsStructuresGroup.Controls.Add(this.LargeOperatorGallery);
            this.EquationToolsStructuresGroup.Controls.Add(this.BracketGallery);
            this.EquationToolsStructuresGroup.Controls.Add(this.FunctionGallery);
            this.EquationToolsStructuresGroup.Controls.Add(this.AccentGallery);
            this.EquationToolsStructuresGroup.Controls.Add(this.LimitAndLogGallery);
            this.EquationToolsStructuresGroup.Controls.Add(this.OperatorGallery);
            this.EquationToolsStructuresGroup.Controls.Add(this.MatrixGallery);
            this.EquationToolsStructuresGroup.DialogLauncherButtonVisible = false;
            this.EquationToolsStructuresGroup.Id = "e4ee3ce6-9769-4d1d-a706-a224af77b73c";
            this.EquationToolsStructuresGroup.KeyTip = "ZU";
            this.EquationToolsStructuresGroup.Location = new System.Drawing.Point(544, 3);
            this.EquationToolsStructuresGroup.Name = "EquationToolsStructuresGroup";
            this.EquationToolsStructuresGroup.ScreenTip.Text = "Structures";
            this.EquationToolsStructuresGroup.Size = new System.Drawing.Size(356, 0);
            this.EquationToolsStructuresGroup.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Fraction_Small)});
            this.EquationToolsStructuresGroup.TabIndex = 2;
            this.EquationToolsStructuresGroup.Text = "Structures";
            this.FractionGallery.CommandName = "Fraction";
            SampleRibbon.SetGalleryItemHeightMeasurementMode(this.FractionGallery, Elegant.Ui.GalleryItemHeightMeasurementMode.MaximumImageHeightAndText);
            this.FractionGallery.Id = "c8f2833e-daa6-4f98-9b17-c30243f46cd2";
            this.FractionGallery.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
            this.FractionGallery.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
            this.FractionGallery.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownSmallImageWithText";
            this.FractionGallery.InteractionMode = Elegant.Ui.GalleryInteractionMode.SelectSingleItem;
            this.FractionGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] {
            new Elegant.Ui.GalleryItemCategory("Fraction", "Fraction", false, true, null),
            new Elegant.Ui.GalleryItemCategory("Common Fraction", "Common Fraction", false, true, null)});
            this.FractionGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
            this.FractionGallery.ItemContentPadding = new System.Windows.Forms.Padding(2);
            this.FractionGallery.ItemHeight = 104;
            this.FractionGallery.Items.AddRange(new object[] {
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StackedFraction_Large, null, "Stacked Fraction", "Fraction"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SkewedFraction_Large, null, "Skewed Fraction", "Fraction"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LinearFraction_Large, null, "Linear Fraction", "Fraction"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SmallFraction_Large, null, "Small Fraction", "Fraction"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Differential1_Large, null, "Differential", "Common Fraction"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Differential2_Large, null, "Differential", "Common Fraction"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Differential3_Large, null, "Differential", "Common Fraction"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Differential4_Large, null, "Differential", "Common Fraction"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PiOver2_Large, null, "Pi Over 2", "Common Fraction")});
            this.FractionGallery.ItemWidth = 82;
            this.FractionGallery.KeyTip = "F";
            this.FractionGallery.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Fraction_Large)});
            this.FractionGallery.Location = new System.Drawing.Point(4, 2);
            this.FractionGallery.Name = "FractionGallery";
            this.FractionGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.Automatic;
            this.FractionGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.FractionGallery.ScreenTip.Caption = "Fraction";
            this.FractionGallery.ScreenTip.Text = "Add a fraction to the equation.";
            this.FractionGallery.Size = new System.Drawing.Size(44, 0);
            this.FractionGallery.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Fraction_Small)});
            this.FractionGallery.TabIndex = 0;
            this.FractionGallery.Text = "Fraction";
            this.ScriptGallery.CommandName = "Script";
            SampleRibbon.SetGalleryItemHeightMeasurementMode(this.ScriptGallery, Elegant.Ui.GalleryItemHeightMeasurementMode.MaximumImageHeightAndText);
            this.ScriptGallery.Id = "898011be-a62b-43fd-8101-37282d620cd7";
            this.ScriptGallery.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
            this.ScriptGallery.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
            this.ScriptGallery.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownSmallImageWithText";
            this.ScriptGallery.InteractionMode = Elegant.Ui.GalleryInteractionMode.SelectSingleItem;
            this.ScriptGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] {
            new Elegant.Ui.GalleryItemCategory("Subscripts and Superscripts", "Subscripts and Superscripts", false, true, null),
            new Elegant.Ui.GalleryItemCategory("Common Subscripts and Superscripts", "Common Subscripts and Superscripts", false, true, null)});
            this.ScriptGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
            this.ScriptGallery.ItemContentPadding = new System.Windows.Forms.Padding(2);
            this.ScriptGallery.ItemHeight = 104;
            this.ScriptGallery.Items.AddRange(new object[] {
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Superscript_Large, null, "Superscript", "Subscripts and Superscripts"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Subscript_Large, null, "Subscript", "Subscripts and Superscripts"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SubscriptSuperscript_Large, null, "Subscript-Superscript", "Subscripts and Superscripts"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LeftSubscriptSuperscript_Large, null, "Left Subscript-Superscript", "Subscripts and Superscripts"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Script1_Large, null, "Script", "Common Subscripts and Superscripts"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Script2_Large, null, "Script", "Common Subscripts and Superscripts"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Script3_Large, null, "Script", "Common Subscripts and Superscripts"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Script4_Large, null, "Script", "Common Subscripts and Superscripts")});
            this.ScriptGallery.ItemWidth = 82;
            this.ScriptGallery.KeyTip = "S";
            this.ScriptGallery.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Script_Large)});
            this.ScriptGallery.Location = new System.Drawing.Point(50, 2);
            this.ScriptGallery.Name = "ScriptGallery";
            this.ScriptGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.Automatic;
            this.ScriptGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.ScriptGallery.ScreenTip.Caption = "Script";
            this.ScriptGallery.ScreenTip.Text = "Add a subscript or superscript to the equation.";
            this.ScriptGallery.Size = new System.Drawing.Size(42, 0);
            this.ScriptGallery.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Script_Small)});
            this.ScriptGallery.TabIndex = 1;
            this.ScriptGallery.Text = "Script";
            this.RadicalGallery.CommandName = "Radical";
            SampleRibbon.SetGalleryItemHeightMeasurementMode(this.RadicalGallery, Elegant.Ui.GalleryItemHeightMeasurementMode.MaximumImageHeightAndText);
            this.RadicalGallery.Id = "48704656-8f92-4ad6-bda7-9f41754f816c";
            this.RadicalGallery.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
            this.RadicalGallery.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownSmallImageWithText";
            this.RadicalGallery.InteractionMode = Elegant.Ui.GalleryInteractionMode.SelectSingleItem;
            this.RadicalGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] {
            new Elegant.Ui.GalleryItemCategory("Radicals", "Radicals", false, true, null)});
            this.RadicalGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
            this.RadicalGallery.ItemContentPadding = new System.Windows.Forms.Padding(2);
            this.RadicalGallery.ItemHeight = 104;
            this.RadicalGallery.Items.AddRange(new object[] {
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SquareRoot_Large, null, "Square Root", "Radicals"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RadicalWithDegree_Large, null, "Radical With Degree", "Radicals"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SquareRootWithDegree_Large, null, "Square Root With Degree", "Radicals"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.CubicRoot_Large, null, "Cubic Root", "Radicals")});
            this.RadicalGallery.ItemWidth = 82;
            this.RadicalGallery.KeyTip = "R";
            this.RadicalGallery.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Radical_Large)});
            this.EquationToolsStructuresGroup.SetLayoutGroupName(this.RadicalGallery, "Structures1");
            this.RadicalGallery.Location = new System.Drawing.Point(94, 2);
            this.RadicalGallery.Name = "RadicalGallery";
            this.RadicalGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.Automatic;
            this.RadicalGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.RadicalGallery.ScreenTip.Caption = "Radical";
            this.RadicalGallery.ScreenTip.Text = "Add a radical to the equation.";
            this.RadicalGallery.Size = new System.Drawing.Size(42, 0);
            this.RadicalGallery.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Radical_Small)});
            this.RadicalGallery.TabIndex = 2;
            this.RadicalGallery.Text = "Radical";
            this.IntegralGallery.CommandName = "Integral";
            SampleRibbon.SetGalleryItemHeightMeasurementMode(this.IntegralGallery, Elegant.Ui.GalleryItemHeightMeasurementMode.MaximumImageHeightAndText);
            this.IntegralGallery.Id = "87d6796f-683c-49f9-abd6-e0598a100130";
            this.IntegralGallery.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
            this.IntegralGallery.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownSmallImageWithText";
            this.IntegralGallery.InteractionMode = Elegant.Ui.GalleryInteractionMode.SelectSingleItem;
            this.IntegralGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] {
            new Elegant.Ui.GalleryItemCategory("Integrals", "Integrals", false, true, null),
            new Elegant.Ui.GalleryItemCategory("Contour Integrals", "Contour Integrals", false, true, null),
            new Elegant.Ui.GalleryItemCategory("Differentials", "Differentials", false, true, null)});
            this.IntegralGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
            this.IntegralGallery.ItemContentPadding = new System.Windows.Forms.Padding(2);
            this.IntegralGallery.ItemHeight = 104;
            this.IntegralGallery.Items.AddRange(new object[] {
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Integral1_Large, null, "Integral", "Integrals"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Integral2_Large, null, "Integral", "Integrals"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Integral3_Large, null, "Integral", "Integrals"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DoubleIntegral1_Large, null, "Double Integral", "Integrals"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DoubleIntegral2_Large, null, "Double Integral", "Integrals"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DoubleIntegral3_Large, null, "Double Integral", "Integrals"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ContourIntegral1_Large, null, "Contour Integral", "Contour Integrals"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ContourIntegral2_Large, null, "Contour Integral", "Contour Integrals"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ContourIntegral3_Large, null, "Contour Integral", "Contour Integrals"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SurfaceIntegral1_Large, null, "Surface Integral", "Contour Integrals"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SurfaceIntegral2_Large, null, "Surface Integral", "Contour Integrals"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SurfaceIntegral3_Large, null, "Surface Integral", "Contour Integrals"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DifferentialX_Large, null, "Differential x", "Differentials"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DifferentialY_Large, null, "Differential y", "Differentials"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DifferentialQ_Large, null, "Differential q", "Differentials")});
            this.IntegralGallery.ItemWidth = 82;
            this.IntegralGallery.KeyTip = "I";
            this.IntegralGallery.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Integral_Large)});
            this.EquationToolsStructuresGroup.SetLayoutGroupName(this.IntegralGallery, "Structures1");
            this.IntegralGallery.Location = new System.Drawing.Point(138, 2);
            this.IntegralGallery.Name = "IntegralGallery";
            this.IntegralGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.Automatic;
            this.IntegralGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.IntegralGallery.PopupMinimumItemsInRowCount = 3;
            this.IntegralGallery.ScreenTip.Caption = "Integral";
            this.IntegralGallery.ScreenTip.Text = "Add an integral to the equation.";
            this.IntegralGallery.Size = new System.Drawing.Size(42, 0);
            this.IntegralGallery.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Integral_Small)});
            this.IntegralGallery.TabIndex = 3;
            this.IntegralGallery.Text = "Integral";
            this.LargeOperatorGallery.CommandName = "LargeOperator";
            SampleRibbon.SetGalleryItemHeightMeasurementMode(this.LargeOperatorGallery, Elegant.Ui.GalleryItemHeightMeasurementMode.MaximumImageHeightAndText);
            this.LargeOperatorGallery.Id = "6290eed8-93d9-44c8-8cf3-3bce444f3c9a";
            this.LargeOperatorGallery.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
            this.LargeOperatorGallery.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownSmallImageWithText";
            this.LargeOperatorGallery.InteractionMode = Elegant.Ui.GalleryInteractionMode.SelectSingleItem;
            this.LargeOperatorGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] {
            new Elegant.Ui.GalleryItemCategory("Summations", "Summations", false, true, null),
            new Elegant.Ui.GalleryItemCategory("Products", "Products", false, true, null),
            new Elegant.Ui.GalleryItemCategory("Unions", "Unions", false, true, null),
            new Elegant.Ui.GalleryItemCategory("Other Large Operators", "Other Large Operators", false, true, null)});
            this.LargeOperatorGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
            this.LargeOperatorGallery.ItemContentPadding = new System.Windows.Forms.Padding(2);
            this.LargeOperatorGallery.ItemHeight = 104;
            this.LargeOperatorGallery.Items.AddRange(new object[] {
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Summation1_Large, null, "Summation", "Summations"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Summation2_Large, null, "Summation", "Summations"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Summation3_Large, null, "Summation", "Summations"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Summation4_Large, null, "Summation", "Summations"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Summation5_Large, null, "Summation", "Summations"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Product1_Large, null, "Product", "Products"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Product2_Large, null, "Product", "Products"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Product3_Large, null, "Product", "Products"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Product4_Large, null, "Product", "Products"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Product5_Large, null, "Product", "Products"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Union1_Large, null, "Union", "Unions"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Union2_Large, null, "Union", "Unions"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Union3_Large, null, "Union", "Unions"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Union4_Large, null, "Union", "Unions"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Union5_Large, null, "Union", "Unions"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Vee1_Large, null, "Vee", "Other Large Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Vee2_Large, null, "Vee", "Other Large Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Vee3_Large, null, "Vee", "Other Large Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Vee4_Large, null, "Vee", "Other Large Operators"),
            new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Vee5_Large, null, "Vee", "Other Large Operators")});
            this.LargeOperatorGallery.ItemWidth = 82;
            this.LargeOperatorGallery.KeyTip = "G";
            this.LargeOperatorGallery.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LargeOperator_Large)});
            this.EquationToolsStructuresGroup.SetLayoutGroupName(this.LargeOperatorGallery, "Structures1");
            this.LargeOperatorGallery.Location = new System.Drawing.Point(182, 2);
            this.LargeOperatorGallery.Name = "LargeOperatorGallery";
            this.LargeOperatorGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.Automatic;
            this.LargeOperatorGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.LargeOperatorGallery.PopupMinimumItemsInRowCount = 5;
            this.LargeOperatorGallery.ScreenTip.Caption = "Large Operator";
            this.LargeOperatorGallery.ScreenTip.Text = "Add a large operator to the equation, such as a summation, product, union, or inte" +
                "rsection.";
            this.LargeOperatorGallery.Size = new System.Drawing.Size(55, 0);
            this.LargeOperatorGallery.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LargeOperator_Small)});
            this.LargeOperatorGallery.TabIndex = 4;
        }
	}
}
