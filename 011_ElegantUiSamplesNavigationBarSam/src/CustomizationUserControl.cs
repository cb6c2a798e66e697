/*
 * Builds a two-bar browser of Solar System bodies over an animated space background. The left
 * navigation bar lists static planet data in three groups plus a fixed description. The right bar
 * shows the chosen body's satellites and its description. All data lives in static PlanetGroupInfo
 * and PlanetInfo arrays. The constructor creates the controls, installs shared space-themed paint
 * managers and fills the left bar; each later change of the left selection reads the PlanetInfo
 * kept in the item's Tag and rebuilds the right bar and background image from it, while OnSelected
 * and OnDeselected start and stop the star movement.
 */
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Samples.NavigationBarSample.Properties;

namespace Elegant.Ui.Samples.NavigationBarSample
{
    /// <summary>
    /// User control hosting the two grouped navigation bars and a transparent center panel, all
    /// docked inside a SpaceBackgroundPanel that draws the selected body's image.
    /// </summary>
    public class CustomizationUserControl : UserControl
    {
        /// <summary>
        /// Designer container, released in Dispose only when it is non-null.
        /// </summary>
        private System.ComponentModel.IContainer components;
        private GroupedNavigationBar PlanetsNavigationBar;
        private GroupedNavigationBar SatellitesAndInfoNavigationBar;
        private Panel CenterPanel;
        private SpaceBackgroundPanel BackgroundPanel;

        /// <summary>
        /// A single static instance, so every items container in both bars and in every instance of
        /// this control paints through the same object.
        /// </summary>
        private static readonly SpaceNavigationBarGroupItemsContainerPaintManager ItemsContainerPaintManager = new SpaceNavigationBarGroupItemsContainerPaintManager();

        /// <summary>
        /// Pairs a group title with its bodies; one left-bar group is built from each instance, and
        /// the group's Tag keeps the instance.
        /// </summary>
        private class PlanetGroupInfo
        {
            public readonly string Name;
            public readonly PlanetInfo[] Planets;

            public PlanetGroupInfo(string name, PlanetInfo[] planets)
            {
                Planets = planets;
                Name = name;
            }
        }

        /// <summary>
        /// Immutable record for one body. A null Satellites array means the right bar gets no
        /// Satellites group, and the record's Image becomes the background picture when the body is
        /// selected.
        /// </summary>
        private class PlanetInfo
        {
            public readonly string Name;
            public readonly string Description;
            public readonly PlanetInfo[] Satellites;
            public readonly Image Image;

            public PlanetInfo(string name, string description, PlanetInfo[] satellites, Image image)
            {
                Name = name;
                Image = image;
                Satellites = satellites;
                Description = description;
            }

            /// <summary>
            /// Overload for bodies without an image. It is used for every satellite entry and every
            /// trans-Neptunian object, so their Image is null.
            /// </summary>
            public PlanetInfo(string name, string description, PlanetInfo[] satellites)
                : this(name, description, satellites, null)
            {
            }
        }

        #region PlanetsInfo

