/*
 * Declares the .NET view of a COM collection of InventoryPostingParams objects, the type
 * InventoryPostingsServiceClass.GetList returns. It offers enumeration, Item lookup, an Add
 * returning an element, and XML output. Every member is extern and dispatched to the COM object by
 * its DispId, with strings passed as BSTRs.
 */
using System;
using System.Runtime.InteropServices;
using System.Reflection;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices.CustomMarshalers;
namespace SAPbobsCOM
{
	[Guid("FE54BE71-1DE0-4C83-9047-580F89ABDD57")]
	[DefaultMember("Item")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	public class InventoryPostingParamsCollectionClass : IInventoryPostingParamsCollection, InventoryPostingParamsCollection, IEnumerable
	{
		/// <summary>
		/// This restricted DispId -4 member is the COM NewEnum slot, and its custom marshaler
		/// adapts the COM enumerator to IEnumerator for foreach.
		/// </summary>
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(-4)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef = typeof(EnumeratorToEnumVariantMarshaler))]
		public virtual extern IEnumerator GetEnumerator();
		/// <summary>
		/// Item is the default member (DispId 0). vtIndex is marshaled as a VARIANT, so the COM
		/// side decides which index types it accepts.
		/// </summary>
		[DispId(0)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern InventoryPostingParams Item([In][MarshalAs(UnmanagedType.Struct)] object vtIndex);
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(2)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern InventoryPostingParams Add();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		public virtual extern void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(4)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
		[DispId(5)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
	}
}
