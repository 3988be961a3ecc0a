/*
 * Wraps a COM collection of depreciation type parameter objects. Elements come from Item or Add,
 * the collection supports foreach, and it can be saved or returned as XML along with its schema.
 * The managed class keeps nothing itself; every call reaches the COM collection.
 */
using System;
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace SAPbobsCOM
{ 
	[Guid("F78FD604-6AA5-4776-AFC4-2ABE5FB0FFD7")]
	[DefaultMember("Item")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class DepreciationTypeParamsCollectionClass : IDepreciationTypeParamsCollection, DepreciationTypeParamsCollection, IEnumerable
	{
		/// <summary>
		/// DispId -4 is the COM enumerator id. The EnumeratorToEnumVariantMarshaler wraps the
		/// returned IEnumVARIANT as an IEnumerator, and FRestricted hides the member from browsers.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-4)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public extern virtual IEnumerator GetEnumerator();
		
		/// <summary>
		/// Item is the default member through DispId 0 and DefaultMember. Its index is a VARIANT,
		/// and its validity is judged by the COM side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual DepreciationTypeParams Item(
			[In] [MarshalAs(UnmanagedType.Struct)] object vtIndex);
		
		/// <summary>
		/// Returns the interface of the element created inside the collection.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual DepreciationTypeParams Add();
		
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
