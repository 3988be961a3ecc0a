/*
 * Exposes a COM service that works on report types through the ReportType, ReportTypeParams and
 * ReportTypesParams wrappers. GetDataInterface and its two XML variants return a data object as an
 * untyped IDispatch, which the caller casts. A ReportType goes into the add, update and delete
 * calls. A ReportTypeParams, returned by AddReportType or taken from the GetReportTypeList
 * collection, is what GetReportType needs to fetch a ReportType back. ReportTypesServiceClass is
 * the COM-imported implementation, and the runtime forwards every extern member to the server.
 */
namespace SAPbobsCOM
{
    /// <summary>
    /// This interface has no members, so a reference of this type must be cast to
    /// IReportTypesService or the class before any call.
    /// </summary>
    public interface ReportTypesService { }

    public interface IReportTypesService
    {
        /// <summary>
        /// The result is marshaled as IDispatch and typed as object, so the caller must cast it.
        /// The server chooses what it wraps from enumMSDI, which crosses as a 32-bit int:
        /// rtsReportType=0, rtsReportTypesParams=1, rtsReportTypeParams=2.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object GetDataInterface([System.Runtime.InteropServices.In] ReportTypesServiceDataInterfaces enumMSDI);

        /// <summary>
        /// Both XML variants return the same untyped IDispatch result as GetDataInterface. One
        /// takes a file path and the other takes XML text, each sent as a BSTR.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);

        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXMLString);

        /// <summary>
        /// The operations take and return the memberless interfaces, so one call's result can be
        /// passed to the next without a cast. A cast is needed only to use a wrapper's XML methods.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ReportType GetReportType([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ReportTypeParams pIReportTypeParams);

        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ReportTypeParams AddReportType([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ReportType pIReportType);

        /// <summary>
        /// UpdateReportType and DeleteReportType return nothing, so success is silent and a failing
        /// HRESULT from the server reaches the caller as an exception.
        /// </summary>
        void UpdateReportType([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ReportType pIReportType);

        void DeleteReportType([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ReportType pIReportType);

        /// <summary>
        /// The returned collection is typed ReportTypesParams, which carries GetEnumerator and
        /// Item. Calling Add or the XML methods on it needs a cast to IReportTypesParams.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ReportTypesParams GetReportTypeList();
    }

    /// <summary>
    /// ComImport ties new ReportTypesServiceClass() to the COM class registered under this Guid.
    /// ClassInterfaceType.None leaves IReportTypesService and ReportTypesService as its only
    /// declared interfaces.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate), System.Runtime.InteropServices.Guid("EEDDBCFE-7934-4DE6-9B67-F43B454D3336"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class ReportTypesServiceClass : IReportTypesService, ReportTypesService
    {
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([System.Runtime.InteropServices.In] ReportTypesServiceDataInterfaces enumMSDI);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(2)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(3)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXMLString);

        /// <summary>
        /// The report-type operations use DispIds 10 to 14, separate from the 1 to 3 of the
        /// data-interface methods. Each must match the server's type library for late-bound
        /// callers.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(10)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ReportType GetReportType([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ReportTypeParams pIReportTypeParams);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(11)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ReportTypeParams AddReportType([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ReportType pIReportType);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(12)]
        public virtual extern void UpdateReportType([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ReportType pIReportType);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(13)]
        public virtual extern void DeleteReportType([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ReportType pIReportType);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(14)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ReportTypesParams GetReportTypeList();
    }
}
