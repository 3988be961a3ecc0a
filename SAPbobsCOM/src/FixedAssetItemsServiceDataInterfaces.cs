/*
 * Integer codes passed to the fixed asset items service's GetDataInterface, each selecting one of
 * its four data object types.
 */
using System;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[Guid("F8910009-C516-4545-94AF-865588690800")]
	public enum FixedAssetItemsServiceDataInterfaces
	{
		faisFixedAssetValues = 0,
		faisFixedAssetValuesCollection = 1,
		faisFixedAssetValuesParams = 2,
		faisFixedAssetEndBalance = 3
	}
}
