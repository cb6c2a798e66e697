/*
 * Declares one public static Command field per named command, each created by its own initializer
 * from a string literal that repeats the field's name exactly. The class holds no instance state,
 * so code reads every command through the type, for example ApplicationCommands.Save. All values
 * are created together when the type is first initialized, and no initializer reads another field,
 * so declaration order affects only the order of construction. Many fields whose names end in Of
 * plus another field's name are declared above that field, such as RotateLeft90OfRotate above
 * Rotate.
 */
namespace Elegant.Ui.Samples.RibbonUISample
{
	/// <summary>
	/// Gets the commands used by the application's core features.
	/// </summary>
	public class ApplicationCommands
	{
		/// <summary>
		/// The constructor is empty and every member is static, so an instance of this class
		/// exposes nothing, and none is needed to reach the commands.
		/// </summary>
		public ApplicationCommands()
		{
		}

		/// <summary>
		/// These fields are set by static initializers that run in declaration order before the
		/// first read of any of them. If the Command constructor throws for any one of them, the
		/// runtime wraps the error in a TypeInitializationException, and every later access to the
		/// class fails the same way.
		/// </summary>
		public static Command DefineNewMultilevelList = new Command("DefineNewMultilevelList");

		/// <summary>
		/// The fields are public static but not readonly, so assigning one replaces the value for
		/// code that reads the field afterwards. Values already read and stored elsewhere keep the
		/// old one.
		/// </summary>
		public static Command DefineNewListStyle = new Command("DefineNewListStyle");

		/// <summary>
		/// Each string passed to Command equals the name of its field, letter for letter. C# field
		/// names are unique within a class, so no two commands here are built from the same string.
		/// </summary>
		public static Command DefineNewNumberFormat = new Command("DefineNewNumberFormat");

		public static Command SetNumberingValue = new Command("SetNumberingValue");

		/// <summary>
		/// The entries from DefineNewMultilevelList down to Bullets carry no Of suffix, so nothing
		/// in their names ties them together. Only their position does, and the compiler does not
		/// check position, so a new entry must be placed beside them by hand.
		/// </summary>
		public static Command ChangeListLevel = new Command("ChangeListLevel");

		public static Command DefineNewBullet = new Command("DefineNewBullet");

		public static Command Bullets = new Command("Bullets");

		public static Command Geometry = new Command("Geometry");

		/// <summary>
		/// Each initializer makes its own new Command call, so fields with related names, such as
		/// BasicMath and Geometry, never share a value created for another field.
		/// </summary>
		public static Command BasicMath = new Command("BasicMath");

		public static Command MoreLayoutOptions = new Command("MoreLayoutOptions");

		public static Command Integral = new Command("Integral");

		public static Command LargeOperator = new Command("LargeOperator");

		public static Command Bracket = new Command("Bracket");

		public static Command Function = new Command("Function");

		public static Command Accent = new Command("Accent");

		public static Command LimitAndLog = new Command("LimitAndLog");

		public static Command Operator = new Command("Operator");

		public static Command Matrix = new Command("Matrix");

		public static Command Radical = new Command("Radical");

		public static Command Script = new Command("Script");

		public static Command Fraction = new Command("Fraction");

		public static Command EquationSymbols = new Command("EquationSymbols");

		/// <summary>
		/// The literal keeps the field's spelling exactly. If the field is renamed without changing
		/// the literal, or the literal without the field, the rule that every literal here matches
		/// its field name no longer holds.
		/// </summary>
		public static Command Proffesional = new Command("Proffesional");

		public static Command Linear = new Command("Linear");

		public static Command NormalText = new Command("NormalText");

		public static Command Equation = new Command("Equation");

		/// <summary>
		/// HeightNumericUpDown and WidthNumericUpDown differ only in their first word. Each still
		/// gets its own literal and its own Command value, so code that tells commands apart by
		/// field or by string keeps them separate.
		/// </summary>
		public static Command HeightNumericUpDown = new Command("HeightNumericUpDown");

