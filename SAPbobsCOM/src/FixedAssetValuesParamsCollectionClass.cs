/*
 * Wraps the COM collection that GetAssetValuesList returns. Managed code can index it, call Add on
 * it, run foreach over it and write it as XML. Every member is an extern call forwarded to the COM
 * object by dispatch id.
 */
using System;
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[DefaultMember("Item")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	[Guid("3C3DCC70-857C-4F2C-B9C3-43A7256B039E")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class FixedAssetValuesParamsCollectionClass : IFixedAssetValuesParamsCollection, FixedAssetValuesParamsCollection, IEnumerable
	{
		/// <summary>
		/// Dispatch id -4 marks the COM enumerator. The custom marshaler adapts the returned
		/// IEnumVARIANT to IEnumerator so foreach works, and FRestricted hides the member from type
		/// library browsers.
		/// </summary>
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();

		/// <summary>
		/// Dispatch id 0 makes Item the default member, as DefaultMember states, and the index is
		/// marshalled as a VARIANT.
		/// </summary>
		[DispId(0)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern FixedAssetValues Item([In] [MarshalAs(UnmanagedType.Struct)] object vtIndex);

		[DispId(2)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern FixedAssetValues Add();

		[DispId(3)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([In] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);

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
