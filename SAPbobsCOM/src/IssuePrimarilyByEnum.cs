/*
 * Declares a two-member COM enum in which ipbSerialAndBatchNumbers is 0 and ipbBinLocations is 1.
 */
using System;
using System.Runtime.InteropServices;
namespace SAPbobsCOM
{
	[Guid("36941750-D970-46AA-887D-2AD7958EE6D0")]
	public enum IssuePrimarilyByEnum
	{
		ipbSerialAndBatchNumbers,
		ipbBinLocations
	}
}
