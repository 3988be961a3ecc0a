/*
 * Two implicitly numbered values, dcbAcquisitionValue 0 and dcbNetBookValue 1, sent to COM as
 * their integers.
 */
using System;
using System.Runtime.InteropServices;
namespace SAPbobsCOM
{ 
	[Guid("CA0B0AE9-FE58-4A20-B507-17837A2FF5CC")]
	public enum DepreciationCalculationBaseEnum
	{
		dcbAcquisitionValue,
		dcbNetBookValue
	}
}
