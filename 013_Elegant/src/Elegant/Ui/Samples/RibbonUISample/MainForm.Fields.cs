/*
 * Holds the state of the sample's main form, declared as a partial class: the Dispose override,
 * two frame-name string constants, the designer container, and a long list of private fields for
 * ribbon tabs, groups, drop-downs, popup menus, galleries, the application menu and the status
 * bar. Every one of these fields except the constants is null until something assigns it, so any
 * code that reads them depends on that assignment happening first. Dispose ties the lifetime of
 * the components container to the form's own. The last four fields are a content panel, an
 * informativeness indicator and two WinForms timers. They sit apart from the control list, and the
 * two timers are readonly, so they can be set only in a field initializer or a MainForm
 * constructor.
 */
using System.ComponentModel;
using System.Windows.Forms;
using System.Resources;

using Elegant.Ui;
using Elegant.Ui.Samples.RibbonUISample.InformativenessIndicator;

namespace Elegant.Ui.Samples.RibbonUISample
{
    /// <summary>
    /// Represents the sample application main form.
    /// </summary>
    public partial class MainForm : System.Windows.Forms.Form
    {
        #region Construction and Destruction

        #region Protected Methods

        /// <summary>
        /// Releases the unmanaged resources used by the <see cref="MainForm"/> and optionally releases the managed resources.
        /// </summary>
        /// <param name="disposing"><b>true</b> to release both managed and unmanaged resources; <b>false</b> to release only unmanaged resources.</param>
        protected override void Dispose(bool disposing)
        {
            // The container is touched only when disposing is true, meaning an explicit Dispose
            // call rather than the finalizer, because on the finalizer path other managed objects
            // may already have been finalized. The null test covers a form whose container was
            // never created. For example, Dispose(true) with components still null skips straight
            // to base.Dispose.
            if (disposing && components != null)
            {
                // Disposing the container disposes every component that was added to it, so
                // anything registered there is released in one call rather than field by field.
                components.Dispose();
            }
            // Runs on both paths and runs last, after this class's own cleanup, so the Form base
            // class still destroys its window handle and disposes its child controls. Leaving it
            // out would skip that cleanup for explicit disposal and for finalization alike.
            base.Dispose(disposing);
        }

        #endregion

        #endregion

        #region Data

