/*
 * Selects the object GetDataInterface builds. Values are implicit: dasDepreciationArea is 0,
 * dasDepreciationAreaParamsCollection 1, dasDepreciationAreaParams 2.
 */
using System;
using System.Runtime.InteropServices;
namespace SAPbobsCOM
{ 
	[Guid("75496B78-56BC-43D7-B58F-2CB9815B341F")]
	public enum DepreciationAreasServiceDataInterfaces
	{
		dasDepreciationArea,
		dasDepreciationAreaParamsCollection,
		dasDepreciationAreaParams
	}
}