        /// <summary>
        /// Four terrestrial planets with images. Mercury and Venus pass null satellites, Earth has
        /// one and Mars two.
        /// </summary>
        private static readonly PlanetInfo[] InnerPlanets = new[]
        {
            new PlanetInfo("Mercury",
                @"Mercury (0.4 AU from the Sun) is the closest planet to the Sun and the smallest planet in the Solar System (0.055 Earth masses). Mercury has no natural satellites, and its only known geological features besides impact craters are lobed ridges or rupes, probably produced by a period of contraction early in its history. Mercury's almost negligible atmosphere consists of atoms blasted off its surface by the solar wind. Its relatively large iron core and thin mantle have not yet been adequately explained. Hypotheses include that its outer layers were stripped off by a giant impact, and that it was prevented from fully accreting by the young Sun's energy.",
                null, Resources.Mercury),

            new PlanetInfo("Venus",
                @"Venus (0.7 AU from the Sun) is close in size to Earth, (0.815 Earth masses) and like Earth, has a thick silicate mantle around an iron core, a substantial atmosphere and evidence of internal geological activity. However, it is much drier than Earth and its atmosphere is ninety times as dense. Venus has no natural satellites. It is the hottest planet, with surface temperatures over 400 °C, most likely due to the amount of greenhouse gases in the atmosphere. No definitive evidence of current geological activity has been detected on Venus, but it has no magnetic field that would prevent depletion of its substantial atmosphere, which suggests that its atmosphere is regularly replenished by volcanic eruptions.",
                null, Resources.Venus),

            new PlanetInfo("Earth",
                @"Earth (1 AU from the Sun) is the largest and densest of the inner planets, the only one known to have current geological activity, and is the only place in the universe where life is known to exist. Its liquid hydrosphere is unique among the terrestrial planets, and it is also the only planet where plate tectonics has been observed. Earth's atmosphere is radically different from those of the other planets, having been altered by the presence of life to contain 21% free oxygen. It has one natural satellite, the Moon, the only large satellite of a terrestrial planet in the Solar System.",
                new[]
                {
                    new PlanetInfo("Moon", null, null)
                }, Resources.Earth),

            new PlanetInfo("Mars",
                @"Mars (1.5 AU from the Sun) is smaller than Earth and Venus (0.107 Earth masses). It possesses an atmosphere of mostly carbon dioxide with a surface pressure of 6.1 millibars (roughly 0.6 percent that of the Earth's). Its surface, peppered with vast volcanoes such as Olympus Mons and rift valleys such as Valles Marineris, shows geological activity that may have persisted until as recently as 2 million years ago. Its red colour comes from iron oxide (rust) in its soil. Mars has two tiny natural satellites (Deimos and Phobos) thought to be captured asteroids.",
                new[]
                {
                    new PlanetInfo("Phobos", null, null),
                    new PlanetInfo("Deimos", null, null)
                }, Resources.Mars)
        };

        /// <summary>
        /// Four giant planets, each with an image and a satellite list of four, seven, six and
        /// seven entries.
        /// </summary>
        private static readonly PlanetInfo[] OuterPlanets = new[]
        {
            new PlanetInfo("Jupiter",
                @"Jupiter (5.2 AU), at 318 Earth masses, is 2.5 times the mass of all the other planets put together. It is composed largely of hydrogen and helium. Jupiter's strong internal heat creates a number of semi-permanent features in its atmosphere, such as cloud bands and the Great Red Spot. Jupiter has 63 known satellites. The four largest, Ganymede, Callisto, Io, and Europa, show similarities to the terrestrial planets, such as volcanism and internal heating. Ganymede, the largest satellite in the Solar System, is larger than Mercury.",
                new[]
                {
                    new PlanetInfo("Io", null, null),
                    new PlanetInfo("Europa", null, null),
                    new PlanetInfo("Ganymede", null, null),
                    new PlanetInfo("Callisto", null, null)
                }, Resources.Jupiter),

            new PlanetInfo("Saturn",
                @"Saturn (9.5 AU), distinguished by its extensive ring system, has several similarities to Jupiter, such as its atmospheric composition and magnetosphere. Although Saturn has 60% of Jupiter's volume, it is less than a third as massive, at 95 Earth masses, making it the least dense planet in the Solar System. The rings of Saturn are made up of small ice and rock particles. Saturn has 62 confirmed satellites; two of which, Titan and Enceladus, show signs of geological activity, though they are largely made of ice. Titan, the second largest moon in the Solar System, is larger than Mercury and the only satellite in the Solar System with a substantial atmosphere.",
                new[]
                {
                    new PlanetInfo("Mimas", null, null),
                    new PlanetInfo("Enceladus", null, null),
                    new PlanetInfo("Tethys", null, null),
                    new PlanetInfo("Dione", null, null),
                    new PlanetInfo("Rhea", null, null),
                    new PlanetInfo("Titan", null, null),
                    new PlanetInfo("Iapetus", null, null)
                }, Resources.Saturn),

            new PlanetInfo("Uranus",
                @"Uranus (19.6 AU), at 14 Earth masses, is the lightest of the outer planets. Uniquely among the planets, it orbits the Sun on its side; its axial tilt is over ninety degrees to the ecliptic. It has a much colder core than the other gas giants, and radiates very little heat into space. Uranus has 27 known satellites, the largest ones being Titania, Oberon, Umbriel, Ariel and Miranda.",
                 new[]
                 {
                     new PlanetInfo("Belinda", null, null),
                     new PlanetInfo("Miranda", null, null),
                     new PlanetInfo("Ariel", null, null),
                     new PlanetInfo("Umbriel",null,null),
                     new PlanetInfo("Titania", null, null),
                     new PlanetInfo("Oberon", null, null)
                 }, Resources.Uranus),

            new PlanetInfo("Neptune",
                @"Neptune (30 AU), though slightly smaller than Uranus, is more massive (equivalent to 17 Earths) and therefore more dense. It radiates more internal heat, but not as much as Jupiter or Saturn. Neptune has 13 known satellites. The largest, Triton, is geologically active, with geysers of liquid nitrogen. Triton is the only large satellite with a retrograde orbit. Neptune is accompanied in its orbit by a number of minor planets, termed Neptune Trojans, that are in 1:1 resonance with it.",
                new[]
                {
                    new PlanetInfo("Naiad", null, null),
                    new PlanetInfo("Thalassa", null, null),
                    new PlanetInfo("Despina",null,null),
                    new PlanetInfo("Galatea", null, null),
                    new PlanetInfo("Larissa", null, null),
                    new PlanetInfo("Proteus", null, null),
                    new PlanetInfo("Nereid", null, null)
                }, Resources.Neptune)
        };

