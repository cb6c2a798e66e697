/*
 * Exposes named bitmap images from the assembly's resources as static read-only properties, one
 * per resource key. Every getter follows the same path: it asks the class's ResourceManager for
 * the object stored under a fixed key string, passing resourceCulture, and then casts the result
 * to Bitmap. No state is kept between calls, and the getters can be read in any order. Each read
 * performs a new lookup. A key absent from the resources yields null, while a stored object of
 * another type makes the cast throw InvalidCastException.
 */
namespace Elegant.Ui.Samples.RibbonUISample.Properties {
    internal partial class Resources {
        
        /// <summary>
        /// The key string, not the property name, drives the lookup, so renaming the property
        /// leaves "Union1_Large" resolving as before, while editing the string changes which entry
        /// is read.
        /// </summary>
        internal static global::System.Drawing.Bitmap Union1_Large {
            get {
                // GetObject returns a plain object, so the value stays untyped until the cast
                // below decides whether it really is a Bitmap.
                object obj = ResourceManager.GetObject("Union1_Large", resourceCulture);
                // Casting null succeeds and gives null, so if no "Union1_Large" entry exists, the
                // caller receives null rather than an exception.
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// Union1_Large through Union5_Large form a numbered set of five properties whose keys
        /// count from 1 to 5 without zero padding.
        /// </summary>
        internal static global::System.Drawing.Bitmap Union2_Large {
            get {
                object obj = ResourceManager.GetObject("Union2_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Union3_Large {
            get {
                object obj = ResourceManager.GetObject("Union3_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// Each member of the Union set is a separate lookup, so removing one entry from the
        /// resources affects only its own getter.
        /// </summary>
        internal static global::System.Drawing.Bitmap Union4_Large {
            get {
                object obj = ResourceManager.GetObject("Union4_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// Union5_Large is the highest number in its set. A sixth image would need both a new
        /// resource entry and a new property of this shape.
        /// </summary>
        internal static global::System.Drawing.Bitmap Union5_Large {
            get {
                object obj = ResourceManager.GetObject("Union5_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// The "_Medium" suffix is part of the key string itself, so it must stay when the resource
        /// entry is renamed or added again.
        /// </summary>
        internal static global::System.Drawing.Bitmap UpArrow_Medium {
            get {
                object obj = ResourceManager.GetObject("UpArrow_Medium", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// Reading Update_Small several times repeats the resource lookup on each read. Holding the
        /// result in a local avoids that when one method uses the image more than once.
        /// </summary>
        internal static global::System.Drawing.Bitmap Update_Small {
            get {
                object obj = ResourceManager.GetObject("Update_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// Uppercase01 to Uppercase10 use two-digit, zero-padded numbers in their keys, unlike the
        /// Union, Vee, WithTextWrapping and WordArt sets. A key built from a counter must therefore
        /// format 1 as "01".
        /// </summary>
        internal static global::System.Drawing.Bitmap Uppercase01 {
            get {
                object obj = ResourceManager.GetObject("Uppercase01", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Uppercase02 {
            get {
                object obj = ResourceManager.GetObject("Uppercase02", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Uppercase03 {
            get {
                object obj = ResourceManager.GetObject("Uppercase03", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Uppercase04 {
            get {
                object obj = ResourceManager.GetObject("Uppercase04", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// Uppercase05 shows the padded pattern in the middle of the set: the number 5 appears in
        /// the key as "05".
        /// </summary>
        internal static global::System.Drawing.Bitmap Uppercase05 {
            get {
                object obj = ResourceManager.GetObject("Uppercase05", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Uppercase06 {
            get {
                object obj = ResourceManager.GetObject("Uppercase06", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Uppercase07 {
            get {
                object obj = ResourceManager.GetObject("Uppercase07", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Uppercase08 {
            get {
                object obj = ResourceManager.GetObject("Uppercase08", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Uppercase09 {
            get {
                object obj = ResourceManager.GetObject("Uppercase09", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// Uppercase10 ends the ten-member Uppercase set. Its number already has two digits, so
        /// padding to width two leaves "10" unchanged.
        /// </summary>
        internal static global::System.Drawing.Bitmap Uppercase10 {
            get {
                object obj = ResourceManager.GetObject("Uppercase10", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// UpperIndex has no number and no size suffix; its key is the bare name "UpperIndex".
        /// </summary>
        internal static global::System.Drawing.Bitmap UpperIndex {
            get {
                object obj = ResourceManager.GetObject("UpperIndex", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// The key "UpRightDiagonalEllipsis_Medium" must match the name of its resource entry, or
        /// GetObject finds nothing and this getter returns null.
        /// </summary>
        internal static global::System.Drawing.Bitmap UpRightDiagonalEllipsis_Medium {
            get {
                object obj = ResourceManager.GetObject("UpRightDiagonalEllipsis_Medium", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// Vee1_Large through Vee5_Large form a second five-member numbered set, again counting
        /// from 1 with no zero padding.
        /// </summary>
        internal static global::System.Drawing.Bitmap Vee1_Large {
            get {
                object obj = ResourceManager.GetObject("Vee1_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Vee2_Large {
            get {
                object obj = ResourceManager.GetObject("Vee2_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Vee3_Large {
            get {
                object obj = ResourceManager.GetObject("Vee3_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Vee4_Large {
            get {
                object obj = ResourceManager.GetObject("Vee4_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// Vee5_Large closes the Vee set; each of its five getters looks up its own key
        /// independently of the others.
        /// </summary>
        internal static global::System.Drawing.Bitmap Vee5_Large {
            get {
                object obj = ResourceManager.GetObject("Vee5_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// If this entry were stored as a non-Bitmap type such as an icon, this cast would throw
        /// InvalidCastException on every read, not just the first.
        /// </summary>
        internal static global::System.Drawing.Bitmap VersionDelete_Large {
            get {
                object obj = ResourceManager.GetObject("VersionDelete_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// VersionRecover_Large sits beside VersionDelete_Large only because of name order; the two
        /// lookups share nothing.
        /// </summary>
        internal static global::System.Drawing.Bitmap VersionRecover_Large {
            get {
                object obj = ResourceManager.GetObject("VersionRecover_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// VerticalDots_Large and VerticalEllipsis_Medium differ in both stem and suffix, so each
        /// needs its own entry with its own key.
        /// </summary>
        internal static global::System.Drawing.Bitmap VerticalDots_Large {
            get {
                object obj = ResourceManager.GetObject("VerticalDots_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap VerticalEllipsis_Medium {
            get {
                object obj = ResourceManager.GetObject("VerticalEllipsis_Medium", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// Washout_Large follows the same lookup-then-cast path as every other getter here, so its
        /// behaviour on a missing or wrongly typed entry is the same.
        /// </summary>
        internal static global::System.Drawing.Bitmap Washout_Large {
            get {
                object obj = ResourceManager.GetObject("Washout_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// Watermark_Large, Watermark_ScreenTip and Watermark_Small share a stem but use three
        /// distinct keys. Each is resolved on its own, so one can be missing while the others still
        /// load.
        /// </summary>
        internal static global::System.Drawing.Bitmap Watermark_Large {
            get {
                object obj = ResourceManager.GetObject("Watermark_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// The "_ScreenTip" suffix is one of the key variants in this class, alongside _Large,
        /// _Medium and _Small, and it is matched as part of the key string.
        /// </summary>
        internal static global::System.Drawing.Bitmap Watermark_ScreenTip {
            get {
                object obj = ResourceManager.GetObject("Watermark_ScreenTip", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Watermark_Small {
            get {
                object obj = ResourceManager.GetObject("Watermark_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// WebLayoutIndicator has no size suffix, so its key is exactly the property name.
        /// </summary>
        internal static global::System.Drawing.Bitmap WebLayoutIndicator {
            get {
                object obj = ResourceManager.GetObject("WebLayoutIndicator", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// The property name and key string are spelled identically here. Changing only the key
        /// string breaks the lookup, and changing only the name breaks callers.
        /// </summary>
        internal static global::System.Drawing.Bitmap WeightOfPictureBoreder_Small {
            get {
                object obj = ResourceManager.GetObject("WeightOfPictureBoreder_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Wide_Large {
            get {
                object obj = ResourceManager.GetObject("Wide_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// Windows7ProgressBar and Windows7System include a digit inside the name, and that digit
        /// is part of the key that must match the resource entry.
        /// </summary>
        internal static global::System.Drawing.Bitmap Windows7ProgressBar {
            get {
                object obj = ResourceManager.GetObject("Windows7ProgressBar", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Windows7System {
            get {
                object obj = ResourceManager.GetObject("Windows7System", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// WithTextWrapping1 through WithTextWrapping9 form a nine-member numbered set with
        /// unpadded single-digit keys.
        /// </summary>
        internal static global::System.Drawing.Bitmap WithTextWrapping1 {
            get {
                object obj = ResourceManager.GetObject("WithTextWrapping1", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WithTextWrapping2 {
            get {
                object obj = ResourceManager.GetObject("WithTextWrapping2", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WithTextWrapping3 {
            get {
                object obj = ResourceManager.GetObject("WithTextWrapping3", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WithTextWrapping4 {
            get {
                object obj = ResourceManager.GetObject("WithTextWrapping4", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// WithTextWrapping5 sits in the middle of its set. Like the others, it reads one entry and
        /// returns null if that entry is absent.
        /// </summary>
        internal static global::System.Drawing.Bitmap WithTextWrapping5 {
            get {
                object obj = ResourceManager.GetObject("WithTextWrapping5", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WithTextWrapping6 {
            get {
                object obj = ResourceManager.GetObject("WithTextWrapping6", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WithTextWrapping7 {
            get {
                object obj = ResourceManager.GetObject("WithTextWrapping7", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WithTextWrapping8 {
            get {
                object obj = ResourceManager.GetObject("WithTextWrapping8", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// WithTextWrapping9 is the last of its set. A tenth member would break the single-digit
        /// pattern used by keys 1 to 9.
        /// </summary>
        internal static global::System.Drawing.Bitmap WithTextWrapping9 {
            get {
                object obj = ResourceManager.GetObject("WithTextWrapping9", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// The key "Word97_2003Document_Large" contains digits and an inner underscore, all of
        /// which must appear unchanged in the resource entry's name.
        /// </summary>
        internal static global::System.Drawing.Bitmap Word97_2003Document_Large {
            get {
                object obj = ResourceManager.GetObject("Word97_2003Document_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// WordArt1_Large to WordArt30_Large form a thirty-member set. The properties are listed in
        /// character-by-character name order, so WordArt10 through WordArt19 come between WordArt1
        /// and WordArt2.
        /// </summary>
        internal static global::System.Drawing.Bitmap WordArt1_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt1_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// WordArt10_Large follows WordArt1_Large because of that name ordering, not because of its
        /// number.
        /// </summary>
        internal static global::System.Drawing.Bitmap WordArt10_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt10_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt11_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt11_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt12_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt12_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt13_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt13_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt14_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt14_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt15_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt15_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt16_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt16_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt17_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt17_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt18_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt18_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// WordArt19_Large is the last of the teens placed before WordArt2_Large. The same ordering
        /// then places WordArt20 through WordArt29 after WordArt2.
        /// </summary>
        internal static global::System.Drawing.Bitmap WordArt19_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt19_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// WordArt2_Large appears here, after WordArt19, which shows that the listing order is
        /// textual rather than numeric.
        /// </summary>
        internal static global::System.Drawing.Bitmap WordArt2_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt2_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt20_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt20_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt21_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt21_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt22_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt22_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt23_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt23_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt24_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt24_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt25_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt25_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt26_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt26_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt27_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt27_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt28_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt28_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt29_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt29_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// WordArt3_Large follows WordArt29_Large, and WordArt30_Large comes right after it, under
        /// the same textual ordering.
        /// </summary>
        internal static global::System.Drawing.Bitmap WordArt3_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt3_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// WordArt30_Large is the highest number in the WordArt set, and its key uses no zero
        /// padding, unlike the Uppercase set.
        /// </summary>
        internal static global::System.Drawing.Bitmap WordArt30_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt30_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt4_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt4_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt5_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt5_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt6_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt6_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt7_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt7_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordArt8_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt8_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// WordArt9_Large is the final WordArt property in listing order even though 30 is the
        /// highest number.
        /// </summary>
        internal static global::System.Drawing.Bitmap WordArt9_Large {
            get {
                object obj = ResourceManager.GetObject("WordArt9_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// WordCount_Small follows the WordArt set in name order because "Ar" sorts before "Co".
        /// </summary>
        internal static global::System.Drawing.Bitmap WordCount_Small {
            get {
                object obj = ResourceManager.GetObject("WordCount_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// WordDocument_Large and WordTemplate_Large use separate keys, so each resolves and fails
        /// independently.
        /// </summary>
        internal static global::System.Drawing.Bitmap WordDocument_Large {
            get {
                object obj = ResourceManager.GetObject("WordDocument_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// A caller that assigns this image to a control should be ready for null when the
        /// "WordOptions_Small" entry is missing.
        /// </summary>
        internal static global::System.Drawing.Bitmap WordOptions_Small {
            get {
                object obj = ResourceManager.GetObject("WordOptions_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap WordTemplate_Large {
            get {
                object obj = ResourceManager.GetObject("WordTemplate_Large", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// ZoomToPage_Small is the last getter. An image added to the resources can only be reached
        /// through a named property here once a getter of this same shape is added for its key.
        /// </summary>
        internal static global::System.Drawing.Bitmap ZoomToPage_Small {
            get {
                object obj = ResourceManager.GetObject("ZoomToPage_Small", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
    }
}
