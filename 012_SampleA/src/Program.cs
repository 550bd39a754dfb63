/*
 * Holds two named unsigned maximum values in one enum.
 */
using System.Windows.Forms;

namespace SampleA
{
	public enum MaxValue : uint
	{
		MCX304 = 0x0FFFFFFF,
		/// <summary>
		/// Needs the uint base type, since 0xFFFFFFFF exceeds int's range.
		/// </summary>
		MCX314As = 0xFFFFFFFF
	}
}