        /// <summary>
        /// All seven entries use the image-less overload with null Satellites, so selecting one
        /// shows only a Description group and sets the background image to null.
        /// </summary>
        private static readonly PlanetInfo[] TransNeptunianObjects = new[]
        {
            new PlanetInfo("Eris",
                @"Eris, formal designation 136199 Eris, is the most massive known dwarf planet in the Solar System and the ninth most massive body known to orbit the Sun directly. It is estimated to be approximately 2300–2400 km in diameter, and 27% more massive than Pluto or about 0.27% of the Earth's mass. Eris was first identified in January 2005 by a Palomar Observatory-based team led by Mike Brown, and its identity verified later that year. It is a trans-Neptunian object (TNO) native to a region of space beyond the Kuiper belt known as the scattered disc and has one known moon, Dysnomia. As of 2011, its distance from the Sun is 96.6 AU, roughly three times that of Pluto. With the exception of some comets, Eris and Dysnomia are currently the most distant known natural objects in the Solar System.",
                null),
            
            new PlanetInfo("Pluto",
                @"Pluto, formal designation 134340 Pluto, is the second most massive known dwarf planet in the Solar System (after Eris) and the tenth most massive body observed directly orbiting the Sun. Originally classified as a planet, Pluto is now considered the largest member of a distinct population known as the Kuiper belt. Like other members of the Kuiper belt, Pluto is composed primarily of rock and ice and is relatively small: approximately a fifth the mass of the Earth's Moon and a third its volume. It has an eccentric and highly inclined orbit that takes it from 30 to 49 AU (4.4–7.4 billion km) from the Sun. This causes Pluto to periodically come closer to the Sun than Neptune.",
                null),
            
            new PlanetInfo("Makemake",
                @"Makemake, formally designated (136472) Makemake, is the third-largest known dwarf planet in the Solar System and one of the two largest Kuiper belt objects (KBO) in the classical KBO population.[b] Its diameter is roughly three-quarters that of Pluto.[10] Makemake has no known satellites, which makes it unique among the largest KBOs. Its extremely low average temperature, about 30 K (−243.2 °C), means its surface is covered with methane, ethane, and possibly nitrogen ices.",
                null),
            
            new PlanetInfo("Haumea",
                @"Haumea, formal designation 136108 Haumea, is a dwarf planet in the Kuiper belt. Its mass is one-third the mass of Pluto. It was discovered in 2004 by a team headed by Mike Brown of Caltech at the Palomar Observatory in the United States and, in 2005, by a team headed by J. L. Ortiz at the Sierra Nevada Observatory in Spain, though the latter claim has been contested. On September 17, 2008, it was designated a dwarf planet by the International Astronomical Union (IAU) and named after Haumea, the Hawaiian goddess of childbirth.",
                null),
            
            new PlanetInfo("Sedna",
                @"90377 Sedna is a trans-Neptunian object discovered in 2003, which currently lies about three times as far from the Sun as Neptune. However, its farthest orbital distance from the Sun is estimated to be 960 astronomical units (32 times Neptune's distance) and thus it is, for most of its orbit, one of the most distant known objects in the Solar System after long-period comets.",
                null),
            
            new PlanetInfo("Orcus",
                @"90482 Orcus is a large Kuiper belt object (KBO) with a large moon and is probably a dwarf planet. It was discovered on February 17, 2004 by Michael Brown of Caltech, Chad Trujillo of the Gemini Observatory, and David Rabinowitz of Yale University. Precovery images as early as November 8, 1951 were later identified. Orcus is a plutino, locked in a 3:2 resonance with Neptune, making two revolutions around the Sun, while Neptune makes three. This is much like Pluto, except that its orbit is constrained to always be in the opposite phase of its orbit from Pluto: Orcus is at aphelion when Pluto is at perihelion and vice versa. Because of this, along with its large moon Vanth that recalls Pluto's large moon Charon, Orcus has been seen as the anti-Pluto. This was a major consideration in selecting its name, as the deity Orcus was the Etruscan equivalent of the Roman Pluto, and later became an alternate name for Pluto.",
                null),
            
            new PlanetInfo("Quaoar",
                @"50000 Quaoar is a binary trans-Neptunian object and dwarf planet candidate orbiting the Sun in the Kuiper belt. It was discovered on June 4, 2002 by astronomers Chad Trujillo and Michael Brown at the California Institute of Technology from images acquired at the Samuel Oschin Telescope at Palomar Observatory.",
                null)
        };

