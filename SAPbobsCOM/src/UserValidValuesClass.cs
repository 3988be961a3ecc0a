/*
 * Declares the COM-imported class for user valid value entries. Add and SetCurrentLine are extern
 * calls run by the COM object.
 */
#pragma warning disable 1591

namespace SAPbobsCOM
{
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.Guid("A912A61F-CCFA-450D-9B6C-CA22F88D1FE8")]
	[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	public class UserValidValuesClass : SAPbobsCOM.IUserValidValues, UserValidValues
	{
		/// <summary>
		/// Here Add has DispId 1 and SetCurrentLine 2, the reverse of the other line classes, so
		/// the numbers cannot be copied between them.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(1)]
		virtual public extern void Add();

		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(2)]
		virtual public extern void SetCurrentLine(int LineNum);
	}
}
#pragma warning restore 1591
