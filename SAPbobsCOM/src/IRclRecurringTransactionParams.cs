/*
 * Declares a dual COM interface whose five dispatch members pass file names or XML text into an
 * unmanaged object, or return XML text and a schema from it.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Runtime.InteropServices;

	/// <summary>
	///		Interface IRclRecurringTransactionParams
	///		GUID : 48a0ad40-2820-4708-a0af-043344436d36
	/// </summary>
	[ComImport, Guid("48A0AD40-2820-4708-A0AF-043344436D36"), InterfaceType(ComInterfaceType.InterfaceIsDual)]
	public interface IRclRecurringTransactionParams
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
		/// Because the interface does not preserve signatures, a failing HRESULT here is thrown as
		/// a .NET exception instead of being returned.
		/// </summary>
		[DispId(5)]
		void FromXMLString([In, MarshalAs(UnmanagedType.BStr)]string bstrXML);
	}
}