		public static Command WidthNumericUpDown = new Command("WidthNumericUpDown");

		public static Command Crop = new Command("Crop");

		public static Command PictureCorrectionsOptions = new Command("PictureCorrectionsOptions");

		public static Command MoreVariations = new Command("MoreVariations");

		public static Command SetTransparentColor = new Command("SetTransparentColor");

		public static Command PictureShape = new Command("PictureShape");

		public static Command MoreOutlineColors = new Command("MoreOutlineColors");

		public static Command Weight = new Command("Weight");

		public static Command Dashes = new Command("Dashes");

		public static Command PictureBorders = new Command("PictureBorders");

		public static Command PictureEffects = new Command("PictureEffects");

		public static Command Preset = new Command("Preset");

		/// <summary>
		/// Shadow and ShadowOptions, like Glow and MoreGlowColors or ThreeDRotation and
		/// ThreeDRotationOptions, share a leading word instead of an Of suffix. They are separate
		/// fields with separate literals, so removing one leaves the other in place.
		/// </summary>
		public static Command Shadow = new Command("Shadow");

		public static Command ShadowOptions = new Command("ShadowOptions");

		public static Command Reflection = new Command("Reflection");

		public static Command Glow = new Command("Glow");

		public static Command MoreGlowColors = new Command("MoreGlowColors");

		public static Command SoftEdges = new Command("SoftEdges");

		public static Command Bevel = new Command("Bevel");

		public static Command ThreeDOptions = new Command("ThreeDOptions");

		public static Command ThreeDRotationOptions = new Command("ThreeDRotationOptions");

		public static Command ThreeDRotation = new Command("ThreeDRotation");

		public static Command ResetPicture = new Command("ResetPicture");

		public static Command ChangePicture = new Command("ChangePicture");

		public static Command CompressPictures = new Command("CompressPictures");

		public static Command Contrast = new Command("Contrast");

		public static Command Recolor = new Command("Recolor");

		public static Command Brightness = new Command("Brightness");

		/// <summary>
		/// ManageCredentials, RestrictedAccess, UnrestrictedAccess and RestrictFormattingAndEditing
		/// are declared above ProtectDocument, the same order used for suffixed groups, although
		/// none of their names contains ProtectDocument.
		/// </summary>
		public static Command ManageCredentials = new Command("ManageCredentials");

		public static Command RestrictedAccess = new Command("RestrictedAccess");

		public static Command UnrestrictedAccess = new Command("UnrestrictedAccess");

		public static Command RestrictFormattingAndEditing = new Command("RestrictFormattingAndEditing");

		public static Command ProtectDocument = new Command("ProtectDocument");

		public static Command ShowBoth = new Command("ShowBoth");

		public static Command ShowRevised = new Command("ShowRevised");

		public static Command ShowOriginal = new Command("ShowOriginal");

		public static Command HideSourceDocuments = new Command("HideSourceDocuments");

		public static Command ShowSourceDocuments = new Command("ShowSourceDocuments");

		/// <summary>
		/// CombineOfCompare and CompareOfCompare end in OfCompare and are declared just above
		/// Compare. CompareOfCompare and Compare are two fields with two different literals, and
		/// the suffix is what keeps their strings apart.
		/// </summary>
		public static Command CombineOfCompare = new Command("CombineOfCompare");

		public static Command CompareOfCompare = new Command("CompareOfCompare");

		public static Command Compare = new Command("Compare");

		/// <summary>
		/// NextOfChanges and PreviousOfChanges end in OfChanges, yet no field named Changes is
		/// declared in the class, so the suffix does not require a matching field.
		/// </summary>
		public static Command NextOfChanges = new Command("NextOfChanges");

		public static Command PreviousOfChanges = new Command("PreviousOfChanges");

		public static Command RejectAllChangesInDocument = new Command("RejectAllChangesInDocument");

