/*
 * Lazily creates one ResourceManager for this assembly's "Summary.ImageTable" resources and
 * returns each picture as a Bitmap through one shared lookup. Each property passes its own name to
 * Get, so a property name must match its resource key exactly.
 */
using System.Drawing;
using System.Resources;

namespace Summary {
	/// <summary>
	/// Strongly typed access to the pictures of FormMain, one property a picture, read from
	/// ImageTable.resx.
	/// </summary>
	internal static class ImageTable {
		private static ResourceManager resourceMan;

		/// <summary>
		/// Created on first read and reused afterwards.
		/// </summary>
		internal static ResourceManager ResourceManager =>
			resourceMan ?? (resourceMan = new ResourceManager("Summary.ImageTable", typeof(ImageTable).Assembly));

		/// <summary>
		/// A key with no resource gives null; an object that is not a Bitmap makes the cast throw
		/// InvalidCastException.
		/// </summary>
		private static Bitmap Get(string name) => (Bitmap)ResourceManager.GetObject(name);

		internal static Bitmap CX => Get(nameof(CX));
		internal static Bitmap SK => Get(nameof(SK));
		internal static Bitmap SKw => Get(nameof(SKw));
		internal static Bitmap SortFix => Get(nameof(SortFix));
		internal static Bitmap h1 => Get(nameof(h1));
		internal static Bitmap h2 => Get(nameof(h2));
		internal static Bitmap h3 => Get(nameof(h3));
		internal static Bitmap h4 => Get(nameof(h4));
		internal static Bitmap kt => Get(nameof(kt));
		internal static Bitmap m3 => Get(nameof(m3));
		internal static Bitmap o4 => Get(nameof(o4));
		internal static Bitmap s2 => Get(nameof(s2));
		internal static Bitmap t44 => Get(nameof(t44));
		internal static Bitmap t45 => Get(nameof(t45));
		internal static Bitmap t46 => Get(nameof(t46));
		internal static Bitmap t50 => Get(nameof(t50));
		internal static Bitmap x1 => Get(nameof(x1));
		internal static Bitmap z1 => Get(nameof(z1));
	}
}
