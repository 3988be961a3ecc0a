/*
 * Names five communication states by the fixed ints 0 to 4. They pass to COM by value, so their
 * numbers must stay as declared.
 */
#pragma warning disable 1591
namespace SAPbobsCOM
{
	[System.Runtime.InteropServices.Guid("B25F9DE1-D2BF-4261-A45B-57AD74B94E0E")]
	public enum VMCommunicationStatusEnum
	{
		vmcs_Pending = 0,
		vmcs_Error = 1,
		vmcs_Successful = 2,
		vmcs_New = 3,
		vmcs_Rejected = 4,
	}
}
#pragma warning restore 1591
