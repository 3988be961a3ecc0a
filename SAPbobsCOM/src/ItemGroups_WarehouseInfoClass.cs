/*
 * Declares the .NET view of a COM line collection of warehouse info for item groups. Add and
 * SetCurrentLine, DispIds 1 and 2, are forwarded to the COM object, with the line number passed as
 * an int.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
namespace SAPbobsCOM
{
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("557FFC19-CDF0-4C3C-BAE8-FAA762D0B22D")]
	[ComImport]
	public class ItemGroups_WarehouseInfoClass : IItemGroups_WarehouseInfo, ItemGroups_WarehouseInfo
	{
		[DispId(1)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Add();
		[DispId(2)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetCurrentLine(int LineNum);
	}
}
