/*
 * Integer codes passed to the fiscal printer service's GetDataInterface to choose which data
 * object it returns.
 */
using System;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[Guid("90216CA8-F0C8-4B1B-9E47-548B1B518DA8")]
	public enum FiscalPrinterServiceDataInterfaces
	{
		fpsFiscalPrinter = 0,
		fpsFiscalPrintersParams = 1,
		fpsFiscalPrinterParams = 2
	}
}
