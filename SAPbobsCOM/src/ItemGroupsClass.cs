/*
 * Declares the .NET view of a COM item-group object with add, update, remove, key lookup and XML
 * output, each forwarded to the COM object by DispId.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
namespace SAPbobsCOM
{
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("5F2AE736-E6D3-4D3A-BCB5-F9EE3A45872A")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	public class ItemGroupsClass : IItemGroups, ItemGroups
	{
		/// <summary>
		/// Add, Update and Remove each return an int produced by the COM object, and nothing here
		/// interprets that value.
		/// </summary>
		[DispId(42)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int Add();
		[DispId(43)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int Update();
		[DispId(44)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int Remove();
		/// <summary>
		/// GetByKey takes the integer GroupCode and returns a bool from the COM side.
		/// </summary>
		[DispId(45)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool GetByKey([In] int GroupCode);
		/// <summary>
		/// SaveXML passes FileName by reference as an in/out BSTR, so the COM side may write a new
		/// value back into the caller's string, whereas SaveToFile passes its name in only.
		/// </summary>
		[DispId(46)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SaveXML([In][Out][MarshalAs(UnmanagedType.BStr)] ref string FileName);
		[DispId(49)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetAsXML();
		[DispId(50)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SaveToFile([In][MarshalAs(UnmanagedType.BStr)] string FileName);
	}
}
