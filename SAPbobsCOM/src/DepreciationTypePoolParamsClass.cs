/*
 * Wraps a COM object carrying depreciation type pool parameters and converts it to and from XML.
 * The Guid names the COM class the runtime creates, and the extern methods forward to that
 * instance. ToXMLFile and ToXMLString export the object, and FromXMLFile and FromXMLString import
 * XML into it.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace SAPbobsCOM
{ 
	/// <summary>
	/// ClassInterfaceType.None means COM clients use only the implemented interfaces, so their
	/// dispatch ids must stay stable.
	/// </summary>
	[Guid("A53DD3EF-3574-4B6B-94B8-EBBE8C0B53A5")]
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class DepreciationTypePoolParamsClass : IDepreciationTypePoolParams, DepreciationTypePoolParams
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
		
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		public extern virtual void FromXMLString([In] [MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}
}
