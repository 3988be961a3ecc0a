/*
 * Declares a dual COM interface of five dispatch members that write XML to a file or string,
 * return a schema, and read XML back from a file or string.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Runtime.InteropServices;

	/// <summary>
	///		Interface IRclRecurringTransaction
	///		GUID : 07dc69aa-7e9f-4235-9a84-da10683c9584
	/// </summary>
	[ComImport, Guid("07DC69AA-7E9F-4235-9A84-DA10683C9584"), InterfaceType(ComInterfaceType.InterfaceIsDual)]
	public interface IRclRecurringTransaction
	{
		[DispId(1)]
		void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)]string bstrFileName);

		[DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();

		[DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();

		[DispId(4)]
		void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)]string bstrFileName);

		/// <summary>
		/// bstrXML crosses as a BSTR, and any failing HRESULT from the call comes back to .NET code
		/// as an exception.
		/// </summary>
		[DispId(5)]
		void FromXMLString([In, MarshalAs(UnmanagedType.BStr)]string bstrXML);
	}
}