		public static Command RejectAllChangesShown = new Command("RejectAllChangesShown");

		public static Command RejectChange = new Command("RejectChange");

		public static Command RejectAndMoveToNext = new Command("RejectAndMoveToNext");

		/// <summary>
		/// Reject is declared after the four entries whose names begin with Reject. Accept follows
		/// the same layout after its four, so both groups put the shortest name last.
		/// </summary>
		public static Command Reject = new Command("Reject");

		public static Command AcceptAllChangesInDocument = new Command("AcceptAllChangesInDocument");

		public static Command AcceptAllChangesShown = new Command("AcceptAllChangesShown");

		public static Command AcceptChange = new Command("AcceptChange");

		public static Command AcceptAndMoveToNext = new Command("AcceptAndMoveToNext");

		public static Command Accept = new Command("Accept");

		/// <summary>
		/// Item1OfReviewers and AllReviewers come before Reviewers. The digit in Item1OfReviewers
		/// is only part of the literal, and no code here reads it as a count or an index.
		/// </summary>
		public static Command Item1OfReviewers = new Command("Item1OfReviewers");

		public static Command AllReviewers = new Command("AllReviewers");

		public static Command Reviewers = new Command("Reviewers");

		public static Command Formatting = new Command("Formatting");

		public static Command InsertionsAndDeletions = new Command("InsertionsAndDeletions");

		public static Command Ink = new Command("Ink");

		/// <summary>
		/// CommentsOfShowMarkup is a different field from the Comments field declared further down,
		/// and the suffix keeps their two literals different. ShowMarkup follows directly after it.
		/// </summary>
		public static Command CommentsOfShowMarkup = new Command("CommentsOfShowMarkup");

		public static Command ShowMarkup = new Command("ShowMarkup");

		public static Command ReviewingPaneHorizontal = new Command("ReviewingPaneHorizontal");

		public static Command ReviewingPaneVertical = new Command("ReviewingPaneVertical");

		public static Command ReviewingPane = new Command("ReviewingPane");

		public static Command DisplayForReview = new Command("DisplayForReview");

		public static Command ShowOnlyCommentsAndFormattingInBalloons = new Command("ShowOnlyCommentsAndFormattingInBalloons");

		public static Command ShowAllRevisionsInline = new Command("ShowAllRevisionsInline");

		public static Command ShowRevisionsInBalloons = new Command("ShowRevisionsInBalloons");

		public static Command Balloons = new Command("Balloons");

		public static Command ChangeUserName = new Command("ChangeUserName");

		public static Command ChangeTrackingOptions = new Command("ChangeTrackingOptions");

		/// <summary>
		/// TrackChangesOfTrackChanges repeats the name of the field that follows it, TrackChanges.
		/// Without the suffix, the field name would clash with TrackChanges at compile time.
		/// </summary>
		public static Command TrackChangesOfTrackChanges = new Command("TrackChangesOfTrackChanges");

		public static Command TrackChanges = new Command("TrackChanges");

		public static Command DeleteAllCommentsShown = new Command("DeleteAllCommentsShown");

		public static Command DeleteAllCommentsInDocument = new Command("DeleteAllCommentsInDocument");

		/// <summary>
		/// DeleteOfDelete uses the same doubled pattern ahead of Delete. The two delete-all entries
		/// above it carry no Of suffix.
		/// </summary>
		public static Command DeleteOfDelete = new Command("DeleteOfDelete");

		public static Command Delete = new Command("Delete");

		public static Command PreviousButton = new Command("PreviousButton");

		public static Command NextButton = new Command("NextButton");

		public static Command NewComment = new Command("NewComment");

		public static Command TranslationScreenTip = new Command("TranslationScreenTip");

		public static Command SetLenguage = new Command("SetLenguage");

		public static Command WordCount = new Command("WordCount");

		public static Command Translate = new Command("Translate");

		public static Command Thesaurus = new Command("Thesaurus");

		public static Command Research = new Command("Research");