        /// <summary>
        /// Array order sets the left bar's group order, so Inner Planets comes first and its first
        /// entry, Mercury, is the one picked as the initial selection.
        /// </summary>
        private static readonly PlanetGroupInfo[] PlanetGroups = new[]
        {
            new PlanetGroupInfo("Inner Planets", InnerPlanets),
            new PlanetGroupInfo("Outer Planets", OuterPlanets),
            new PlanetGroupInfo("Trans-Neptunian Objects", TransNeptunianObjects)
        };

        #endregion

        #region Component Designer generated code

        /// <summary>
        /// Standard designer dispose: the components container is released only on an explicit
        /// dispose, then the base class disposes the child controls.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            // The null check matters because the container is only assigned when the designer adds
            // components that need it.
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Designer-built layout. The bars are wrapped in BeginInit/EndInit and the panels in
        /// SuspendLayout/ResumeLayout, so properties are applied as a batch. The center panel is
        /// added to BackgroundPanel before the two bars. In WinForms, docking is applied from the
        /// end of the Controls collection back to the start, so the left bar (256 wide) and the
        /// right bar (280 wide) are docked first and the Fill panel takes the remaining 322 of the
        /// 858 pixels.
        /// </summary>
        private void InitializeComponent()
        {
            PlanetsNavigationBar = new GroupedNavigationBar();
            SatellitesAndInfoNavigationBar = new GroupedNavigationBar();
            CenterPanel = new Panel();
            BackgroundPanel = new SpaceBackgroundPanel();
            ((System.ComponentModel.ISupportInitialize)PlanetsNavigationBar).BeginInit();
            ((System.ComponentModel.ISupportInitialize)SatellitesAndInfoNavigationBar).BeginInit();
            BackgroundPanel.SuspendLayout();
            SuspendLayout();
            // 
            // PlanetsNavigationBar
            // 
            PlanetsNavigationBar.Dock = DockStyle.Left;
            PlanetsNavigationBar.Id = "f0f4e592-ec5f-4453-8629-8657705adaab";
            PlanetsNavigationBar.Location = new Point(0, 0);
            PlanetsNavigationBar.Name = "PlanetsNavigationBar";
            PlanetsNavigationBar.Size = new Size(256, 806);
            PlanetsNavigationBar.TabIndex = 0;
            PlanetsNavigationBar.Text = "Planets";
            PlanetsNavigationBar.VisibleOutlookGroupHeadersCount = 0;
            PlanetsNavigationBar.SelectedItemChanged += new PropertyChangedEventHandler<NavigationBarItem>(PlanetsNavigationBar_SelectedItemChanged);
            // 
            // SatellitesAndInfoNavigationBar
            // 
            SatellitesAndInfoNavigationBar.Dock = DockStyle.Right;
            SatellitesAndInfoNavigationBar.Id = "1c8cd0c9-e652-46b9-a2a5-fff9ca8d6546";
            SatellitesAndInfoNavigationBar.Location = new Point(578, 0);
            SatellitesAndInfoNavigationBar.Name = "SatellitesAndInfoNavigationBar";
            SatellitesAndInfoNavigationBar.Size = new Size(280, 806);
            SatellitesAndInfoNavigationBar.TabIndex = 1;
            SatellitesAndInfoNavigationBar.Text = "Satellites and Info";
            SatellitesAndInfoNavigationBar.VisibleOutlookGroupHeadersCount = 0;
            // 
            // CenterPanel
            // 
            CenterPanel.BackColor = Color.Transparent;
            CenterPanel.Dock = DockStyle.Fill;
            CenterPanel.Location = new Point(256, 0);
            CenterPanel.Name = "CenterPanel";
            CenterPanel.Size = new Size(322, 806);
            CenterPanel.TabIndex = 2;
            CenterPanel.UseVisualThemeForBackground = false;
            // 
            // BackgroundPanel
            // 
            BackgroundPanel.Controls.Add(CenterPanel);
            BackgroundPanel.Controls.Add(PlanetsNavigationBar);
            BackgroundPanel.Controls.Add(SatellitesAndInfoNavigationBar);
            BackgroundPanel.Dock = DockStyle.Fill;
            BackgroundPanel.Location = new Point(0, 0);
            BackgroundPanel.Name = "BackgroundPanel";
            BackgroundPanel.SelectedPlanetImage = null;
            BackgroundPanel.Size = new Size(858, 806);
            BackgroundPanel.StarMovementEnabled = true;
            BackgroundPanel.TabIndex = 5;
            BackgroundPanel.Text = "spaceBackgroundPanel1";
            BackgroundPanel.UseVisualThemeForBackground = false;
            // 
            // CustomizationUserControl
            // 
            AutoScaleDimensions = new SizeF(6F, 13F);
            AutoScaleMode = AutoScaleMode.Font;
            BackColor = Color.Transparent;
            Controls.Add(BackgroundPanel);
            Name = "CustomizationUserControl";
            Size = new Size(858, 806);
            ((System.ComponentModel.ISupportInitialize)PlanetsNavigationBar).EndInit();
            ((System.ComponentModel.ISupportInitialize)SatellitesAndInfoNavigationBar).EndInit();
            BackgroundPanel.ResumeLayout(false);
            ResumeLayout(false);
        }

