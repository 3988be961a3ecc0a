/*
 * Wraps a COM collection of depreciation levels. Callers fetch elements by a VARIANT index, create
 * them with Add, iterate with foreach, and export the whole collection as XML. All calls,
 * including enumeration, are forwarded to the underlying COM object.
 */
using System;
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace SAPbobsCOM
{ 
	[Guid("71473F68-9354-4482-9772-DC142BBD3E51")]
	[DefaultMember("Item")]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class DepreciationLevelCollectionClass : IDepreciationLevelCollection, DepreciationLevelCollection, IEnumerable
	{
		/// <summary>
		/// Dispatch id -4 marks the COM new-enum member. The marshaler adapts the COM IEnumVARIANT
		/// to a .NET IEnumerator, and FRestricted keeps it out of type-library listings.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		[DispId(-4)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public extern virtual IEnumerator GetEnumerator();
		
		/// <summary>
		/// With DispId 0 and DefaultMember, Item is the collection's default member. The index is
		/// marshaled as a VARIANT and checked only by the COM side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(0)]
		public extern virtual DepreciationLevel Item(
			[In] [MarshalAs(UnmanagedType.Struct)] object vtIndex);
		
		/// <summary>
		/// Creates an element inside the collection on the COM side and returns its interface.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(2)]
		public extern virtual DepreciationLevel Add();
		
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
