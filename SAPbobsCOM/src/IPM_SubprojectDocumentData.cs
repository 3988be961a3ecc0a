namespace SAPbobsCOM
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;
	
	/// <summary>
	/// This is the IPM_SubprojectDocumentData interface.
	/// </summary>
	[ComImport()]
	[Guid("B604FE65-2D1A-4530-8211-1188A3C53369")]
	[TypeLibType((TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual))]
	public interface IPM_SubprojectDocumentData
	{
		/// <summary>
		/// This method is for exporting to File.
		/// </summary>
		/// <param name="bstrFileName">File name as a parameter.</param>
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		[DispId(1)]
		void ToXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		/// <summary>
		/// This method is for exporting to string.
		/// </summary>
		/// <returns>string</returns>
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return : MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();
		/// <summary>
		/// This method gets the XML Schema.
		/// </summary>
		/// <returns>string</returns>
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		[DispId(3)]
		[return : MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();
		/// <summary>
		/// This method gets values from a File.
		/// </summary>
		/// <param name="bstrFileName">File name string.</param>
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		[DispId(4)]
		void FromXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		/// <summary>
		/// This method gets values from string.
		/// </summary>
		/// <param name="bstrXML">string</param>
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		[DispId(5)]
		void FromXMLString([In()][MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}
}
