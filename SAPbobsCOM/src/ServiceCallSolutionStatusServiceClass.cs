/*
 * Forwards each service call on solution-status records to a COM object, because every method is
 * an extern stub that the runtime routes to the class registered under this Guid.
 * AddServiceCallSolutionStatus takes a full ServiceCallSolutionStatus and returns a params object,
 * and Get and Delete take a params object back. Update takes the full record again, and the list
 * method returns a collection of params objects. The three GetDataInterface methods hand out data
 * objects, empty or built from a file or string.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using SAPbobsCOM;

    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("BCCBA528-E381-4559-90D2-A242DE43AD60"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ServiceCallSolutionStatusServiceClass : IServiceCallSolutionStatusService, ServiceCallSolutionStatusService
    {
        /// <summary>
        /// Returned as IDispatch and typed object, so callers must cast it. The enum value decides
        /// which data object the COM object builds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In] ServiceCallSolutionStatusServiceDataInterfaces enumMSDI);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        /// <summary>
        /// The record goes in as a COM interface pointer. The returned params object is what Get
        /// and Delete later expect.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(10)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ServiceCallSolutionStatusParams AddServiceCallSolutionStatus([MarshalAs(UnmanagedType.Interface), In] ServiceCallSolutionStatus pIServiceCallSolutionStatus);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(12)]
        public virtual extern void DeleteServiceCallSolutionStatus([In, MarshalAs(UnmanagedType.Interface)] ServiceCallSolutionStatusParams pIServiceCallSolutionStatusParams);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(13)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ServiceCallSolutionStatus GetServiceCallSolutionStatus([In, MarshalAs(UnmanagedType.Interface)] ServiceCallSolutionStatusParams pIServiceCallSolutionStatusParams);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(14)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ServiceCallSolutionStatusParamsCollection GetServiceCallSolutionStatusList();
        /// <summary>
        /// Returns nothing, so failures can reach the caller only as exceptions raised from the COM
        /// call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        public virtual extern void UpdateServiceCallSolutionStatus([MarshalAs(UnmanagedType.Interface), In] ServiceCallSolutionStatus pIServiceCallSolutionStatus);
    }
}
