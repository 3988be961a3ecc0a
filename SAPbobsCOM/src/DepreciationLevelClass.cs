/*
 * Wraps a COM object for a depreciation level and serializes it to and from XML. The runtime
 * creates the COM class by its Guid, and each extern method forwards to it. The To methods write
 * the current state as a file or a BSTR string, and the From methods replace it from XML.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace SAPbobsCOM
{ 
	[Guid("9D61B67F-3A12-4CE0-A91E-02BB954DBA8C")]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class DepreciationLevelClass : IDepreciationLevel, DepreciationLevel
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		public extern virtual void ToXMLFile([In] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string ToXMLString();
		
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string GetXMLSchema();
		
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(4)]
		public extern virtual void FromXMLFile([In] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		
		/// <summary>
		/// Loads state from XML text passed as a BSTR, whereas FromXMLFile takes a path the COM
		/// side opens.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		public extern virtual void FromXMLString([In] [MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}
}
