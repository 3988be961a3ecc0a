/*
 * Nine implicitly numbered methods, from dmNoDepreciation at 0 to dmAccelerated at 8. Inserting or
 * reordering a member shifts every later number that COM receives.
 */
using System;
using System.Runtime.InteropServices;
namespace SAPbobsCOM
{ 
	[Guid("9BF10102-151B-439A-A310-409E47D16204")]
	public enum DepreciationMethodEnum
	{
		dmNoDepreciation,
		dmStraightLine,
		dmStraightLinePeriodControl,
		dmDecliningBalance,
		dmMultilevel,
		dmImmediateWriteOff,
		dmSpecialDepreciation,
		dmManualDepreciation,
		dmAccelerated
	}
}
