/*
 * Declares the COM-imported class for user permission form entries. SetCurrentLine and Add are
 * bodiless extern members that the runtime dispatches to the COM object.
 */
#pragma warning disable 1591

namespace SAPbobsCOM
{
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.Guid("6D4864DD-75DF-4305-A8CB-C7E2381DD7B3")]
	[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	public class UserPermissionFormsClass : SAPbobsCOM.IUserPermissionForms, UserPermissionForms
	{
		/// <summary>
		/// LineNum is a plain int with no managed range check, so whatever value is passed reaches
		/// the COM object unchanged.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(6)]
		virtual public extern void SetCurrentLine(int LineNum);

		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(7)]
		virtual public extern void Add();
	}
}
#pragma warning restore 1591
