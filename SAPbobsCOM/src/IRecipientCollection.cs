/*
 * Declares a dual COM collection, enumerable with foreach and indexed by its default Item member,
 * with Add and XML export forwarded to an unmanaged object.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Reflection;
	using System.Runtime.InteropServices;

	/// <summary>
	///		Interface IRecipientCollection
	///		GUID : 2c728efb-8bf9-4d0a-8135-e53ad4cdc064
	/// </summary>
	[ComImport, Guid("2C728EFB-8BF9-4D0A-8135-E53AD4CDC064"), InterfaceType(ComInterfaceType.InterfaceIsDual), DefaultMember("Item")]
	public interface IRecipientCollection
		: System.Collections.IEnumerable
	{
		/// <summary>
		/// Dispatch ID -4 is the standard new-enumerator ID, and the custom marshaler adapts the
		/// COM IEnumVARIANT to IEnumerator so foreach works.
		/// </summary>
		[DispId(-4)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new System.Collections.IEnumerator GetEnumerator();

		/// <summary>
		/// Dispatch ID 0 with DefaultMember makes Item the default member, and vtIndex travels as a
		/// VARIANT.
		/// </summary>
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		Recipient Item([In, MarshalAs(UnmanagedType.Struct)]object vtIndex);

		/// <summary>
		/// The element that was added is returned as an interface pointer.
		/// </summary>
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		Recipient Add();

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
