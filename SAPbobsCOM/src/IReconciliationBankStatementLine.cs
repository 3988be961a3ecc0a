/*
 * Declares a dual COM interface with five dispatch members that write XML to a file or string,
 * return a schema string, and load XML from a file or string.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Runtime.InteropServices;

	/// <summary>
	///		Interface IReconciliationBankStatementLine
	///		GUID : bd1848f2-dfd3-4c60-9edc-9af75a6c31f2
	/// </summary>
	[ComImport, Guid("BD1848F2-DFD3-4C60-9EDC-9AF75A6C31F2"), InterfaceType(ComInterfaceType.InterfaceIsDual)]
	public interface IReconciliationBankStatementLine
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
		/// Because the interface does not preserve signatures, a failing HRESULT from this call is
		/// thrown as a .NET exception.
		/// </summary>
		[DispId(5)]
		void FromXMLString([In, MarshalAs(UnmanagedType.BStr)]string bstrXML);
	}
}
