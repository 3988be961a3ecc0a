/*
 * Declares a dual COM interface whose calls the runtime forwards to an unmanaged object, by vtable
 * or by dispatch ID.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Runtime.InteropServices;

	/// <summary>
	///		Interface IQueryCategories
	///		GUID : 78a768c9-eda6-4798-afc3-114dec3de8e5
	/// </summary>
	[ComImport, Guid("78A768C9-EDA6-4798-AFC3-114DEC3DE8E5"), InterfaceType(ComInterfaceType.InterfaceIsDual)]
	public interface IQueryCategories
	{
		[DispId(3)]
		int Add();

		[DispId(4)]
		int Update();

		[DispId(6)]
		bool GetByKey([In] int lID);

		/// <summary>
		/// FileName is an in/out BSTR, so the value is copied back after the call and may come back
		/// changed.
		/// </summary>
		[DispId(7)]
		void SaveXML([MarshalAs(UnmanagedType.BStr), In, Out]ref string FileName);

		[DispId(10)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetAsXML();

		[DispId(11)]
		void SaveToFile([In, MarshalAs(UnmanagedType.BStr)]string FileName);
	}
}
