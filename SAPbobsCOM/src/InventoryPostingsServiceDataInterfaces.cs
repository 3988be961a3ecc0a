/*
 * Supplies the values passed to InventoryPostingsServiceClass.GetDataInterface. The four members
 * take 0 to 3 in order, so ipsInventoryPostingCopyOption is 3.
 */
using System;
using System.Runtime.InteropServices;
namespace SAPbobsCOM
{
	[Guid("B4D7109B-C023-4AEC-9556-A905DD1EBF06")]
	public enum InventoryPostingsServiceDataInterfaces
	{
		ipsInventoryPosting,
		ipsInventoryPostingParamsCollection,
		ipsInventoryPostingParams,
		ipsInventoryPostingCopyOption
	}
}
