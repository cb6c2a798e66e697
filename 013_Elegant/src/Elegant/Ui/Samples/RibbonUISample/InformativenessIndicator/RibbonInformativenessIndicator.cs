/*
 * Shows a captioned panel reporting informativeness for one ribbon tab page at a time. The
 * constructor creates a caption label, two scroll buttons and one
 * RibbonTabPageInformativenessIndicator for every regular and contextual tab page. Only the
 * indicator for the ribbon's current tab is a child control, and it is swapped when the current
 * tab changes. Each indicator keeps its own vertical scroll offset in a dictionary, so a tab
 * returns to where it was left. OnLayout places the caption at the top, moves the current
 * indicator by its offset, and shows each scroll button only when there is content hidden on that
 * side.
 */
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using System.Drawing;
using System.Drawing.Imaging;
using Elegant.Ui;
using Type = System.Type;
using Size = System.Drawing.Size;
using Graphics = System.Drawing.Graphics;
using Label = System.Windows.Forms.Label;
using ComboBox = System.Windows.Forms.ComboBox;
using Button = System.Windows.Forms.Button;
using TextBox = System.Windows.Forms.TextBox;
using Convert = System.Convert;
using Padding = System.Windows.Forms.Padding;
using CheckBox = System.Windows.Forms.CheckBox;
using Image = System.Drawing.Image;
using Bitmap = System.Drawing.Bitmap;
using Point = System.Drawing.Point;
using SizeF = System.Drawing.SizeF;
using PointF = System.Drawing.PointF;
using Color = System.Drawing.Color;
using Font = System.Drawing.Font;
using SystemFonts = System.Drawing.SystemFonts;
using NumericUpDown = System.Windows.Forms.NumericUpDown;
using ControlStyles = System.Windows.Forms.ControlStyles;
using ColorTranslator = System.Drawing.ColorTranslator;
using Rectangle = System.Drawing.Rectangle;
using Region = System.Drawing.Region;
using ContentAlignment = System.Drawing.ContentAlignment;
using Cursor = System.Windows.Forms.Cursor;
using ErrorProvider = System.Windows.Forms.ErrorProvider;

namespace Elegant.Ui.Samples.RibbonUISample.InformativenessIndicator
{
	internal class RibbonInformativenessIndicator : Control, IContainerControl
	{
		private const string CaptionText = "Control Informativeness";

		/// <summary>
		/// Static and shared with ControlInformativenessIndicator, which uses it to choose and
		/// cache its bar glyph.
		/// </summary>
		public static EmbeddedTheme CurrentTheme = EmbeddedTheme.Office2010Black;

		private System.Windows.Forms.Control _activeControl;
		private System.Windows.Forms.Label _captionLabel;
        
        private RibbonInformativenessIndicatorScrollButton _topScrollButton;
        private RibbonInformativenessIndicatorScrollButton _bottomScrollButton;

		public readonly Ribbon Ribbon;

		private RibbonTabPageInformativenessIndicator _currentIndicator;
		/// <summary>
		/// One offset per indicator: 0 is unscrolled, and negative values move the content up.
		/// </summary>
		private readonly Dictionary<RibbonTabPageInformativenessIndicator, int> _indicatorScrollPositions = new Dictionary<RibbonTabPageInformativenessIndicator, int>();
		private readonly List<RibbonTabPageInformativenessIndicator> _indicators = new List<RibbonTabPageInformativenessIndicator>();

		public RibbonInformativenessIndicator(Ribbon ribbon)
		{
			Ribbon = ribbon;
			SetStyle(ControlStyles.Selectable, false);
            SetStyle(ControlStyles.ContainerControl | ControlStyles.SupportsTransparentBackColor, true);
			
			// Layout stays suspended while the children are built. Caption and scroll buttons come
			// before the indicators, because selecting the first indicator triggers layout, and
			// OnLayout needs them. ResumeLayout(false) skips an immediate layout pass.
			SuspendLayout();
			try
			{
				InitializeCaption();
				InitializeScrollButtons();
				InitalizeIndicators();
			}
			finally
			{
				ResumeLayout(false);
			}

			UpdateScreenTips();
		}