		public static Command SpellingGrammar = new Command("SpellingGrammar");

		public static Command InsertTableOfAuthorities = new Command("InsertTableOfAuthorities");

		public static Command UpdateTableOfAuthorities = new Command("UpdateTableOfAuthorities");

		public static Command MarkCitation = new Command("MarkCitation");

		public static Command InsertIndex = new Command("InsertIndex");

		/// <summary>
		/// UpdateIndexOfIndex ends in OfIndex, although no field named Index exists in the class.
		/// InsertIndex and MarkEntry are declared beside it instead.
		/// </summary>
		public static Command UpdateIndexOfIndex = new Command("UpdateIndexOfIndex");

		public static Command MarkEntry = new Command("MarkEntry");

		public static Command InsertTableOfFigures = new Command("InsertTableOfFigures");

		public static Command UpdateTableOfCaptions = new Command("UpdateTableOfCaptions");

		public static Command CrossReference = new Command("CrossReference");

		public static Command InsertCaption = new Command("InsertCaption");

		public static Command ManageSource = new Command("ManageSource");

		public static Command Style = new Command("Style");

		public static Command SaveSelectionsToBibliographyGallery = new Command("SaveSelectionsToBibliographyGallery");

		public static Command InsertBibliography = new Command("InsertBibliography");

		public static Command Bibliography = new Command("Bibliography");

		public static Command SearchLibraries = new Command("SearchLibraries");

		public static Command AddNewPlaceholder = new Command("AddNewPlaceholder");

		public static Command AddNewSource = new Command("AddNewSource");

		public static Command InsertCitation = new Command("InsertCitation");

		public static Command InsertEndnote = new Command("InsertEndnote");

		/// <summary>
		/// The four entries ending in OfNextFootnote precede NextFootnote. All five are separate
		/// fields with separate literals, even though four of them share the same suffix.
		/// </summary>
		public static Command PreviousEndnoteOfNextFootnote = new Command("PreviousEndnoteOfNextFootnote");

		public static Command NextEndnoteOfNextFootnote = new Command("NextEndnoteOfNextFootnote");

		public static Command PreviousFootnoteOfNextFootnote = new Command("PreviousFootnoteOfNextFootnote");

		public static Command NextFootnoteOfNextFootnote = new Command("NextFootnoteOfNextFootnote");

		public static Command NextFootnote = new Command("NextFootnote");

		public static Command ShowNotes = new Command("ShowNotes");

		public static Command InsertFootnote = new Command("InsertFootnote");

		/// <summary>
		/// Level3OfAddText, Level2OfAddText and Level1OfAddText are declared in descending order of
		/// their digit, with DoNotShowInTableOfContents between them and AddText. The digits are
		/// only part of the names.
		/// </summary>
		public static Command Level3OfAddText = new Command("Level3OfAddText");

		public static Command Level2OfAddText = new Command("Level2OfAddText");

		public static Command Level1OfAddText = new Command("Level1OfAddText");

		public static Command DoNotShowInTableOfContents = new Command("DoNotShowInTableOfContents");

		public static Command AddText = new Command("AddText");

		/// <summary>
		/// UpdateTableOfTableOfContents is declared just above TableOfContents and ends in
		/// OfTableOfContents. It follows the suffix pattern even though its name contains Of twice.
		/// </summary>
		public static Command UpdateTableOfTableOfContents = new Command("UpdateTableOfTableOfContents");

		public static Command TableOfContents = new Command("TableOfContents");

		/// <summary>
		/// Every entry from GridSettingsOfAlign to AlignLeftOfAlign ends in OfAlign and precedes
		/// Align. AlignLeftOfAlign and the unsuffixed AlignLeft further down are different fields
		/// with different literals.
		/// </summary>
		public static Command GridSettingsOfAlign = new Command("GridSettingsOfAlign");

		public static Command ViewGridlinesOfAlign = new Command("ViewGridlinesOfAlign");

