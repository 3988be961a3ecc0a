/*
 * Exposes a COM service for depreciation areas with get, add, delete, update and list calls, plus
 * factories for its data objects. Get and Delete take a DepreciationAreaParams, and Add and Update
 * take a full DepreciationArea. Add returns a params object and GetList returns a params
 * collection, so params from either can be fed back into Get or Delete.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace SAPbobsCOM
{ 
	[Guid("774DE8FF-1193-4679-A2A0-D75955178E05")]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class DepreciationAreasServiceClass : IDepreciationAreasService, DepreciationAreasService
	{
		/// <summary>
		/// The enum value chooses which data object is created. The result crosses as IDispatch and
		/// is typed as object, so callers cast it to the interface matching the chosen value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		[DispId(1)]
		public extern virtual object GetDataInterface([In] DepreciationAreasServiceDataInterfaces enumMSDI);
		
		/// <summary>
		/// Takes a file name in place of the enum value, and returns an untyped IDispatch object
		/// just like GetDataInterface.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public extern virtual object GetDataInterfaceFromXMLFile(
			[In] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		[DispId(3)]
		public extern virtual object GetDataInterfaceFromXMLString(
			[In] [MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
		
		/// <summary>
		/// Arguments and results are COM interface pointers, so objects obtained from other calls
		/// on this service can be passed in directly.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(10)]
		public extern virtual DepreciationArea Get([In] [MarshalAs(UnmanagedType.Interface)] DepreciationAreaParams pIDepreciationAreaParams);
		
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(11)]
		public extern virtual DepreciationAreaParams Add([In] [MarshalAs(UnmanagedType.Interface)] DepreciationArea pIDepreciationArea);
		
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(12)]
		public extern virtual void Delete([In] [MarshalAs(UnmanagedType.Interface)] DepreciationAreaParams pIDepreciationAreaParams);
		
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(13)]
		public extern virtual void Update([In] [MarshalAs(UnmanagedType.Interface)] DepreciationArea pIDepreciationArea);
		
		/// <summary>
		/// The returned collection's Item, Add and enumerator all yield DepreciationAreaParams,
		/// which Get and Delete accept.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(14)]
		public extern virtual DepreciationAreaParamsCollection GetList();
	}
}