        #endregion

        #region Constructor

        public CustomizationUserControl()
        {
            // Must run first: it creates the controls the next lines touch. It also wires
            // SelectedItemChanged before the left bar is filled.
            InitializeComponent();

            // The chained assignment gives both bars one shared
            // SpaceGroupedNavigationBarPaintManager instance rather than one each.
            SatellitesAndInfoNavigationBar.CustomPaintManager = PlanetsNavigationBar.CustomPaintManager = new SpaceGroupedNavigationBarPaintManager();
            // Likewise, both bars' vertical scroll bars share a single SpaceScrollBarPaintManager
            // instance.
            SatellitesAndInfoNavigationBar.VScrollBar.CustomPaintManager = PlanetsNavigationBar.VScrollBar.CustomPaintManager = new SpaceScrollBarPaintManager();

            // Lets both bars accept a transparent back color.
            SatellitesAndInfoNavigationBar.SetStyle(ControlStyles.SupportsTransparentBackColor, true);
            PlanetsNavigationBar.SetStyle(ControlStyles.SupportsTransparentBackColor, true);

            // Fills the left bar only after the paint managers are set, so the groups and
            // containers are added to an already styled bar.
            InitializePlanetsNavigationBar();
        }

        /// <summary>
        /// Fills the left bar with one group per PlanetGroupInfo plus a trailing Description group,
        /// which makes four groups with the current data. It then selects the first planet.
        /// </summary>
        private void InitializePlanetsNavigationBar()
        {
            // Paired with EndInit in the outer finally, so the bar leaves its init state even if
            // building a group throws.
            PlanetsNavigationBar.BeginInit();

            try
            {
                // Each pass builds a group whose content is an items container holding one item
                // per body, for example three items containers for the three data groups.
                foreach (var planetGroup in PlanetGroups)
                {
                    var group = new NavigationBarGroup();
                    group.Title = planetGroup.Name;
                    group.Tag = planetGroup;

                    var container = new NavigationBarGroupItemsContainer();
                    // Paired with EndInit in the inner finally, so each container's initialization
                    // closes even when adding an item fails.
                    container.BeginInit();

                    try
                    {
                        // The content control is set before any items are added.
                        container.CustomPaintManager = ItemsContainerPaintManager;
                        group.ContentControl = container;
                        foreach (var planet in planetGroup.Planets)
                        {
                            var item = new NavigationBarItem(planet.Name, null, null);
                            // The selection handler casts this Tag back to PlanetInfo, which is
                            // how a clicked item finds its body.
                            item.Tag = planet;
                            container.Items.Add(item);
                        }
                    }
                    finally
                    {
                        container.EndInit();
                    }

                    // The group is added to the bar only after its container's EndInit has run.
                    PlanetsNavigationBar.Groups.Add(group);
                }

                // Guards the initial selection. With the current data, group 0 is Inner Planets,
                // whose container holds Mercury first.
                if (PlanetsNavigationBar.Groups.Count > 0)
                {
                    // The "as" cast yields null when a group's content is not an items container,
                    // and the item count is checked before indexing.
                    var container = PlanetsNavigationBar.Groups[0].ContentControl as NavigationBarGroupItemsContainer;
                    if (container != null && container.Items.Count > 0)
                    {
                        // If the bar raises SelectedItemChanged on this assignment, the handler
                        // wired in InitializeComponent fills the right bar for Mercury.
                        PlanetsNavigationBar.SelectedItem = container.Items[0];
                    }
                }

                // Static fourth group whose text belongs to no PlanetInfo, so selection changes
                // never rebuild it.
                var infoGroup = new NavigationBarGroup();
                infoGroup.Title = "Description";

                var infoControl = new SpaceDecriptionLabel();
                infoControl.Text =
                    @"The Solar System consists of the Sun and the astronomical objects bound to it by gravity, all of which formed from the collapse of a giant molecular cloud approximately 4.6 billion years ago. Of the many objects that orbit the Sun, most of the mass is contained within eight relatively solitary planets whose orbits are almost circular and lie within a nearly flat disc called the ecliptic plane. The four smaller inner planets, Mercury, Venus, Earth and Mars, also called the terrestrial planets, are primarily composed of rock and metal. The four outer planets, the gas giants, are substantially more massive than the terrestrials.";
                // FixedControlSize is set before the label is attached, and the right bar's
                // Description group uses the same setting.
                infoGroup.ContentSizeMode = NavigationBarGroupContentSizeMode.FixedControlSize;
                infoGroup.ContentControl = infoControl;

                PlanetsNavigationBar.Groups.Add(infoGroup);
            }
            finally
            {
                // Ends the bar's batch initialization that began before the loop, on both normal
                // and exceptional exit.
                PlanetsNavigationBar.EndInit();
            }
        }

