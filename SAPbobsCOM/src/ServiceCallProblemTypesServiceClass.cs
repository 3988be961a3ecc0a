/*
 * Forwards each service call on problem-type records to a COM object, because every method is an
 * extern stub whose body the runtime supplies by calling the COM class registered under this Guid.
 * Records travel in two shapes: a full ServiceCallProblemType and a ServiceCallProblemTypeParams
 * object. Add takes the full record and returns a params object, and Get and Delete take a params
 * object back. Update takes the full record again, and the list method returns a collection of
 * params objects. The GetDataInterface methods hand out data objects to fill before these calls.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using SAPbobsCOM;

    /// <summary>
    /// ClassInterfaceType.None means no class interface is generated, so members are reached
    /// through the two implemented interfaces. FCanCreate lets callers create the COM object with
    /// new.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("50CED8F8-E378-4B24-80C5-FFF89AE44EC7"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ServiceCallProblemTypesServiceClass : IServiceCallProblemTypesService, ServiceCallProblemTypesService
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(10)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ServiceCallProblemTypeParams AddServiceCallProblemType([In, MarshalAs(UnmanagedType.Interface)] ServiceCallProblemType pIServiceCallProblemType);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(12)]
        public virtual extern void DeleteServiceCallProblemType([In, MarshalAs(UnmanagedType.Interface)] ServiceCallProblemTypeParams pIServiceCallProblemTypeParams);
        /// <summary>
        /// The result is marshaled as IDispatch and typed object, so callers must cast it. Which
        /// data object comes back is decided by the COM object for the enum value given.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In] ServiceCallProblemTypesServiceDataInterfaces enumMSDI);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXMLString);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(13)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ServiceCallProblemType GetServiceCallProblemType([In, MarshalAs(UnmanagedType.Interface)] ServiceCallProblemTypeParams pIServiceCallProblemTypeParams);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(14)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ServiceCallProblemTypeParamsCollection GetServiceCallProblemTypeList();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        public virtual extern void UpdateServiceCallProblemType([In, MarshalAs(UnmanagedType.Interface)] ServiceCallProblemType pIServiceCallProblemType);
    }
}
