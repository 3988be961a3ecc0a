/*
 * Wraps a COM service for fixed asset values and end balances, with every method an extern call
 * that the runtime forwards by dispatch id. A caller builds a FixedAssetValuesParams through
 * GetDataInterface or from XML. It passes that to GetAssetValuesList to get a collection of
 * values, or to GetAssetEndBalance to get one end balance.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[Guid("63C56181-2373-43BA-A08C-FC56A688C061")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	public class FixedAssetItemsServiceClass : IFixedAssetItemsService, FixedAssetItemsService
	{
		[DispId(1)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterface([In] FixedAssetItemsServiceDataInterfaces enumMSDI);

		[DispId(2)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterfaceFromXMLFile([In] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[DispId(3)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterfaceFromXMLString([In] [MarshalAs(UnmanagedType.BStr)] string bstrXMLString);

		[DispId(10)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern FixedAssetValuesParamsCollection GetAssetValuesList([In] [MarshalAs(UnmanagedType.Interface)] FixedAssetValuesParams pIFixedAssetValuesParams);

		[DispId(11)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern FixedAssetEndBalance GetAssetEndBalance([In] [MarshalAs(UnmanagedType.Interface)] FixedAssetValuesParams pIFixedAssetValuesParams);

		/// <summary>
		/// Needs the same kind of params used to read a balance, together with the balance object
		/// to write back. The call returns nothing, so a failing HRESULT from the COM object
		/// surfaces as an exception.
		/// </summary>
		[DispId(12)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void UpdateAssetEndBalance([In] [MarshalAs(UnmanagedType.Interface)] FixedAssetValuesParams pIFixedAssetValuesParams, [In] [MarshalAs(UnmanagedType.Interface)] FixedAssetEndBalance pIFixedAssetEndBalance);
	}
}
