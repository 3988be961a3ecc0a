/*
 * Names four query kinds by the fixed ints 0 to 3. These numbers are what crosses to COM, so they
 * must keep their values.
 */
#pragma warning disable 1591
namespace SAPbobsCOM
{
	[System.Runtime.InteropServices.Guid("5E66008F-496D-4AF7-A02D-C6A7231EC8F1")]
	public enum UserQueryTypeEnum
	{
		uqtRegular = 0,
		uqtWizard = 1,
		uqtGenerator = 2,
		uqtStoredProcedure = 3,
	}
}
#pragma warning restore 1591
