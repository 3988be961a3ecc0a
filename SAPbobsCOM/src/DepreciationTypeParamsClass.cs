/*
 * Wraps a COM object holding depreciation type parameters, with XML import and export. Instances
 * are created from the registered COM class by Guid, and the extern methods forward to it. The two
 * To methods emit XML to a path or a string, and the two From methods read it back into this
 * object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace SAPbobsCOM
{ 
	/// <summary>
	/// With ClassInterfaceType.None, COM sees only the two implemented interfaces and no class
	/// interface.
	/// </summary>
	[Guid("12E9F93F-CF69-47F9-93CB-E8A354BFD11E")]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class DepreciationTypeParamsClass : IDepreciationTypeParams, DepreciationTypeParams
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