		protected override bool FlipContentInRtlMode
		{
			get { return true; }
		}

		/// <summary>
		/// Does not activate anything; it just reports success.
		/// </summary>
		bool IContainerControl.ActivateControl(System.Windows.Forms.Control active)
		{
			return true;
		}

		System.Windows.Forms.Control IContainerControl.ActiveControl
		{
			get { return _activeControl; }
			set { _activeControl = value; }
		}

		private void InitializeCaption()
		{
			_captionLabel = new System.Windows.Forms.Label
			{
			    Padding = new Padding(15, 0, 15, 0),
				Text = CaptionText,
				AutoSize = false,
                BackColor = Color.FromArgb(225,225,225),
                TextAlign = ContentAlignment.MiddleLeft,
                Font = new Font(Font.FontFamily, Convert.ToSingle(Font.Size*1.1))
			};
		    // The caption is two font lines tall, with the font 1.1 times this control's size.
		    _captionLabel.Height = _captionLabel.Font.Height*2;
			Controls.Add(_captionLabel);
		}

		private void InitalizeIndicators()
		{
		    BackColor = Color.FromArgb(225, 225, 225);
            
            // Each indicator starts with a scroll offset of 0. Every indicator is a new object, so
            // the dictionary keys cannot collide.
            for (int tabIndex = 0; tabIndex < Ribbon.TabPages.Count; tabIndex++)
            {
                var tabPage = Ribbon.TabPages[tabIndex];
                var indicator = new RibbonTabPageInformativenessIndicator(tabPage);
                _indicators.Add(indicator);
                _indicatorScrollPositions.Add(indicator, 0);
            }

            foreach (RibbonContextualTabGroup contectTabGroup in Ribbon.ContextualTabGroups)
            {
                for (int tabIndex = 0; tabIndex < contectTabGroup.TabPages.Count; tabIndex++)
                {
                    var tabPage = contectTabGroup.TabPages[tabIndex];
                    var indicator = new RibbonTabPageInformativenessIndicator(tabPage);

                    _indicators.Add(indicator);
                    _indicatorScrollPositions.Add(indicator, 0);
                }
            }

            // If the ribbon's current tab has no matching indicator, the current indicator is
            // null. Then the preferred size is empty and layout does nothing.
            SetCurrentIndicator(Ribbon.CurrentTabPage);

			Ribbon.CurrentTabPageChanged += Ribbon_CurrentTabPageChanged;
        }

        private void InitializeScrollButtons()
        {
            SuspendLayout();
            try
            {
                _topScrollButton = new RibbonInformativenessIndicatorScrollButton(true);
                Controls.Add(_topScrollButton);

                _bottomScrollButton = new RibbonInformativenessIndicatorScrollButton(false);
                Controls.Add(_bottomScrollButton);
            }
            finally
            {
                ResumeLayout();
            }
        }

		private void Ribbon_CurrentTabPageChanged(object sender, EventArgs e)
		{
			SetCurrentIndicator(Ribbon.CurrentTabPage);
			UpdateScreenTips();
		}

		/// <summary>
		/// Matches by reference and returns null when no indicator wraps the given page.
		/// </summary>
		private RibbonTabPageInformativenessIndicator FindIndicatorByTabPage(RibbonTabPage tabPage)
		{
			foreach (RibbonTabPageInformativenessIndicator indicator in _indicators)
			{
				if (ReferenceEquals(indicator.TabPage, tabPage))
				{
					return indicator;
				}
			}

			return null;
		}

		private void SetCurrentIndicator(RibbonTabPage tabPage)
		{
			CurrentIndicator = FindIndicatorByTabPage(tabPage);
		}

