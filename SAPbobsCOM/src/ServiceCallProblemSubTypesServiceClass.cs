/*
 * Exposes the COM service methods for service call problem subtypes. GetDataInterface and its
 * XML-file and XML-string variants produce data objects, and the get, add, update, delete and list
 * calls pass them across to COM. AddServiceCallProblemSubType returns a
 * ServiceCallProblemSubTypeParams, which GetServiceCallProblemSubType and
 * DeleteServiceCallProblemSubType accept. GetServiceCallProblemSubTypeList returns a collection of
 * that same params type.
 */
namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;

    [ClassInterface(ClassInterfaceType.None), Guid("A852BCFD-74F0-4D90-B2BF-F8624708455E"), TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport]
    public class ServiceCallProblemSubTypesServiceClass : ServiceCallProblemSubTypesService, IServiceCallProblemSubTypesService
    {
        // Methods
        [DispId(1)][return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In] ServiceCallProblemSubTypesServiceDataInterfaces enumMSDI);
        /// <summary>
        /// As with GetDataInterface, the result comes back as IDispatch inside a plain object, so
        /// callers cast it to the concrete data type.
        /// </summary>
        [DispId(2)][return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(3)][return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXMLString);
        [DispId(10)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ServiceCallProblemSubType GetServiceCallProblemSubType([In, MarshalAs(UnmanagedType.Interface)] ServiceCallProblemSubTypeParams pIServiceCallProblemSubTypeParams);
        [DispId(11)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ServiceCallProblemSubTypeParams AddServiceCallProblemSubType([MarshalAs(UnmanagedType.Interface), In] ServiceCallProblemSubType pIServiceCallProblemSubType);
        /// <summary>
        /// Takes the full subtype object, not the params type that the get and delete calls use.
        /// </summary>
        [DispId(12)]
        public virtual extern void UpdateServiceCallProblemSubType([In, MarshalAs(UnmanagedType.Interface)] ServiceCallProblemSubType pIServiceCallProblemSubType);
        [DispId(13)]
        public virtual extern void DeleteServiceCallProblemSubType([MarshalAs(UnmanagedType.Interface), In] ServiceCallProblemSubTypeParams pIServiceCallProblemSubTypeParams);
        [return: MarshalAs(UnmanagedType.Interface)][DispId(14)]
        public virtual extern ServiceCallProblemSubTypeParamsCollection GetServiceCallProblemSubTypeList();
    }
}
