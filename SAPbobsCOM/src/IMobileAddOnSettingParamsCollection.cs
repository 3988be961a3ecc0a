/*
 * Declares the dual COM interface for the collection that
 * IMobileAddOnSettingService.GetMobileAddOnSettingList returns. It yields MobileAddOnSettingParams
 * items, each of which can be passed back to the service's get or delete call. Members keep vtable
 * order and dispatch IDs for both early- and late-bound callers.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;
	using System.Reflection;
	using System.Collections;

	[ComImport]
	[DefaultMember("Item")]
	[Guid("AB9FFFFF-5F21-49ED-A7B4-44CCB9F5EA86"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IMobileAddOnSettingParamsCollection : IEnumerable
	{
		/// <summary>
		/// The enumerator at dispatch ID -4 is restricted from type-library browsing, but the
		/// custom marshaler still exposes it to foreach.
		/// </summary>
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		IEnumerator GetEnumerator();

		/// <summary>
		/// The index is marshaled as a VARIANT at dispatch ID 0, the default member, so any boxed
		/// value can be passed and the native side interprets it.
		/// </summary>
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		MobileAddOnSettingParams Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);

		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		MobileAddOnSettingParams Add();

		[DispId(3)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)]string bstrFileName);

		[DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string ToXMLString();

		[DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string GetXMLSchema();
	}
}