		public static Command AlignSelectedObjectsOfAlign = new Command("AlignSelectedObjectsOfAlign");

		public static Command AlignToMarginOfAlign = new Command("AlignToMarginOfAlign");

		public static Command AlignToPageOfAlign = new Command("AlignToPageOfAlign");

		public static Command DistributeVerticallyOfAlign = new Command("DistributeVerticallyOfAlign");

		public static Command DistributeHorizontallyOfAlign = new Command("DistributeHorizontallyOfAlign");

		public static Command AlignBottomOfAlign = new Command("AlignBottomOfAlign");

		public static Command AlignMiddleOfAlign = new Command("AlignMiddleOfAlign");

		public static Command AlignTopOfAlign = new Command("AlignTopOfAlign");

		public static Command AlignRightOfAlign = new Command("AlignRightOfAlign");

		public static Command AlignCenterOfAlign = new Command("AlignCenterOfAlign");

		public static Command AlignLeftOfAlign = new Command("AlignLeftOfAlign");

		public static Command Align = new Command("Align");

		public static Command UngroupOfGroup = new Command("UngroupOfGroup");

		public static Command RegroupOfGroup = new Command("RegroupOfGroup");

		public static Command GroupOfGroup = new Command("GroupOfGroup");

		public static Command Group = new Command("Group");

		/// <summary>
		/// The four OfRotate entries precede Rotate. RotateLeft90OfRotate and RotateRight90OfRotate
		/// keep the digits 90 inside their literals as plain text.
		/// </summary>
		public static Command FlipHorizontalOfRotate = new Command("FlipHorizontalOfRotate");

		public static Command FlipVerticalOfRotate = new Command("FlipVerticalOfRotate");

		public static Command RotateLeft90OfRotate = new Command("RotateLeft90OfRotate");

		public static Command RotateRight90OfRotate = new Command("RotateRight90OfRotate");

		public static Command Rotate = new Command("Rotate");

		/// <summary>
		/// The OfBringToFront and OfSendToBack groups each end with their unsuffixed name.
		/// BringToFrontOfBringToFront and SendToBackOfSendToBack repeat that name in the doubled
		/// form also used by TrackChangesOfTrackChanges.
		/// </summary>
		public static Command BringInFrontOfTextOfBringToFront = new Command("BringInFrontOfTextOfBringToFront");

		public static Command BringForwardOfBringToFront = new Command("BringForwardOfBringToFront");

		public static Command BringToFrontOfBringToFront = new Command("BringToFrontOfBringToFront");

		public static Command BringToFront = new Command("BringToFront");

		public static Command SendBehindTextOfSendToBack = new Command("SendBehindTextOfSendToBack");

		public static Command SendBackwardOfSendToBack = new Command("SendBackwardOfSendToBack");

		public static Command SendToBackOfSendToBack = new Command("SendToBackOfSendToBack");

		public static Command SendToBack = new Command("SendToBack");

		/// <summary>
		/// MoreLayoutOptionsOfTextWrapping differs from the MoreLayoutOptions field near the top of
		/// the class only by its suffix, so both exist side by side with distinct literals.
		/// </summary>
		public static Command MoreLayoutOptionsOfTextWrapping = new Command("MoreLayoutOptionsOfTextWrapping");

		public static Command EditWrapPointsOfTextWrapping = new Command("EditWrapPointsOfTextWrapping");

		public static Command ThroughOfTextWrapping = new Command("ThroughOfTextWrapping");

		public static Command TopAndBottomOfTextWrapping = new Command("TopAndBottomOfTextWrapping");

		public static Command InFrontOfTextOfTextWrapping = new Command("InFrontOfTextOfTextWrapping");

		public static Command BehindTextOfTextWrapping = new Command("BehindTextOfTextWrapping");

		public static Command TightOfTextWrapping = new Command("TightOfTextWrapping");

		public static Command SquareOfTextWrapping = new Command("SquareOfTextWrapping");

