/*
 * Declares the COM-imported class for user permission entries. The runtime forwards SetCurrentLine
 * and Add to the COM object under dispatch identifiers 7 and 8.
 */
#pragma warning disable 1591

namespace SAPbobsCOM
{
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.Guid("F9779E16-EDDF-4C59-B80D-A24F34EA1ECE")]
	[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	public class UserPermissionClass : SAPbobsCOM.IUserPermission, UserPermission
	{
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(7)]
		virtual public extern void SetCurrentLine(int LineNum);

		/// <summary>
		/// Add returns nothing, so a failure can only show up as an exception raised from the COM
		/// call.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(8)]
		virtual public extern void Add();
	}
}
#pragma warning restore 1591
