/*
 * Wraps a COM object for a depreciation type pool and moves its data through XML. The runtime
 * creates the COM class named by the Guid, and each extern method calls into it. The To methods
 * produce XML as a file or a BSTR, and the From methods replace the object's contents from XML.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace SAPbobsCOM
{ 
	[Guid("C455237F-BE9E-4222-AE6A-7E6BBA779BE4")]
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class DepreciationTypePoolClass : IDepreciationTypePool, DepreciationTypePool
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		public extern virtual void ToXMLFile([In] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string ToXMLString();
		
		/// <summary>
		/// Returns a BSTR with the schema that XML given to the From methods must follow.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string GetXMLSchema();
		
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(4)]
		public extern virtual void FromXMLFile([In] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		public extern virtual void FromXMLString([In] [MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}
}