		public static Command InLineWithTextOfTextWrapping = new Command("InLineWithTextOfTextWrapping");

		public static Command TextWrapping = new Command("TextWrapping");

		public static Command Position = new Command("Position");

		/// <summary>
		/// AfterNumeric, BeforeNumeric, RightNumeric and LeftNumeric share a Numeric ending rather
		/// than an Of suffix, and no field named Numeric follows them.
		/// </summary>
		public static Command AfterNumeric = new Command("AfterNumeric");

		public static Command BeforeNumeric = new Command("BeforeNumeric");

		public static Command RightNumeric = new Command("RightNumeric");

		public static Command LeftNumeric = new Command("LeftNumeric");

		public static Command PageColor = new Command("PageColor");

		public static Command PageBorders = new Command("PageBorders");

		public static Command Watermark = new Command("Watermark");

		/// <summary>
		/// HyphenationOptions is declared before the three OfHyphenation entries, with Hyphenation
		/// last. LineNumberingOptions below opens the line-number group the same way.
		/// </summary>
		public static Command HyphenationOptions = new Command("HyphenationOptions");

		public static Command ManualOfHyphenation = new Command("ManualOfHyphenation");

		public static Command AutomaticOfHyphenation = new Command("AutomaticOfHyphenation");

		public static Command NoneOfHyphenation = new Command("NoneOfHyphenation");

		public static Command Hyphenation = new Command("Hyphenation");

		public static Command LineNumberingOptions = new Command("LineNumberingOptions");

		public static Command SuprressForCurrentParagraphOfLineNumbers = new Command("SuprressForCurrentParagraphOfLineNumbers");

		public static Command RestartEachSectionOfLineNumbers = new Command("RestartEachSectionOfLineNumbers");

		public static Command RestartEachPageOfLineNumbers = new Command("RestartEachPageOfLineNumbers");

		public static Command ContinuousOfLineNumbers = new Command("ContinuousOfLineNumbers");

		public static Command NoneOfLineNumbers = new Command("NoneOfLineNumbers");

		public static Command LineNumbers = new Command("LineNumbers");

		/// <summary>
		/// Seven OfBreaks entries precede Breaks. TextWrappingOfBreaks is separate from
		/// TextWrapping, and ContinuousOfBreaks from ContinuousOfLineNumbers, kept apart only by
		/// their suffixes.
		/// </summary>
		public static Command OddPageOfBreaks = new Command("OddPageOfBreaks");

		public static Command EvenPageOfBreaks = new Command("EvenPageOfBreaks");

		public static Command ContinuousOfBreaks = new Command("ContinuousOfBreaks");

		public static Command NextPageOfBreaks = new Command("NextPageOfBreaks");

		public static Command TextWrappingOfBreaks = new Command("TextWrappingOfBreaks");

		public static Command ColumnOfBreaks = new Command("ColumnOfBreaks");

		public static Command PageOfBreaks = new Command("PageOfBreaks");

		public static Command Breaks = new Command("Breaks");

		/// <summary>
		/// Five OfColumns entries precede Columns, declared from RightOfColumns down to
		/// OneOfColumns.
		/// </summary>
		public static Command RightOfColumns = new Command("RightOfColumns");

		public static Command LeftOfColumns = new Command("LeftOfColumns");

		public static Command ThreeOfColumns = new Command("ThreeOfColumns");

		public static Command TwoOfColumns = new Command("TwoOfColumns");

		public static Command OneOfColumns = new Command("OneOfColumns");

		public static Command Columns = new Command("Columns");

		/// <summary>
		/// Nine OfSize entries precede Size. Names such as A4OfSize and Cover10OfSize contain
		/// digits after a leading letter, which C# identifiers permit.
		/// </summary>
		public static Command CoverMonarchOfSize = new Command("CoverMonarchOfSize");

		public static Command CoverC5OfSize = new Command("CoverC5OfSize");

		public static Command CoverDLOfSize = new Command("CoverDLOfSize");

