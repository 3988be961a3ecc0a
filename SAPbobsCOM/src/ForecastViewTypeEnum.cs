using System;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	/// <summary>
	/// Forecast view granularity; values must match the type library.
	/// </summary>
	[Guid("321A05A3-0402-4942-B5E5-88EC442602E5")]
	public enum ForecastViewTypeEnum
	{
		// View by days
		fvtDaily = 0,
		// View by weeks
		fvtWeekly = 1,
		// View by months
		fvtMonthly = 2
	}
}
