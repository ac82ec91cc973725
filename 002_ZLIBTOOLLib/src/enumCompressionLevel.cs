/*
 * Compression levels 0 to 9, from no compression to maximum, with some levels given names.
 */
using System.Runtime.CompilerServices;

namespace ZLIBTOOLLib
{
	/// <summary>
	///   Constant - Compression Level.
	/// </summary>
	public enum enumCompressionLevel
	{
		None = 0,
		Fastest = 1,
		Level2 = 2,
		Fast = 3,
		Level4 = 4,
		Level5 = 5,
		Standard = 6,
		Level7 = 7,
		Level8 = 8,
		Maximum = 9,
	}
}