	    private RibbonTabPageInformativenessIndicator CurrentIndicator
	    {
            get { return _currentIndicator; }
	        // Only the current indicator is a child. SendToBack keeps the caption and scroll
	        // buttons drawn over it when it is scrolled underneath them.
	        set
	        {
                if (_currentIndicator != null)
                {
                    Controls.Remove(_currentIndicator);
                }

                _currentIndicator = value;

                if (_currentIndicator != null)
                {
                    Controls.Add(_currentIndicator);
                    _currentIndicator.SendToBack();
                }

	            PerformLayout();
	            // Passing true repaints the child controls as well.
	            Invalidate(true);
	        }
	    }

		public override Size GetPreferredSize(Size proposedSize)
		{
			if (_currentIndicator==null)
			{
                return Size.Empty;
			}

		    return _currentIndicator.GetPreferredSize(proposedSize);
		}

        protected override void OnLayout(LayoutEventArgs levent)
        {
            // Exits without positioning anything when there is no current indicator, or when the
            // scroll buttons are not yet created.
            if (CurrentIndicator == null
                || _topScrollButton == null || _bottomScrollButton == null)
            {
                return;
            }

            _captionLabel.Bounds = new Rectangle(ClientRectangle.Location, new Size(ClientRectangle.Width, _captionLabel.Height));
            
            // A negative offset means content is hidden above, so the top button is shown just
            // below the caption. Rectangle.Empty hides it otherwise.
            if (CurrentIndicatorScrollPosition < 0)
            {
                _topScrollButton.Bounds = new Rectangle(new Point(ClientRectangle.Left, ClientRectangle.Top+_captionLabel.Height), 
                    new Size(ClientRectangle.Width, _topScrollButton.GetPreferredSize(Size.Empty).Height));
            }
            else
            {
                _topScrollButton.Bounds = Rectangle.Empty;
            }

            var currentIndicatorPreferredSize = CurrentIndicator.GetPreferredSize(Size.Empty);
            // The bottom button appears when the content bottom passes the control height. For
            // example, caption 30, content 400, offset -100 and height 300 give 400-100+30 = 330 >
            // 300.
            if (currentIndicatorPreferredSize.Height + CurrentIndicatorScrollPosition + _captionLabel.Height > Height)
            {
                var bottomScrollButtonHeight = _bottomScrollButton.GetPreferredSize(Size.Empty).Height;
                _bottomScrollButton.Bounds = new Rectangle(new Point(ClientRectangle.Left, ClientRectangle.Bottom - bottomScrollButtonHeight),
                        new Size(ClientRectangle.Width, bottomScrollButtonHeight));
            }
            else
            {
                _bottomScrollButton.Bounds = Rectangle.Empty;
            }


            var scrollPosition = _indicatorScrollPositions[CurrentIndicator];
            // The indicator is placed at caption height plus offset, so the example above puts its
            // top at 30-100 = -70, partly under the caption.
            CurrentIndicator.Bounds = new Rectangle(ClientRectangle.Left, ClientRectangle.Top + _captionLabel.Height + scrollPosition, ClientRectangle.Width, currentIndicatorPreferredSize.Height);
		}

	    /// <summary>
	    /// Reads the stored offset of the current indicator, so it needs a non-null
	    /// CurrentIndicator.
	    /// </summary>
	    private int CurrentIndicatorScrollPosition
	    {
	        get
	        {
	            return _indicatorScrollPositions[CurrentIndicator];
	        }
	    }

		/// <summary>
		/// Only the current indicator's rows are updated; this also runs after every tab change.
		/// </summary>
		public void UpdateScreenTips()
		{
            if (CurrentIndicator!=null)
            {
                CurrentIndicator.UpdateScreenTips();
            }
		}

        /// <summary>
        /// Adds the difference to the current indicator's stored offset, with no limit applied
        /// here, then lays out again so the buttons and the indicator's position follow.
        /// </summary>
        public void IncreaseScrollPosition(int scrollPositionDifference)
        {
            _indicatorScrollPositions[CurrentIndicator] = CurrentIndicatorScrollPosition + scrollPositionDifference;
		    PerformLayout();
            Invalidate(true);
		}
	}
}
