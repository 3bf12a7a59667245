/*
 * Holds one static Chipset named ATLAS, constructed with the constant 54.
 */
using AulReader;

namespace AulReader
{
	internal static partial class ATLAS
	{
		private const int NumberOfRecords = 54;
		internal static Chipset MyChipset = new Chipset("ATLAS", NumberOfRecords);
	}
}
