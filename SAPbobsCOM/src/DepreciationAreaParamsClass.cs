/*
 * Wraps a COM object holding depreciation area parameters and moves its contents to and from XML.
 * Creating the class makes the runtime instantiate the COM class registered under its Guid. Each
 * extern call is then forwarded to that object. ToXMLString and GetXMLSchema return BSTR text, and
 * the From methods load XML back into the same instance.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace SAPbobsCOM
{ 
	/// <summary>
	/// ClassInterfaceType.None generates no class interface, so COM clients reach these members
	/// only through the two implemented interfaces.
	/// </summary>
	[Guid("DF49FA35-D21C-4B86-85FC-9E295CACA300")]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class DepreciationAreaParamsClass : IDepreciationAreaParams, DepreciationAreaParams
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		public extern virtual void ToXMLFile([In] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		
		/// <summary>
		/// The DispId values fix the late-bound dispatch numbers, so renumbering them breaks
		/// IDispatch callers.
		/// </summary>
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
