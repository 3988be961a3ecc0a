/*
 * Declares the COM-imported class for enhanced form column entries. SetCurrentLine and Add have no
 * managed body and are dispatched to the COM object, so any check on the line number happens
 * there.
 */
#pragma warning disable 1591

namespace SAPbobsCOM
{
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.Guid("128C44F7-92DA-4BCB-B864-107D02E1ECFB")]
	[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	public class UserObjectMD_EnhancedFormColumnsClass : SAPbobsCOM.IUserObjectMD_EnhancedFormColumns, UserObjectMD_EnhancedFormColumns
	{
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(8)]
		virtual public extern void SetCurrentLine(int LineNum);

		/// <summary>
		/// Add uses DispId 9 here, not the 7 of the other column classes. Late-bound callers find
		/// members by these numbers, so changing them would break the match with the COM object.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(9)]
		virtual public extern void Add();
	}
}
#pragma warning restore 1591