		public static Command Cover10OfSize = new Command("Cover10OfSize");

		public static Command A5OfSize = new Command("A5OfSize");

		public static Command A4OfSize = new Command("A4OfSize");

		public static Command ExecutiveOfSize = new Command("ExecutiveOfSize");

		public static Command LegalOfSize = new Command("LegalOfSize");

		public static Command LetterOfSize = new Command("LetterOfSize");

		public static Command Size = new Command("Size");

		/// <summary>
		/// Orientation and Margins follow the same layout, with their two and five suffixed entries
		/// declared first.
		/// </summary>
		public static Command LandscapeOfOrientation = new Command("LandscapeOfOrientation");

		public static Command PortraitOfOrientation = new Command("PortraitOfOrientation");

		public static Command Orientation = new Command("Orientation");

		public static Command MirroredOfMargins = new Command("MirroredOfMargins");

		public static Command WideOfMargins = new Command("WideOfMargins");

		public static Command ModerateOfMargins = new Command("ModerateOfMargins");

		public static Command NarrowOfMargins = new Command("NarrowOfMargins");

		public static Command NormalOfMargins = new Command("NormalOfMargins");

		public static Command Margins = new Command("Margins");

		public static Command Effects = new Command("Effects");

		public static Command Fonts = new Command("Fonts");

		public static Command Colors = new Command("Colors");

		public static Command Themes = new Command("Themes");

		/// <summary>
		/// PrintPreview through Open form an unsuffixed run. Exit among them is a field like any
		/// other: reading it runs nothing in this class beyond the one-time type initialization.
		/// </summary>
		public static Command PrintPreview = new Command("PrintPreview");

		public static Command QuickPrint = new Command("QuickPrint");

		public static Command Print = new Command("Print");

		public static Command Exit = new Command("Exit");

		public static Command SaveAs = new Command("SaveAs");

		public static Command Save = new Command("Save");

		public static Command Open = new Command("Open");

		public static Command ResetWindowPosition = new Command("ResetWindowPosition");

		/// <summary>
		/// ResetWindowPosition through NewWindow form another unsuffixed run. SinchronousScrolling
		/// among them keeps its literal identical to its field name, as every field here does.
		/// </summary>
		public static Command SinchronousScrolling = new Command("SinchronousScrolling");

		public static Command ViewSideBySide = new Command("ViewSideBySide");

		public static Command Split = new Command("Split");

		public static Command ArrangeAll = new Command("ArrangeAll");

		public static Command NewWindow = new Command("NewWindow");

		public static Command Thumbnails = new Command("Thumbnails");

		public static Command DocumentMap = new Command("DocumentMap");

		public static Command MessageBar = new Command("MessageBar");

		public static Command Gridlines = new Command("Gridlines");

		public static Command Ruler = new Command("Ruler");

		public static Command Draft = new Command("Draft");

		public static Command Outline = new Command("Outline");

		public static Command WebLayout = new Command("WebLayout");

		public static Command FullScreenReading = new Command("FullScreenReading");

		public static Command PrintLayout = new Command("PrintLayout");

		public static Command SymbolTable = new Command("SymbolTable");

		public static Command InsertSymbol = new Command("InsertSymbol");

		public static Command InsertEquationFromLibrary = new Command("InsertEquationFromLibrary");

		public static Command InsertEquation = new Command("InsertEquation");

		public static Command Chart = new Command("Chart");

		public static Command SmartArt = new Command("SmartArt");

		public static Command ClipArt = new Command("ClipArt");

		/// <summary>
		/// ImportPicture and the three ImportFrom entries are declared above Picture without an Of
		/// suffix, so their link to Picture rests on position alone.
		/// </summary>
		public static Command ImportPicture = new Command("ImportPicture");

		public static Command ImportFromXAML = new Command("ImportFromXAML");

		public static Command ImportFromSVG = new Command("ImportFromSVG");

		public static Command ImportFromSWF = new Command("ImportFromSWF");