        #endregion

        #region Event Handlers

        /// <summary>
        /// Turns the background star movement back on; InitializeComponent already starts it
        /// enabled.
        /// </summary>
        public void OnSelected()
        {
            BackgroundPanel.StarMovementEnabled = true;
        }

        /// <summary>
        /// Stops the background star movement until OnSelected is called again.
        /// </summary>
        public void OnDeselected()
        {
            BackgroundPanel.StarMovementEnabled = false;
        }

        /// <summary>
        /// Reads the bar's current SelectedItem rather than the event arguments. It casts that
        /// item's Tag to PlanetInfo, which every item added in InitializePlanetsNavigationBar
        /// carries, and rebuilds the right bar from it.
        /// </summary>
        private void PlanetsNavigationBar_SelectedItemChanged(object sender, PropertyChangedEventArgs<NavigationBarItem> e)
        {
            var planet = (PlanetInfo)PlanetsNavigationBar.SelectedItem.Tag;
            InitilizeSatellitesAndInfoNavigationBar(planet);
        }

        #endregion

        #region Helper Methods

        /// <summary>
        /// Rebuilds the right bar from scratch for one body and updates the background picture. For
        /// Mars the bar ends up with a Satellites group holding Phobos and Deimos, then a
        /// Description group with the Mars text, and the background shows the Mars image. For
        /// Mercury only the Description group is built.
        /// </summary>
        private void InitilizeSatellitesAndInfoNavigationBar(PlanetInfo planet)
        {
            // Clearing first keeps groups from piling up across selections; without it every
            // change would append another Satellites and Description pair.
            SatellitesAndInfoNavigationBar.Groups.Clear();
            // Bodies with null Satellites get no Satellites group: Mercury, Venus and all seven
            // trans-Neptunian objects.
            if (planet.Satellites != null)
            {
                var satellitesGroup = new NavigationBarGroup();
                satellitesGroup.Title = "Satellites";

                var container = new NavigationBarGroupItemsContainer();
                // Uses the same static items paint manager as the left bar's containers.
                container.CustomPaintManager = ItemsContainerPaintManager;
                satellitesGroup.ContentControl = container;

                // One item per satellite. Jupiter, for example, yields Io, Europa, Ganymede and
                // Callisto in array order.
                foreach (var satellite in planet.Satellites)
                {
                    var item = new NavigationBarItem(satellite.Name, null, null);
                    // The Tag holds the satellite's own PlanetInfo, whose Description, Satellites
                    // and Image are all null.
                    item.Tag = satellite;
                    container.Items.Add(item);
                }

                SatellitesAndInfoNavigationBar.Groups.Add(satellitesGroup);
            }

            // The Description group is always built and added last, so it sits below the
            // Satellites group whenever that group exists.
            var infoGroup = new NavigationBarGroup();
            infoGroup.Title = "Description";

            var infoControl = new SpaceDecriptionLabel();
            // Taken straight from the record and never null for any body on the left bar.
            infoControl.Text = planet.Description;
            infoGroup.ContentSizeMode = NavigationBarGroupContentSizeMode.FixedControlSize;
            infoGroup.ContentControl = infoControl;

            SatellitesAndInfoNavigationBar.Groups.Add(infoGroup);
            // For the trans-Neptunian objects the image is null, so the background's previous
            // planet picture is replaced by null.
            BackgroundPanel.SelectedPlanetImage = planet.Image;
        }

        #endregion
    }
}
