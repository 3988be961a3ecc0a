#pragma warning disable 1591

namespace SAPbobsCOM
{
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.Guid("28F2FDF3-FCEC-4D90-983B-D4C805891EC0")]
	[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	public class UserObjectMD_ChildTablesClass : SAPbobsCOM.IUserObjectMD_ChildTables, UserObjectMD_ChildTables
	{
		/// <summary>
		/// InternalCall sends the call to the COM object under DispId 6. The line number is
		/// marshaled as a plain int.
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
