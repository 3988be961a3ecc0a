/*
 * Declares the .NET view of a COM line collection for item bar codes, with line selection, adding
 * and deleting, each forwarded by DispId.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
namespace SAPbobsCOM
{
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("760B9DC9-2616-4530-ADDE-37C8C31A5535")]
	[ComImport]
	public class ItemBarCodesClass : IItemBarCodes, ItemBarCodes
	{
		/// <summary>
		/// SetCurrentLine takes the line number as a plain int. Add and Delete take no arguments,
		/// so they act on state held inside the COM object.
		/// </summary>
		[DispId(3)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetCurrentLine(int LineNum);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(4)]
		public virtual extern void Add();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		public virtual extern void Delete();
	}
}
