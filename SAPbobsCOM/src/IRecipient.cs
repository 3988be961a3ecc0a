/*
 * Declares a dual COM interface that writes the unmanaged object's XML to a file or string,
 * returns a schema string, and reads XML from a file or string.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Runtime.InteropServices;

	/// <summary>
	///		Interface IRecipient
	///		GUID : bfc32883-8d3f-49f9-a985-3f9b3b37260f
	/// </summary>
	[ComImport, Guid("BFC32883-8D3F-49F9-A985-3F9B3B37260F"), InterfaceType(ComInterfaceType.InterfaceIsDual)]
	public interface IRecipient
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
		/// Every string here crosses as a BSTR, and a failing HRESULT is thrown as an exception.
		/// </summary>
		[DispId(5)]
		void FromXMLString([In, MarshalAs(UnmanagedType.BStr)]string bstrXML);
	}
}
