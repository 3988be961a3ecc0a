/*
 * Wraps a COM service that reads and writes column preferences, with every method an extern call
 * forwarded by dispatch id. A caller gets a ColumnsPreferencesParams from GetDataInterface or from
 * XML and passes it to GetColumnsPreferences. UpdateColumnsPreferences then takes that params
 * object together with a ColumnsPreferences object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[Guid("08F86A95-6E92-4287-AA3A-8B044183ED1F")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	public class FormPreferencesServiceClass : IFormPreferencesService, FormPreferencesService
	{
		/// <summary>
		/// The returned object is late-bound IDispatch, so the caller casts it to the interface for
		/// the chosen FormPreferencesServiceDataInterfaces member.
		/// </summary>
		[DispId(1)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterface([In] FormPreferencesServiceDataInterfaces enumMSDI);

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
		public virtual extern ColumnsPreferences GetColumnsPreferences([In] [MarshalAs(UnmanagedType.Interface)] ColumnsPreferencesParams pIColumnsPreferencesParams);

		[DispId(11)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void UpdateColumnsPreferences([In] [MarshalAs(UnmanagedType.Interface)] ColumnsPreferencesParams pIColumnsPreferencesParams, [In] [MarshalAs(UnmanagedType.Interface)] ColumnsPreferences pIColumnsPreferences);
	}
}
