/*
 * Declares the .NET view of a single COM InventoryPostingSerialNumber element with XML output,
 * schema and load members. It uses the same DispIds, 1 to 5, as InventoryPostingParamsClass, and
 * each one is forwarded to the COM object.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
namespace SAPbobsCOM
{
	[Guid("A26BEFA3-3B8A-4379-987C-90A4B08C8C6F")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	public class InventoryPostingSerialNumberClass : IInventoryPostingSerialNumber, InventoryPostingSerialNumber
	{
		[DispId(1)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(2)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		public virtual extern string GetXMLSchema();
		/// <summary>
		/// Both From members pass their argument in only, as a BSTR: FromXMLFile expects a path and
		/// FromXMLString the XML text.
		/// </summary>
		[DispId(4)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(5)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}
}
