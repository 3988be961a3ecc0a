/*
 * Declares a dual COM collection that callers can enumerate with foreach, index through its
 * default Item member, extend with Add, and export as XML.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Reflection;
	using System.Runtime.InteropServices;

	/// <summary>
	///		Interface IRclRecurringTransactionCollection
	///		GUID : ae3ccd94-1f02-47e2-b157-80c99d7f5cb7
	/// </summary>
	[ComImport, Guid("AE3CCD94-1F02-47E2-B157-80C99D7F5CB7"), InterfaceType(ComInterfaceType.InterfaceIsDual), DefaultMember("Item")]
	public interface IRclRecurringTransactionCollection
		: System.Collections.IEnumerable
	{
		/// <summary>
		/// Dispatch ID -4 is the standard new-enumerator ID, and the custom marshaler wraps the
		/// returned IEnumVARIANT as an IEnumerator so foreach works.
		/// </summary>
		[DispId(-4)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new System.Collections.IEnumerator GetEnumerator();

		/// <summary>
		/// With dispatch ID 0 and DefaultMember, Item is the default member, and vtIndex is passed
		/// as a VARIANT.
		/// </summary>
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		RclRecurringTransaction Item([In, MarshalAs(UnmanagedType.Struct)]object vtIndex);

		/// <summary>
		/// Returns the added element as a COM interface pointer.
		/// </summary>
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		RclRecurringTransaction Add();

		[DispId(3)]
		void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)]string bstrFileName);

		[DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();

		[DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();
	}
}