        /// <summary>
        /// Specifies the frame name for the Ribbon.
        /// </summary>
        private const string _RibbonFrame = "Ribbon Frame";
        /// <summary>
        /// Specifies the frame name for the simple menu and toolbars.
        /// </summary>
        private const string _SimpleFrame = "Simple Frame";

        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components;
        // HOME
        // Clipboard:
        private Ribbon SampleRibbon;
        /// <summary>
        /// One of eight RibbonTabPage fields in this list: Home, Insert, View, References, Review,
        /// PageLayout, Format and Design. A field declaration alone does not put a page on
        /// SampleRibbon or fix its order; that comes from whatever code builds the form.
        /// </summary>
        private RibbonTabPage HomeTabPage;
        /// <summary>
        /// Each RibbonGroup field is declared apart from the buttons and drop-downs listed under
        /// its heading, and nothing in the declarations links them. Adding a control to a group
        /// therefore needs both a field here and code that places the control in the group.
        /// </summary>
        private RibbonGroup ClipboardRibbonGroup;
        /// <summary>
        /// PasteDropDown is a DropDown, while PasteButton, PasteSpecialButton and
        /// PasteAsHyperlinkButton are declared much later, next to popupMenu1. Search by name
        /// rather than by position when changing the paste controls.
        /// </summary>
        private DropDown PasteDropDown;
        /// <summary>
        /// Unqualified type names in this class are looked up in the enclosing Elegant.Ui namespace
        /// before the file's using directives are consulted. A name such as Button, CheckBox or
        /// ComboBox therefore binds to an Elegant.Ui type whenever that namespace declares one,
        /// even though System.Windows.Forms is also imported. The base class and the timers are
        /// written with the full System.Windows.Forms prefix, which keeps them bound to WinForms
        /// either way.
        /// </summary>
        private Button CutButton;
        private Button CopyButton;
        private Button FormatPainterButton;
        // Editing:
        private RibbonGroup EditingRibbonGroup;
        /// <summary>
        /// FindButton, GoToButton1 and popupMenu2 are declared further down. GoToButton1 is a
        /// different field from GoToButton, so check which of the two a handler or layout line
        /// refers to.
        /// </summary>
        private DropDown FindDropDown;
        private Button ReplaceButton;
        private Button GoToButton;
        private DropDown SelectDropDown;
        // Paragraph:
        private RibbonGroup ParagraphRibbonGroup;
        // Text:
        private RibbonGroup TextRibbonGroup;
        /// <summary>
        /// TextBoxDropDown is a DropDown, not a text box; the only TextBox fields here are textBox1
        /// and textBox2.
        /// </summary>
        private DropDown TextBoxDropDown;
        private DropDown QuickPartsDropDown;
        private DropDown DropCapDropDown;
        private DropDown SignatureLineDropDown;
        private Button DateAndTimeButton;
        private DropDown ObjectDropDown;
        // Insert
        private RibbonTabPage InsertTabPage;
        // Shapes:
        private RibbonGroup ShapesGroup;
        private DropDown ShapesDropDown;
        // Pages:
        private RibbonGroup PagesRibbonGroup;
        private DropDown CoverPageDropDown;
        /// <summary>
        /// Identifiers such as BlankBageButton, PageBrakeButton, SinchronousScrollingButton,
        /// SetLenguageButton and ShowRevisionsInBallonsToggleButton are used exactly as spelled.
        /// Renaming one means changing every reference to it in MainForm, or the build fails.
        /// </summary>
        private Button BlankBageButton;
        private Button PageBrakeButton;
        // Tables
        private RibbonGroup TablesGroup;
        private DropDown TableDropDown;
        // Illustrations:
        private RibbonGroup IllustrationsGroup;
        private Button PictureButton;
        private Button ClipArtButton;
        private Button SmartArtButton;
        private Button ChartButton;
        // Symbols:
        private RibbonGroup SymbolsRibbonGroup;
        private DropDown EquationDropDown;
        // View
        private FormFrameSkinner formFrameSkinner1;      
        private RibbonTabPage ViewTabPage;
        // Document Views:
        private RibbonGroup DocumentViewsGroup;
        // Show/Hide:
        private RibbonGroup ShowHideGroup;
        // Window
        private RibbonGroup WindowGroup;
        /// <summary>
        /// The five view modes here are ToggleButton fields, while RulerCheckBox through
        /// ThumbnailsCheckBox are CheckBox fields. The status bar declares the same five modes
        /// again as separate fields ending in IndicatorToggleButton. The two sets are distinct
        /// objects, so any link between their states has to come from code.
        /// </summary>
        private ToggleButton PrintLayoutToggleButton;
        private ToggleButton FullScreenReadingToggleButton;
        private ToggleButton WebLayoutToggleButton;
        private ToggleButton OutlineToggleButton;
        private ToggleButton DraftToggleButton;
        private CheckBox RulerCheckBox;
        private CheckBox GridlinesCheckBox;
        private CheckBox MessageBarCheckBox;
        private CheckBox DocumentMapCheckBox;
        private CheckBox ThumbnailsCheckBox;
        private Button NewWindowButton;
        private Button ArrangeAllButton;
        /// <summary>
        /// This field is named SplitButton but is typed Button. In type positions, such as the
        /// declaration of splitButton1, the name SplitButton still means the type, because type
        /// lookup ignores fields. In expressions inside MainForm, the bare name SplitButton refers
        /// to this Button field.
        /// </summary>
        private Button SplitButton;
        private Button ViewSideBySideButton;
        private Button SinchronousScrollingButton;
        private Button ResetWindowPositionButton;
        private DropDown SwitchWindowsDropDown;
        /// <summary>
        /// From here on the section comments stop. Popup menus, their items and the controls of
        /// every tab follow in mixed order, and declaration order has no effect on layout.
        /// </summary>
        private Separator separator1;
        private Separator separator2;
        /// <summary>
        /// PopupMenu fields carry numbers from popupMenu1 to popupMenu64, but they are not declared
        /// in numeric order, and the numbers say nothing about which drop-down or split button uses
        /// each menu.
        /// </summary>
        private PopupMenu popupMenu1;
        private Button PasteButton;
        private Button PasteSpecialButton;
        private Button PasteAsHyperlinkButton;
        private PopupMenu popupMenu2;
        private Button FindButton;
        private Button GoToButton1;
        private PopupMenu popupMenu3;
        /// <summary>
        /// Fields named only buttonN, toggleButtonN or dropDownN give no hint of their command, so
        /// look at where they are assigned and wired before reusing or removing one.
        /// </summary>
        private Button button6;
        private ToggleButton toggleButton1;
        private DropDown dropDown1;
        private PopupMenu popupMenu4;
        private Button button7;
        private Button button8;
        private ToggleButton toggleButton2;
        private ToggleButton toggleButton3;
        private PopupMenu popupMenu5;
        private DropDown dropDown2;
        private PopupMenu popupMenu6;
        private Button button9;
        private Button button10;
        private Button button11;
        private Button button12;
        private Button button13;
        private Button button14;
        private Button button15;
        private Button button16;
        private Button button17;
        private Button button18;
        private Button button19;
        private Button button20;
        private Button button21;
        private Button button22;
        private Button button23;
        private Button button24;
        private Button button25;
        private PopupMenu popupMenu8;
        private ToggleButton toggleButton4;
        private PopupMenu popupMenu9;
        private Button button27;
        private PopupMenu popupMenu10;
        private Button button28;
        private PopupMenu popupMenu11;
        private Button button29;
        private PopupMenu popupMenu12;
        private Button button30;
        private Button button31;
        private PopupMenu popupMenu13;
        private Button button32;
        private PopupMenu popupMenu14;
        private Button button33;
        private Button button34;
        private PopupMenu popupMenu15;
        private Button button35;
        private Button button36;
        private PopupMenu popupMenu17;
        private ToggleButton toggleButton7;
        private ToggleButton toggleButton5;
        private ToggleButton toggleButton6;
        private TextBox textBox1;
        private Separator separator3;
        private CheckBox checkBox1;
        /// <summary>
        /// Typed with the SplitButton class despite the Button field named SplitButton above,
        /// because a field never shadows a type name in a declaration.
        /// </summary>
        private SplitButton splitButton1;
        private PopupMenu popupMenu18;
        private Button button39;
        private Button button40;
        private Button button41;
        private TextBox textBox2;
        private PopupMenu popupMenu19;
        private Button OpenButton;
        private Button SaveButton;
        private Button CloseButton;
        private Button SaveAsButton;
        private DropDown PrintDropDown;
        private PopupMenu popupMenu20;
        private Button PrintButton;
        /// <summary>
        /// QuickPrint is a Button even without the Button suffix. QuickPrintButton, declared with
        /// the application menu items, is a separate field.
        /// </summary>
        private Button QuickPrint;
        private Button PrintPreviewButton;
        private ButtonGroup buttonGroup4;
        private Button SortButton;
        private ButtonGroup buttonGroup5;
        private Button BookmarkButton;
        /// <summary>
        /// The four alignment options are independent ToggleButton fields. Nothing in their
        /// declarations makes them mutually exclusive, so any one-at-a-time behaviour has to come
        /// from the code that handles them.
        /// </summary>
        private ToggleButton AlignLeftToggleButton;
        private ToggleButton AlignCenterToggleButton;
        private ToggleButton AlignRightToggleButton;
        private ToggleButton AlignJustifyToggleButton;
        private Separator separator5;
        private Button Item1Button;
        private Button Item2Button;
        private Button Item3Button;
        private Separator separator6;
        private Button button56;
        private Button button57;
        private Panel FormControlsPanel;
        private ComboBox VisualThemeComboBox;
        private ComboBox FrameOptionsComboBox;
        private RibbonGroup FontGroup;
        /// <summary>
        /// FontComboBox is a type of its own, separate from ComboBox. The font list and comboBox1
        /// beside it cannot be swapped by editing only a field name, because their types differ.
        /// </summary>
        private FontComboBox fontComboBox1;
        private ComboBox comboBox1;
        private ButtonGroup FontFlagsButtonGroup;
        private ToggleButton BoldToggleButton;
        private ToggleButton ItalicToggleButton;
        private ToggleButton UnderlineToggleButton;
        private ToggleButton LowerIndexToggleButton;
        private ToggleButton UpperIndexToggleButton;
        private RibbonTabPage ReferencesTabPage;
        private RibbonGroup TableOfContentsGroup;
        private DropDown TableOfContentsDropDown;
        private DropDown AddTextDropDown;
        private Button UpdateTableButton;
        private RibbonGroup FootnotesGroup;
        private Button InsertFootnoteButton;
        private Button InsertEndnoteButton;
        /// <summary>
        /// NextFootnoteSplitButton is a SplitButton. NextFootnoteButton, PreviousFootnoteButton,
        /// NextEndnoteButton and PreviousEndnoteButton are separate Button fields declared later,
        /// next to popupMenu26.
        /// </summary>
        private SplitButton NextFootnoteSplitButton;
        private Button ShowNotesButton;
        private RibbonGroup CitationsBibliographyGroup;
        private DropDown InsertCitationDropDown;
        private Button ManageSourcesButton;
        private ComboBox StyleComboBox;
        private DropDown BibliographyDropDown;
        private RibbonGroup CaptionsGroup;
        private Button InsertCaptionButton;
        private Button InsertTableOfFiguresButton;
        private Button UpdateTableOfCaptionsButton;
        private Button CrossReferenceButton;
        private RibbonGroup IndexGroup;
        private Button MarkEntryButton;
        private Button InsertIndexButton;
        private Button UpdateIndexButton;
        private RibbonGroup TableOfAuthoritiesGroup;
        private Button MarkCitationButton;
        private Button InsertTableOfAuthoritiesButton;
        private Button UpdateTableOfAuthoritiesButton;
        private PopupMenu popupMenu24;
        private Button InsertBibliographyButton;
        private Button SaveSelectionsToBibliographyGalleryButton;
        private PopupMenu popupMenu25;
        private Button AddNewSourceButton;
        private Button AddNewPlaceholderButton;
        private Button SearchLibrariesButton;
        private PopupMenu popupMenu27;
        private ToggleButton DoNotShowInTableOfContentsToggleButton;
        private PopupMenu popupMenu26;
        private Button NextFootnoteButton;
        private Button PreviousFootnoteButton;
        private Button NextEndnoteButton;
        private Button PreviousEndnoteButton;
        private ToggleButton Level1ToggleButton;
        private ToggleButton Level2ToggleButton;
        private ToggleButton Level3ToggleButton;
        private PopupMenu popupMenu28;
        private Button Item1OfTableOfContentsButton;
        private Button Item2OfTableOfContentsButton;
        private Button Item3OfTableOfContentsButton;
        private RibbonTabPage ReviewTabPage;
        private RibbonGroup ProofingGroup;
        private Button SpellingGrammarButton;
        private ToggleButton ResearchToggleButton;
        private Button ThesaurusButton;
        private Button TranslateButton;
        private DropDown TranslationScreenTipDropDown;
        private Button SetLenguageButton;
        private Button WordCountButton;
        private RibbonGroup CommentsGroup;
        private Button NewCommentButton;
        private SplitButton DeleteSplitButton;
        private Button PreviousButton;
        private Button NextButton;
        private RibbonGroup TrackingGroup;
        private SplitButton TrackChangesSplitButton;
        private DropDown BalloonsDropDown;
        /// <summary>
        /// One of the few ComboBox fields in the ribbon tabs, alongside StyleComboBox and
        /// comboBox1. Like Button, the name resolves through Elegant.Ui first.
        /// </summary>
        private ComboBox DisplayForReviewComboBox;
        private DropDown ReviewingPaneDropDown;
        private SplitButton ShowMarkupSplitButton;
        private RibbonGroup ChangesGroup;
        private SplitButton AcceptSplitButton;
        private SplitButton RejectSplitButton;
        private Button PreviousOfChangesButton;
        private Button NextOfChangesButton;
        private RibbonGroup CompareGroup;
        private DropDown CompareDropDown;
        private DropDown ShowSourceDocumentsDropDown;
        private RibbonGroup ProtectGroup;
        private DropDown ProtectDocumentDropDown;
        private PopupMenu popupMenu29;
        private Separator RestrictReviewingOptionsSeparator;
        private ToggleButton RestrictFormattingAndEditingToggleButton;
        private Separator RestrictPermissionSeparator;
        private ToggleButton UnrestrictedAccessToggleButton;
        private PopupMenu popupMenu30;
        private ToggleButton HideSourceDocumentsToggleButton;
        private ToggleButton ShowOriginalToggleButton;
        private ToggleButton ShowRevisedToggleButton;
        private ToggleButton ShowBothToggleButton;
        private Button RestrictedAccessButton;
        private Separator separator7;
        private Button ManageCredentialsButton;
        private PopupMenu popupMenu31;
        private Button CompareOfCompareButton;
        private Button CombineOfCompareButton;
        private PopupMenu popupMenu32;        
        private Button RejectAndMoveToNextButton;
        private Button RejectChangeButton;
        private Button RejectAllChangesShownButton;
        private Button RejectAllChangesInDocumentButton;
        private PopupMenu popupMenu33;
        private Button AcceptAndMoveToNextButton;
        private Button AcceptChangeButton;
        private Button AcceptAllChangesShownButton;
        private Button AcceptAllChangesInDocumentButton;
        private PopupMenu popupMenu34;
        private Button ReviewingPaneVerticalButton;
        private Button ReviewingPaneHorizontalButton;
        private PopupMenu popupMenu35;
        private ToggleButton ShowRevisionsInBallonsToggleButton;
        private ToggleButton ShowAllRevisionsInlineToggleButton;
        private ToggleButton ShowOnlyCommentsAndFormattingInBallonsToggleButton;
        private PopupMenu popupMenu36;
        private Button TrackChangesButton;
        private Button ChangeTrackingOptionsButton;
        private Button ChangeUserNameButton;
        private PopupMenu popupMenu37;
        private Button DeleteButton;
        private Button DeleteAllCommentsShownButton;
        private Button DeleteAllCommentsInDocumentButton;
        private PopupMenu popupMenu38;
        private ToggleButton Item1ToggleButton;
        private ToggleButton Item2ToggleButton;
        private ToggleButton Item3ToggleButton;
        private ToggleButton Item4ToggleButton;
        private PopupMenu popupMenu39;
        private ToggleButton CommentsToggleButton;
        private ToggleButton InkToggleButton;
        private ToggleButton InsertionsAndDeletionsToggleButton;
        private ToggleButton FormattingToggleButton;
        private DropDown ReviewersDropDown;
        private PopupMenu popupMenu40;
        private ToggleButton AllReviewersToggleButton;
        private Separator separator8;
        private ToggleButton Item1OfReviewersToggleButton;
        private RibbonTabPage PageLayoutTabPage;
        private RibbonGroup ThemesGroup;
        private DropDown ThemesDropDown;
        private DropDown ColorsDropDown;
        private DropDown FontsDropDown;
        private DropDown EffectsDropDown;
        private RibbonGroup PageSetupGroup;
        private DropDown MarginsDropDown;
        private DropDown OrientationDropDown;
        private DropDown SizeDropDown;
        private DropDown ColumnsDropDown;
        private DropDown BreaksDropDown;
        private DropDown LineNumbersDropDown;
        private DropDown HyphenationDropDown;
        private PopupMenu popupMenu41;
        private RibbonGroup PageBackgroundGroup;
        private DropDown WatermarkDropDown;
        private DropDown PageColorDropDown;
        private Button PageBordersButton;
        private RibbonGroup ParagraphGroup;
        private Label IndentLabel;
        /// <summary>
        /// The indent and spacing values are NumericUpDown fields, and IndentLabel and SpacingLabel
        /// are separate Label fields. Changing a value does not change any label unless code does
        /// it.
        /// </summary>
        private NumericUpDown LeftNumericUpDown;
        private NumericUpDown RightNumericUpDown;
        private Separator separator9;
        private Label SpacingLabel;
        private NumericUpDown BeforeNumericUpDown;
        private NumericUpDown AfterNumericUpDown;
        private RibbonGroup ArrangeGroup;
        private SplitButton BringToFrontSplitButton;
        private SplitButton SendToBackSplitButton;
        private DropDown TextWrappingDropDown;
        private DropDown AlignDropDown;
        private DropDown GroupDropDown;
        private DropDown RotateDropDown;
        private PopupMenu popupMenu42;
        /// <summary>
        /// The PictureTools-prefixed rotate, group, align, wrap and order items are declared beside
        /// the PageLayout Arrange group's split buttons and drop-downs. The Format tab has its own
        /// PictureToolsBringToFrontSplitButton, PictureToolsRotateDropDown and related fields. The
        /// two sets are distinct fields, so editing the declarations of one set leaves the other
        /// untouched.
        /// </summary>
        private Button PictureToolsRotateRight90Button;
        private Button PictureToolsRotateLeft90Button;
        private Button PictureToolsFlipVerticalButton;
        private Button PictureToolsFlipHorizontalButton;
        private PopupMenu popupMenu43;
        private Button PictureToolsGroupButton;
        private Button PictureToolsRegroupButton;
        /// <summary>
        /// PictureToolsseparator10 and separator10, which is declared among the picture-effects
        /// fields, are two different Separator fields with the same number. Match the full name
        /// when editing.
        /// </summary>
        private Separator PictureToolsseparator10;
        private Button PictureToolsUngroupButton;
        private PopupMenu popupMenu44;
        private Button PictureToolsAlignLeftButton;
        private Button PictureToolsAlignCenterButton;
        private Button PictureToolsAlignRightButton;
        private Separator PictureToolsseparator11;
        private Button PictureToolsAlignTopButton;
        private Button PictureToolsAlignMiddleButton;
        private Button PictureToolsAlignBottomButton;
        private Separator PictureToolsseparator12;
        private Button PictureToolsDistributeHorizontallyButton;
        private Button PictureToolsDistributeVerticallyButton;
        private Separator PictureToolsseparator13;
        private ToggleButton PictureToolsAlignToPageToggleButton;
        private ToggleButton PictureToolsAlignToMarginToggleButton;
        private ToggleButton PictureToolsAlignSelectedObjectsToggleButton;
        private Separator PictureToolsseparator14;
        private ToggleButton PictureToolsViewGridlinesToggleButton;
        private Button PictureToolsGridSettingsButton;
        private PopupMenu popupMenu45;
        private ToggleButton PictureToolsInLineWithTextToggleButton;
        private Separator PictureToolsseparator15;
        private ToggleButton PictureToolsSquareToggleButton;
        private ToggleButton PictureToolsTightToggleButton;
        private ToggleButton PictureToolsBehindTextToggleButton;
        private ToggleButton PictureToolsInFrontOfTextToggleButton;
        private Separator PictureToolsseparator16;
        private ToggleButton PictureToolsTopAndBottomToggleButton;
        private ToggleButton PictureToolsThroughToggleButton;
        private Separator PictureToolsseparator17;
        private Button PictureToolsEditWrapPointsButton;
        private Button PictureToolsMoreLayoutOptionsButton;
        private PopupMenu popupMenu47;
        private Button PictureToolsBringToFrontButton;
        private Button PictureToolsBringForwardButton;
        private Button PictureToolsBringInFrontOfTextButton;
        private PopupMenu popupMenu46;
        private Button PictureToolsSendToBackButton;
        private Button PictureToolsSendBackwardButton;
        private Button PictureToolsSendBehindTextButton;
        private PopupMenu popupMenu49;
        private Button Item1OfWatermarkButton;
        private Button Item2OfWatermarkButton;
        private Button Item3OfWatermarkButton;
        private PopupMenu popupMenu51;
        private ToggleButton NoneToggleButton;
        private ToggleButton AutomaticToggleButton;
        private Button ManualButton;
        private Separator separator18;
        private Button HyphenationOptionsButton;
        private PopupMenu popupMenu50;
        private Button Item1OfPageColorButton;
        private Button Item2OfPageColorButton;
        private Button Item3OfPageColorButton;
        private PopupMenu popupMenu52;
        private ToggleButton NoneOfLineNumbersToggleButton;
        private ToggleButton ContinuousToggleButton;
        private ToggleButton RestartEachPageToggleButton;
        private ToggleButton RestartEachSectionToggleButton;
        private ToggleButton SuppressForCurrentParagraphToggleButton;
        private Button LineNumberingOptionsButton;
        private Separator PageBreaksSeparator;
        private Button PageButton;
        private Button ColumnButton;
        private Button TextWrappingButton;
        private Separator SectionBreaksSeparator;
        private Button NextPageButton;
        private Button ContinuousButton;
        private Button EvenPageButton;
        private Button OddPageButton;
        private PopupMenu popupMenu53;
        private ToggleButton OneToggleButton;
        private ToggleButton TwoToggleButton;
        private ToggleButton ThreeToggleButton;
        private ToggleButton LeftToggleButton;
        private ToggleButton RightToggleButton;
        private PopupMenu popupMenu54;
        private ToggleButton LetterToggleButton;
        private ToggleButton LegalToggleButton;
        private ToggleButton ExecutiveToggleButton;
        private ToggleButton A4ToggleButton;
        private ToggleButton A5ToggleButton;
        private ToggleButton Cover10ToggleButton;
        private ToggleButton CoverDLToggleButton;
        private ToggleButton CoverC5ToggleButton;
        private ToggleButton CoverMonarchToggleButton;
        private PopupMenu popupMenu56;
        private ToggleButton NormalToggleButton;
        private ToggleButton NarrowToggleButton;
        private ToggleButton ModerateToggleButton;
        private ToggleButton WideToggleButton;
        private ToggleButton MirroredToggleButton;
        private PopupMenu popupMenu55;
        private ToggleButton PortraitToggleButton;
        private ToggleButton LandscapeToggleButton;
        private PopupMenu popupMenu57;
        private Button Item1OfThemesButton;
        private Button Item2OfThemesButton;
        private Button Item3OfThemesButton;
        private PopupMenu popupMenu58;
        private Button Item1OfColorsButton;
        private Button Item2OfColorsButton;
        private Button Item3OfColorsButton;
        private PopupMenu popupMenu59;
        private Button Item1OfEffectsButton;
        private Button Item2OfEffectsButton;
        private Button Item3OfEffectsButton;
        private PopupMenu popupMenu60;
        private Button Item1OfFontsButton;
        private Button Item2OfFontsButton;
        private Button Item3OfFontsButton;
        /// <summary>
        /// ApplicationMenu and the five ApplicationMenuRightPanePopupMenu fields form their own
        /// set. Items ending in OfApplicationMenu, such as OpenOfApplicationMenuButton, are
        /// separate fields from the ribbon's OpenButton and SaveButton, even where they share a
        /// command name.
        /// </summary>
        private ApplicationMenu applicationMenu1;
        private Button NewButton;
        private Button OpenOfApplicationMenuButton;
        private Button SaveOfApplicationMenuButton;
        private DropDown SaveAsDropDown;
        private Separator separator19;
        private ApplicationMenuRightPanePopupMenu applicationMenuRightPanePopupMenu1;
        private DropDown PrintOfApplicationMenuDropDown;
        private DropDown PrepareDropDown;
        private DropDown SendDropDown;
        private ApplicationMenuRightPanePopupMenu applicationMenuRightPanePopupMenu2;
        private Separator SaveACopyOfTheDocumentSeparator;
        private DropDown PublishDropDown;
        private Separator separator20;
        private Button CloseOfApplicationMenuButton;
        private Button WordDocumentButton;
        private Button WordTemplateButton;
        /// <summary>
        /// Identifiers cannot begin with a digit or contain a hyphen. Names such as
        /// Word97_2003DocumentButton therefore use an underscore, and ThreeDRotationGallery spells
        /// out its leading number.
        /// </summary>
        private Button Word97_2003DocumentButton;
        private Button FindAddInsForOtherFileFormatsButton;
        private Button OtherFormatsButton;
        private ApplicationMenuRightPanePopupMenu applicationMenuRightPanePopupMenu3;
        private Button PrintOfPrintOfApplicationMenuButton;
        private Button QuickPrintButton;
        private Button PrintPreviewOfPrintOfApplicationMenuButton;
        private ApplicationMenuRightPanePopupMenu applicationMenuRightPanePopupMenu4;
        private Button PropertiesButton;
        private Button InspectDocumentButton;
        private Button EncryptDocumentButton;
        private DropDown RestrictPermissionDropDown;
        private Button AddADigitalSignatureButton;
        private Button MarkAsFinalButton;
        private Button RunCompatibilityCheckerButton;
        private PopupMenu popupMenu61;
        private ToggleButton UnrestrictedAccessOfRestrictPermissionToggleButton;
        private ToggleButton RestrictedAccessToggleButton;
        private Separator separator21;
        private Button ManageCredentialsOfRestrictPermissionButton;
        private Button EmailOfSendButton;
        private Button InternetFaxOfSendButton;
        private ApplicationMenuRightPanePopupMenu applicationMenuRightPanePopupMenu5;
        private Button BlogOfPublishButton;
        private Button DocumentManagmentServerOfPublishButton;
        private Button CreateDocumentWorkspaceOfPublishButton;
        private Separator SendACopyOfTheDocumentToOtherPeopleSeparator;
        private Separator DistributeTheDocumentToOtherPeopleSeparator;
        private Separator PreviewAndPrintTheDocumentSeparator;
        private Separator PrepareTheDocumentForDistributionSeparator;
        /// <summary>
        /// The field and its type share the name StatusBar. In a member access such as StatusBar.X
        /// inside MainForm, C# binds to the field for instance members and to the type for static
        /// members, so both stay reachable without qualification.
        /// </summary>
        private StatusBar StatusBar;
        private StatusBarNotificationsArea statusBarNotificationsArea1;
        private StatusBarPane statusBarPane2;
        private StatusBarControlsArea statusBarControlsArea1;
        /// <summary>
        /// Six StatusBarPane fields are declared in the order 2, 1, 3, 4, 5, 6, mixed in with their
        /// buttons and with the notifications and controls areas. The numbers are names only and do
        /// not set pane order.
        /// </summary>
        private StatusBarPane statusBarPane1;
        private Button PageIndicatorButton;
        private Button AtIndicatorButton;
        private StatusBarPane statusBarPane3;
        private Button WordsIndicatorButton;
        private StatusBarPane statusBarPane4;
        private Button LanguageIndicatorButton;
        private StatusBarPane statusBarPane5;
        private Button RecordMacroButton;
        private ButtonGroup buttonGroup1;
        private ToggleButton PrintLayoutIndicatorToggleButton;
        private ToggleButton FullScreenReadingIndicatorToggleButton;
        private ToggleButton WebLayoutIndicatorToggleButton;
        private ToggleButton OutlineIndicatorToggleButton;
        private ToggleButton DraftIndicatorToggleButton;
        private Button ScaleIndicatorButton;
        private StatusBarPane statusBarPane6;
        private ProgressBar TestProgressBar;
        private ToggleButton PlayTestProgressBarToggleButton;
        private RibbonGroup StylesGroup;
        /// <summary>
        /// Gallery fields appear across many groups, including styles, shapes, symbols, picture
        /// adjustments, equation structures and list formats. Each is a separate object, even where
        /// several share a theme, such as the three ChangeListLevelOf galleries.
        /// </summary>
        private Gallery StyleGallery;
        private Button SaveSelectionAsNewQuickStyleButton;
        private Button ClearFormattingButton;
        private Button ApplyStylesButton;
        private DropDown ChangeStylesDropDown;
        private PopupMenu popupMenu62;
        private DropDown StyleSetDropDown;
        private DropDown ColorsOfChangeStylesDropDown;
        private DropDown FontsOfChangeStylesDropDown;
        private Separator separator22;
        private Button SetAsDefaultButton;
        private PopupMenu popupMenu63;
        private Button DefaultBlackAndWhiteButton;
        private Button DistinctiveButton;
        private Button ElegantButton;
        private Button FancyButton;
        private Button FormalButton;
        private Button ManuscriptButton;
        private Button ModernButton;
        private Button SimpleButton;
        private Button TraditionalButton;
        private Button Word2003Button;
        private Button Word2007Button;
        private Separator separator23;
        private Button ResetToQuickStylesFromTemplateButton;
        private Button ResetDocumentQuickStylesButton;
        private Button SaveAsQuickStyleSetButton;
        private Gallery ShapesGallery;
        private Gallery WordArtGallery;
        private Gallery SymbolGallery;
        private Button MoreSymbolsButton;
        /// <summary>
        /// One of two RibbonContextualTabGroup fields; the other is
        /// EquationToolsContextualTabGroup. FormatTabPage is declared after this field and
        /// DesignTabPage after the equation group, but declaration order does not assign a tab page
        /// to either group.
        /// </summary>
        private RibbonContextualTabGroup PictureToolsContextualTabGroup;
        private RibbonTabPage FormatTabPage;
        private RibbonGroup PictureToolsAdjustGroup;
        private RibbonGroup PictureToolsPictureStylesGroup;
        private RibbonGroup PictureToolsSizeGroup;
        private RibbonGroup PictureToolsArrangeGroup;
        private SplitButton PictureToolsBringToFrontSplitButton;
        private SplitButton PictureToolsSendToBackSplitButton;
        private DropDown PictureToolsTextWrappingDropDown;
        private DropDown PictureToolsAlignDropDown;
        private DropDown PictureToolsGroupDropDown;
        private DropDown PictureToolsRotateDropDown;
        private Gallery BrightnessGallery;
        private Gallery ContrastGallery;
        private Gallery RecolorGallery;
        private Button CompressPicturesButton;
        private Button ChangePictureButton;
        private Button ResetPictureButton;
        private Button PictureCorrectionsOptionsOfBrightnessButton;
        private Button PictureCorrectionsOptionsOfContrastButton;
        private Button MoreVariationsButton;
        private Button SetTransparentColorButton;
        private Gallery PictureToolsQuickStylesGallery;
        private Gallery PictureShapeGallery;
        private SplitButton PictureBorderSplitButton;
        private Button NewDrawingCanvasButton;
        private PopupMenu popupMenu7;
        private Button MoreOutlineColorsButton;
        private Button WeightOfPictureBorderButton;
        private Button DashesButton;
        private DropDown PictureEffectsDropDown;
        private PopupMenu popupMenu16;
        private Gallery PresetGallery;
        private Separator separator10;
        private Gallery ShadowGallery;
        private Gallery ReflectionGallery;
        private Gallery GlowGallery;
        private Gallery SoftEdgesGallery;
        private Gallery BevelGallery;
        private Gallery ThreeDRotationGallery;
        private Button ThreeDOptionsButton;
        private Button ShadowOptionsButton;
        private Button MoreGlowColorsButton;
        private Button ThreeDOptionsOfBevelButton;
        private Button ThreeDRotationOptionsButton;
        private ToggleButton PictureToolsCropToggleButton;
        private NumericUpDown PictureToolsHeightNumericUpDown;
        private NumericUpDown PictureToolsWidthNumericUpDown;
        private RibbonContextualTabGroup EquationToolsContextualTabGroup;
        private RibbonTabPage DesignTabPage;
        private RibbonGroup EquationToolsToolsGroup;
        private RibbonGroup EquationToolsSymbolsGroup;
        private RibbonGroup EquationToolsStructuresGroup;
        private DropDown EquationToolsEquationDropDown;
        private Button ProfessionalButton;
        private Button LinearButton;
        private Button NormalTextButton;
        private PopupMenu popupMenu64;
        private Button template1Button;
        private Button template2Button;
        private Button template3Button;
        private Gallery EquationSymbolsGallery;
        private Gallery FractionGallery;
        private Gallery ScriptGallery;
        private Gallery RadicalGallery;
        private Gallery IntegralGallery;
        private Gallery LargeOperatorGallery;
        private Gallery BracketGallery;
        private Gallery FunctionGallery;
        private Gallery AccentGallery;
        private Gallery LimitAndLogGallery;
        private Gallery OperatorGallery;
        private Gallery MatrixGallery;
        private Gallery PositionGallery;
        private Button MoreLayoutOptionsButton;
        /// <summary>
        /// RadioButton, like the other control types, resolves through Elegant.Ui first.
        /// BasicMathRadioButton and GeometryRadioButton are two independent fields.
        /// </summary>
        private RadioButton BasicMathRadioButton;
        private RadioButton GeometryRadioButton;
        private Gallery BulletsGallery;
        private Gallery NumberingGallery;
        private Gallery MultilevelListGallery;
        private Gallery ChangeListLevelOfBulletsGallery;
        private Button DefineNewBulletButton;
        private Gallery ChangeListLevelOfNumberingGallery;
        private Button DefineNewNumberFormatOfNumberingButton;
        private Button SetNumberingValueOfNumberingButton;
        private Gallery ChangeListLevelOfMultilevelListGallery;
        private Button DefineNewMultilevelListButton;
        private Button DefineNewListStyleButton;
        private Gallery PageLayoutPositionGallery;
        private Button PageLayoutMoreLayoutOptionsButton;
        private CheckBox ShowContextualTabsCheckBox;
        private CheckBox RTLCheckBox;
        private ComboBox ApplicationButtonStyleComboBox;
        /// <summary>
        /// Declared at the end of the control list, well away from FormControlsPanel and the combo
        /// boxes near it, so declaration position again gives no clue to parent or placement.
        /// </summary>
        private HorizontalLayoutPanel FormControlsHorizontalLayoutPanel;

        /// <summary>
        /// Starts a separate set of underscore-prefixed fields. Like every non-readonly field here,
        /// it stays null until assigned and can be replaced anywhere in the class.
        /// </summary>
        private ContentPanel _ContentPanel;
        
        /// <summary>
        /// Its type comes from the InformativenessIndicator namespace imported at the top of the
        /// file. It is not readonly, so it can be reassigned after construction, unlike the timers
        /// below it.
        /// </summary>
        private RibbonInformativenessIndicator _RibbonInformativenessIndicator;
        /// <summary>
        /// readonly fixes which Timer object this field refers to once the constructor has
        /// finished, but its Interval, Enabled and Tick subscriptions can still change. Because it
        /// is a System.Windows.Forms.Timer, it raises Tick on the UI thread through the message
        /// loop, so handlers can use the form's controls directly.
        /// </summary>
        private readonly System.Windows.Forms.Timer _IndicatorUpdateTimer;
        /// <summary>
        /// Follows the same rules as the timer above. Dispose in this file releases the components
        /// container and nothing else directly, so this timer goes with the form only if it was
        /// added to that container or is disposed on another path.
        /// </summary>
        private readonly System.Windows.Forms.Timer _ProgressBarTimer;
        #endregion
    }
}
