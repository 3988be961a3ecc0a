/*
 * Exposes the COM service methods for service call origins. GetDataInterface and its XML-file and
 * XML-string variants hand back data objects, and the add, update, get, delete and list calls pass
 * those objects to and from the COM side. AddServiceCallOrigin takes a ServiceCallOrigin and
 * returns a ServiceCallOriginParams, which is the type that GetServiceCallOrigin and
 * DeleteServiceCallOrigin take. UpdateServiceCallOrigin takes the whole ServiceCallOrigin instead.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;

    [Guid("D6B048C3-D52A-4627-B4CF-81D0B203C076"), ClassInterface(ClassInterfaceType.None), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ServiceCallOriginsServiceClass : ServiceCallOriginsService, IServiceCallOriginsService
    {
        // Methods
        [DispId(1)][return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In] ServiceCallOriginsServiceDataInterfaces enumMSDI);
        /// <summary>
        /// The result comes back as IDispatch inside a plain object, so the caller must cast it to
        /// the data type it expects.
        /// </summary>
        [DispId(2)][return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [return: MarshalAs(UnmanagedType.IDispatch)][DispId(3)]
        public virtual extern object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        [return: MarshalAs(UnmanagedType.Interface)][DispId(10)]
        public virtual extern ServiceCallOriginParams AddServiceCallOrigin([MarshalAs(UnmanagedType.Interface), In] ServiceCallOrigin pIServiceCallOrigin);
        [DispId(11)]
        public virtual extern void UpdateServiceCallOrigin([MarshalAs(UnmanagedType.Interface), In] ServiceCallOrigin pIServiceCallOrigin);
        [DispId(12)]
        public virtual extern void DeleteServiceCallOrigin([MarshalAs(UnmanagedType.Interface), In] ServiceCallOriginParams pIServiceCallOriginParams);
        [return: MarshalAs(UnmanagedType.Interface)][DispId(13)]
        public virtual extern ServiceCallOrigin GetServiceCallOrigin([MarshalAs(UnmanagedType.Interface), In] ServiceCallOriginParams pIServiceCallOriginParams);
        [return: MarshalAs(UnmanagedType.Interface)][DispId(14)]
        public virtual extern ServiceCallOriginParamsCollection GetServiceCallOriginList();
    }
}
