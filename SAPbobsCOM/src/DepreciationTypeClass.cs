/*
 * Wraps a COM object for a depreciation type and exchanges its state with XML. The runtime
 * instantiates the registered COM class from the Guid and routes every extern call to it.
 * ToXMLFile and ToXMLString export the current data, and FromXMLFile and FromXMLString overwrite
 * it.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace SAPbobsCOM
{ 
	[Guid("ABC96893-D582-4552-A613-824665CF98BD")]
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class DepreciationTypeClass : IDepreciationType, DepreciationType
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		public extern virtual void ToXMLFile([In] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string ToXMLString();
		
		/// <summary>
		/// Returns the XML schema as a BSTR string, which describes what the From methods expect.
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
