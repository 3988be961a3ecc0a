/*
 * Declares the COM-imported class for form column entries. Its two members have no managed body,
 * and the COM object decides their behaviour, including what an out-of-range LineNum does.
 */
#pragma warning disable 1591

namespace SAPbobsCOM
{
	/// <summary>
	/// ComImport makes creating this class instantiate the COM object registered under the Guid
	/// attribute below.
	/// </summary>
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.Guid("C1A276C6-FD68-4693-8D70-D9A7A3E69712")]
	[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	public class UserObjectMD_FormColumnsClass : SAPbobsCOM.IUserObjectMD_FormColumns, UserObjectMD_FormColumns
	{
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(7)]
		virtual public extern void SetCurrentLine(int LineNum);

		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(8)]
		virtual public extern void Add();
	}
}
#pragma warning restore 1591
