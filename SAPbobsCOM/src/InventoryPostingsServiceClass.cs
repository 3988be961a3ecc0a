/*
 * Declares the .NET view of the COM service object for inventory postings and forwards each call
 * by DispId. The objects to work with come from GetDataInterface, chosen by an
 * InventoryPostingsServiceDataInterfaces value, or from XML. They come back as IDispatch, so the
 * caller must cast them. Add takes an InventoryPosting and returns InventoryPostingParams, the
 * same type Get consumes and GetList's collection holds, so those results can feed later Get
 * calls.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
namespace SAPbobsCOM
{
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("7BD54783-BF9B-458F-9395-85AD53ADC938")]
	[ComImport]
	public class InventoryPostingsServiceClass : IInventoryPostingsService, InventoryPostingsService
	{
		/// <summary>
		/// The returned object's type varies with enumMSDI, which is why it is typed object and
		/// marshaled as IDispatch rather than as a specific interface.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterface([In] InventoryPostingsServiceDataInterfaces enumMSDI);
		[DispId(2)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterfaceFromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterfaceFromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
		/// <summary>
		/// DispIds jump from 3 to 10, and Get through SetCopyOption occupy 10 to 14.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(10)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern InventoryPosting Get([In][MarshalAs(UnmanagedType.Interface)] InventoryPostingParams pIInventoryPostingParams);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(11)]
		public virtual extern InventoryPostingParams Add([In][MarshalAs(UnmanagedType.Interface)] InventoryPosting pIInventoryPosting);
		/// <summary>
		/// Update returns nothing, so a failure comes back from the COM side as an exception rather
		/// than as a return value.
		/// </summary>
		[DispId(12)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Update([In][MarshalAs(UnmanagedType.Interface)] InventoryPosting pIInventoryPosting);
		[DispId(13)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern InventoryPostingParamsCollection GetList();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(14)]
		public virtual extern void SetCopyOption([In][MarshalAs(UnmanagedType.Interface)] InventoryPostingCopyOption pIInventoryPostingCopyOption);
	}
}
