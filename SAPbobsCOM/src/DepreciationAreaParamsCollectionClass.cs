/*
 * Wraps a COM collection of depreciation area parameter objects. Elements are read with Item,
 * created with Add and walked with foreach, and the whole set can be written out as XML or
 * described by its schema. No state lives on the managed side; every call goes to the COM object.
 */
using System;
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace SAPbobsCOM
{ 
	[DefaultMember("Item")]
	[Guid("DDA9A65C-6C1F-42E5-A884-D973162FECE6")]
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class DepreciationAreaParamsCollectionClass : IDepreciationAreaParamsCollection, DepreciationAreaParamsCollection, IEnumerable
	{
		/// <summary>
		/// DispId -4 is the standard COM enumerator slot. The custom marshaler turns the returned
		/// IEnumVARIANT into an IEnumerator so foreach works, and FRestricted hides this member
		/// from type-library browsers.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		[DispId(-4)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public extern virtual IEnumerator GetEnumerator();
		
		/// <summary>
		/// DispId 0 together with DefaultMember makes Item the default member. The index travels as
		/// a VARIANT, so which index types and ranges are accepted is decided by the COM side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(0)]
		public extern virtual DepreciationAreaParams Item(
			[In] [MarshalAs(UnmanagedType.Struct)] object vtIndex);
		
		/// <summary>
		/// Returns the element the COM side creates in this collection as an interface pointer.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(2)]
		public extern virtual DepreciationAreaParams Add();
		
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		public extern virtual void ToXMLFile([In] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string ToXMLString();
		
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string GetXMLSchema();
	}
}
