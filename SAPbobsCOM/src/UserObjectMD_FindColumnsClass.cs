/*
 * Declares the COM-imported class for find column entries. SetCurrentLine and Add are extern calls
 * that the runtime forwards to the COM object instead of running managed code.
 */
#pragma warning disable 1591

namespace SAPbobsCOM
{
	/// <summary>
	/// ClassInterfaceType.None means no extra class interface is generated. Callers reach the
	/// members through the implemented interfaces.
	/// </summary>
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.Guid("1C59C249-B65E-472F-80BB-EE0A05F75666")]
	[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	public class UserObjectMD_FindColumnsClass : SAPbobsCOM.IUserObjectMD_FindColumns, UserObjectMD_FindColumns
	{
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(6)]
		virtual public extern void SetCurrentLine(int LineNum);

		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(7)]
		virtual public extern void Add();
	}
}
#pragma warning restore 1591
