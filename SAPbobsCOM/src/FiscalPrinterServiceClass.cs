/*
 * Exposes a COM service for fiscal printers to managed code. Each method is an extern call that
 * the runtime forwards to the COM object by its dispatch id. A caller gets data objects from
 * GetDataInterface or builds them from XML. A params object goes to GetFiscalPrinter or
 * DeleteFiscalPrinter, and a printer object goes to AddFiscalPrinter or UpdateFiscalPrinter.
 * GetFiscalPrinterList returns a params collection.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[Guid("51FD2E4E-6BB3-4E4A-9F62-1E95AFAC16A4")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	public class FiscalPrinterServiceClass : IFiscalPrinterService, FiscalPrinterService
	{
		/// <summary>
		/// The enum argument crosses COM as its integer value and selects which data object comes
		/// back. The result is late-bound IDispatch, so the caller casts it to the interface that
		/// matches the chosen member.
		/// </summary>
		[DispId(1)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterface([In] FiscalPrinterServiceDataInterfaces enumMSDI);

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
		public virtual extern FiscalPrinter GetFiscalPrinter([In] [MarshalAs(UnmanagedType.Interface)] FiscalPrinterParams pIFiscalPrinterParams);

		[DispId(11)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern FiscalPrinterParams AddFiscalPrinter([In] [MarshalAs(UnmanagedType.Interface)] FiscalPrinter pIFiscalPrinter);

		[DispId(12)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void UpdateFiscalPrinter([In] [MarshalAs(UnmanagedType.Interface)] FiscalPrinter pIFiscalPrinter);

		[DispId(13)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void DeleteFiscalPrinter([In] [MarshalAs(UnmanagedType.Interface)] FiscalPrinterParams pIFiscalPrinterParams);

		[DispId(14)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern FiscalPrintersParams GetFiscalPrinterList();
	}
}
