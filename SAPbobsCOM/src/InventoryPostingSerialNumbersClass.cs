/*
 * Declares the .NET view of the COM collection of InventoryPostingSerialNumber objects. Item and
 * Add return elements of the type declared in InventoryPostingSerialNumberClass. Like the other
 * collections here, it exposes enumeration, default Item lookup and XML output, and every extern
 * member runs on the COM object through its DispId.
 */
using System;
using System.Runtime.InteropServices;
using System.Reflection;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices.CustomMarshalers;
namespace SAPbobsCOM
{
	[Guid("0D91BE91-1A06-48BA-8130-6AB08C6EDC6A")]
	[DefaultMember("Item")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	public class InventoryPostingSerialNumbersClass : IInventoryPostingSerialNumbers, InventoryPostingSerialNumbers, IEnumerable
	{
		/// <summary>
		/// FRestricted marks this DispId -4 enumerator as restricted in the type library, while the
		/// custom marshaler still lets C# iterate the collection with foreach.
		/// </summary>
		[DispId(-4)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef = typeof(EnumeratorToEnumVariantMarshaler))]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern IEnumerator GetEnumerator();
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(0)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern InventoryPostingSerialNumber Item([In][MarshalAs(UnmanagedType.Struct)] object vtIndex);
		/// <summary>
		/// Add takes nothing and returns the element as a COM interface pointer at DispId 2; no
		/// member of this class uses DispId 1.
		/// </summary>
		[DispId(2)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern InventoryPostingSerialNumber Add();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		public virtual extern void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(4)]
		public virtual extern string ToXMLString();
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(5)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern string GetXMLSchema();
	}
}