		public static Command Picture = new Command("Picture");

		public static Command NewTableWizard = new Command("NewTableWizard");

		public static Command CreateTable = new Command("CreateTable");

		/// <summary>
		/// SomeOption, SomeOtherText and SomeText are built the same way as every other field, and
		/// nothing in this class treats them differently.
		/// </summary>
		public static Command SomeOption = new Command("SomeOption");

		public static Command SomeOtherText = new Command("SomeOtherText");

		public static Command SomeText = new Command("SomeText");

		public static Command PageBreak = new Command("PageBreak");

		public static Command BlankPage = new Command("BlankPage");

		public static Command Circle = new Command("Circle");

		public static Command Rectangle = new Command("Rectangle");

		public static Command DateTime = new Command("DateTime");

		public static Command BuildingBlocksOrganizer = new Command("BuildingBlocksOrganizer");

		public static Command Field = new Command("Field");

		public static Command Title = new Command("Title");

		public static Command Subject = new Command("Subject");

		public static Command Status = new Command("Status");

		public static Command PublishDate = new Command("PublishDate");

		public static Command Manager = new Command("Manager");

		public static Command Keywords = new Command("Keywords");

		public static Command CompanyPhone = new Command("CompanyPhone");

		public static Command CompanyFax = new Command("CompanyFax");

		public static Command CompanyEmail = new Command("CompanyEmail");

		public static Command CompanyAddress = new Command("CompanyAddress");

		public static Command Company = new Command("Company");

		public static Command Comments = new Command("Comments");

		public static Command Category = new Command("Category");

		public static Command Author = new Command("Author");

		public static Command Abstract = new Command("Abstract");

		public static Command AlignJustify = new Command("AlignJustify");

		public static Command AlignRight = new Command("AlignRight");

		public static Command AlignCenter = new Command("AlignCenter");

		public static Command AlignLeft = new Command("AlignLeft");

		public static Command Sort = new Command("Sort");

		public static Command MultilevelList = new Command("MultilevelList");

		public static Command Numbering = new Command("Numbering");

		public static Command Replace = new Command("Replace");

		public static Command GoTo = new Command("GoTo");

		public static Command Find = new Command("Find");

		public static Command UpperIndex = new Command("UpperIndex");

		public static Command LowerIndex = new Command("LowerIndex");

		public static Command Underline = new Command("Underline");

		public static Command Italic = new Command("Italic");

		public static Command Bold = new Command("Bold");

		public static Command FontSize = new Command("FontSize");

		public static Command FontFamily = new Command("FontFamily");

		public static Command FormatPainter = new Command("FormatPainter");

		public static Command Copy = new Command("Copy");

		public static Command Cut = new Command("Cut");

		public static Command PasteAsHyperlink = new Command("PasteAsHyperlink");

		public static Command PasteSpecial = new Command("PasteSpecial");

		public static Command Paste = new Command("Paste");

		public static Command QuickStyles = new Command("QuickStyles");

		/// <summary>
		/// ShapesOfGallery, WordArtOfGallery and SymbolOfGallery end in OfGallery, yet no field
		/// named Gallery exists in the class. QuickStyles sits just above them.
		/// </summary>
		public static Command ShapesOfGallery = new Command("ShapesOfGallery");

		public static Command WordArtOfGallery = new Command("WordArtOfGallery");

		public static Command SymbolOfGallery = new Command("SymbolOfGallery");

		public static Command Bookmark = new Command("Bookmark");

		public static Command SpecifyTime = new Command("SpecifyTime");

		public static Command NewDrawingCanvas = new Command("NewDrawingCanvas");

		/// <summary>
		/// TextHighlightCommand and FontColorCommand are the only names here ending in Command, and
		/// that ending is part of both the field name and its literal.
		/// </summary>
		public static Command TextHighlightCommand = new Command("TextHighlightCommand");

		public static Command FontColorCommand = new Command("FontColorCommand");
	}
}
