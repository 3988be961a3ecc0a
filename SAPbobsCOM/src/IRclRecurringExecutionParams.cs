/*
 * Declares a dual COM interface that exchanges XML with an unmanaged object, through a file name
 * or a string in each direction, and returns an XML schema string.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Runtime.InteropServices;

	/// <summary>
	///		Interface IRclRecurringExecutionParams
	///		GUID : 695eb394-ada8-4ccb-a5de-6c6bfb01cd73
	/// </summary>
	[ComImport, Guid("695EB394-ADA8-4CCB-A5DE-6C6BFB01CD73"), InterfaceType(ComInterfaceType.InterfaceIsDual)]
	public interface IRclRecurringExecutionParams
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
